' Fills the form's Crystal Reports viewer with certificate, receipt and register reports, with one
' private method per report. Each method runs a query over the shared cnn connection, copies every
' reader row into the matching table of a new dsIndex dataset by column position, and binds that
' dataset to a new report instance. For most methods the SQL text comes from another form's lblSql
' label; FillTest uses a fixed query. FillToiletDakhla and FillVivahDakhla also build a multi-line
' text from the first row, pass it to GenerateQRCode and store the returned bytes in that row's
' QRCodeBlob column before binding. Page margins from the txtLeft, txtTop, txtRight and txtBottom
' boxes are applied only when tmpMargin is True.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports QRCoder

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows rptToiletDakhla for the rows selected by frmLatrinDakhla, adding a QR image built from
    ''' the first row.
    ''' </summary>
    Private Sub FillToiletDakhla()
        Dim dbDataAdapter As OleDbCommand
        Dim objDataset1 As New dsIndex()

        objDataset1 = New dsIndex()
        Dim drow3 As DataRow = objDataset1.tblToilet.NewRow
        objDataset1.tblToilet.Rows.Clear()


        ' ConnectToDatabase is called first, and cnn is opened only when it is closed, so a
        ' connection that is already open is reused instead of being opened again.
        Call ConnectToDatabase()

        If cnn.State = ConnectionState.Closed Then
            cnn.Open()

        End If
        ' The whole statement comes from frmLatrinDakhla.lblSql, and no parameters are bound, so
        ' that text must already be a complete query.
        dbDataAdapter = New OleDbCommand(frmLatrinDakhla.lblSql.Text, cnn)

        With dbDataAdapter.Parameters

        End With

        Dim dbReader3 As OleDbDataReader = dbDataAdapter.ExecuteReader()
        Dim i As Integer = 0

        While dbReader3.Read
            drow3 = objDataset1.tblToilet.NewRow()


            ' Values are copied by ordinal, so the query's column order must match tblToilet's
            ' column order. A value that cannot be stored, for example a wrong type or an index
            ' beyond the table's columns, throws inside the Try and is dropped. That column keeps
            ' its default and the row is still added.
            For i = 0 To (dbReader3.FieldCount - 1)
                Try
                    drow3(i) = dbReader3(i)
                Catch ex As Exception

                End Try

            Next
            objDataset1.tblToilet.AddtblToiletRow(drow3)
        End While

        ' The reader is closed before the connection. From here on, the data lives only in
        ' objDataset1.
        dbReader3.Close()
        cnn.Close()

        Dim strQRCode As String = "Information to encode"
        'Create QR Code
        Dim strQRInfo As String = ""
        Dim strQRInfo2 As String = ""
        Dim strQRInfo3 As String = ""
        Dim strQRInfo4 As String = ""
        Dim strQRInfo5 As String = ""
        Dim strQRInfo6 As String = ""
        Dim strQRInfo7 As String = ""
        ' The QR image is built only when the query returned at least one row, and only from row
        ' 0. With zero rows, the report is bound without an image.
        If objDataset1.tblToilet.Rows.Count > 0 Then

            strQRInfo2 = "SRNo:" & objDataset1.tblToilet.Rows(0).Item("ToiletID")
            strQRInfo3 = "Applicant Name:" & objDataset1.tblToilet.Rows(0).Item("ToiletAppName2")

            strQRInfo4 = "Adhar Number:" & objDataset1.tblToilet.Rows(0).Item("ToiletAppAdhar2")
            strQRInfo5 = "Certificate Date:" & objDataset1.tblToilet.Rows(0).Item("ToiletRegDAte")
            ' tmpVillage is not a local, so this village line is still held in it after the method
            ' returns.
            tmpVillage = "Village:" & objDataset1.tblToilet.Rows(0).Item("ToiletVillage2")
            ' The fields are joined with vbCrLf, one per line. For example, ToiletID 12 makes the
            ' first line "SRNo:12", followed by the certificate date and village lines.
            strQRInfo = strQRInfo2 & vbCrLf & strQRInfo5 & vbCrLf & tmpVillage & vbCrLf & strQRInfo3 & vbCrLf & strQRInfo4 & vbCrLf & strQRInfo4
            Dim imgByte As Byte() = GenerateQRCode(strQRInfo)
            ' The image is stored before SetDataSource so that the report reads it from the bound
            ' dataset like any other column.
            objDataset1.tblToilet.Rows(0).Item("QRCodeBlob") = imgByte

        End If


        Dim rpt As New rptToiletDakhla

        ' PageMargins expects twips, so the inch values typed into the boxes go through
        ' ConvertInchesToTwips first. At 1440 twips per inch, 0.5 inch is 720. The arguments are
        ' in the order left, top, right, bottom.
        If tmpMargin = True Then rpt.PrintOptions.ApplyPageMargins(New CrystalDecisions.Shared.PageMargins(ConvertInchesToTwips(txtLeft.Text), ConvertInchesToTwips(txtTop.Text), ConvertInchesToTwips(txtRight.Text), ConvertInchesToTwips(txtBottom.Text)))

        ' The dataset must be fully filled before binding, and the report is handed to the viewer
        ' only after it has data and margins.
        rpt.SetDataSource(objDataset1)
        CrystalReportViewer1.ReportSource = rpt
    End Sub

    ''' <summary>
    ''' Same read, copy and bind sequence as FillToiletDakhla, with SQL from frmNoDues.lblSql. Rows
    ''' also go into tblToilet, so the query's columns must follow that table's order. No QR image
    ''' is made.
    ''' </summary>
    Private Sub FillNoDuesDakhla()
        Dim dbDataAdapter As OleDbCommand
        Dim objDataset1 As New dsIndex()

        objDataset1 = New dsIndex()
        Dim drow3 As DataRow = objDataset1.tblToilet.NewRow
        objDataset1.tblToilet.Rows.Clear()


        Call ConnectToDatabase()

        If cnn.State = ConnectionState.Closed Then
            cnn.Open()

        End If
        dbDataAdapter = New OleDbCommand(frmNoDues.lblSql.Text, cnn)

        With dbDataAdapter.Parameters

        End With

        Dim dbReader3 As OleDbDataReader = dbDataAdapter.ExecuteReader()
        Dim i As Integer = 0

        While dbReader3.Read
            drow3 = objDataset1.tblToilet.NewRow()


            For i = 0 To (dbReader3.FieldCount - 1)
                Try
                    drow3(i) = dbReader3(i)
                Catch ex As Exception

                End Try

            Next
            ' Each row is added even when some of its columns failed to copy.
            objDataset1.tblToilet.AddtblToiletRow(drow3)
        End While
        dbReader3.Close()
        cnn.Close()

        Dim rpt As New rptNoDues

        If tmpMargin = True Then rpt.PrintOptions.ApplyPageMargins(New CrystalDecisions.Shared.PageMargins(ConvertInchesToTwips(txtLeft.Text), ConvertInchesToTwips(txtTop.Text), ConvertInchesToTwips(txtRight.Text), ConvertInchesToTwips(txtBottom.Text)))

        rpt.SetDataSource(objDataset1)
        CrystalReportViewer1.ReportSource = rpt
    End Sub

    ''' <summary>
    ''' Loads the rows chosen on frmWidow into tblWidow and shows them through rptWidow.
    ''' </summary>
    Private Sub FillWidowCertificate()
        Dim dbDataAdapter As OleDbCommand
        Dim objDataset1 As New dsIndex()

        objDataset1 = New dsIndex()
        Dim drow3 As DataRow = objDataset1.tblWidow.NewRow
        objDataset1.tblWidow.Rows.Clear()


        Call ConnectToDatabase()

        If cnn.State = ConnectionState.Closed Then
            cnn.Open()

        End If
        dbDataAdapter = New OleDbCommand(frmWidow.lblSql.Text, cnn)

        With dbDataAdapter.Parameters

        End With

        Dim dbReader3 As OleDbDataReader = dbDataAdapter.ExecuteReader()
        Dim i As Integer = 0

        While dbReader3.Read
            drow3 = objDataset1.tblWidow.NewRow()


            ' The copy is by position, so the columns returned by frmWidow's query must line up
            ' with tblWidow's columns.
            For i = 0 To (dbReader3.FieldCount - 1)
                Try
                    drow3(i) = dbReader3(i)
                Catch ex As Exception

                End Try

            Next
            objDataset1.tblWidow.AddtblWidowRow(drow3)
        End While
        dbReader3.Close()
        cnn.Close()

        Dim rpt As New rptWidow

        If tmpMargin = True Then rpt.PrintOptions.ApplyPageMargins(New CrystalDecisions.Shared.PageMargins(ConvertInchesToTwips(txtLeft.Text), ConvertInchesToTwips(txtTop.Text), ConvertInchesToTwips(txtRight.Text), ConvertInchesToTwips(txtBottom.Text)))

        rpt.SetDataSource(objDataset1)
        CrystalReportViewer1.ReportSource = rpt
    End Sub

    ''' <summary>
    ''' Loads frmReceipt's query results into tblReceipt and shows them through rptReceipt. There
    ''' are no parameters and no QR step.
    ''' </summary>
    Private Sub FillReceipt()
        Dim dbDataAdapter As OleDbCommand
        Dim objDataset1 As New dsIndex()

        objDataset1 = New dsIndex()
        Dim drow3 As DataRow = objDataset1.tblReceipt.NewRow
        objDataset1.tblReceipt.Rows.Clear()


        Call ConnectToDatabase()

        If cnn.State = ConnectionState.Closed Then
            cnn.Open()

        End If
        dbDataAdapter = New OleDbCommand(frmReceipt.lblSql.Text, cnn)

        With dbDataAdapter.Parameters

        End With

        Dim dbReader3 As OleDbDataReader = dbDataAdapter.ExecuteReader()
        Dim i As Integer = 0

        While dbReader3.Read
            drow3 = objDataset1.tblReceipt.NewRow()


            For i = 0 To (dbReader3.FieldCount - 1)
                Try
                    drow3(i) = dbReader3(i)
                Catch ex As Exception

                End Try

            Next
            objDataset1.tblReceipt.AddtblReceiptRow(drow3)
        End While
        dbReader3.Close()
        cnn.Close()

        Dim rpt As New rptReceipt

        If tmpMargin = True Then rpt.PrintOptions.ApplyPageMargins(New CrystalDecisions.Shared.PageMargins(ConvertInchesToTwips(txtLeft.Text), ConvertInchesToTwips(txtTop.Text), ConvertInchesToTwips(txtRight.Text), ConvertInchesToTwips(txtBottom.Text)))

        rpt.SetDataSource(objDataset1)
        CrystalReportViewer1.ReportSource = rpt
    End Sub

    ''' <summary>
    ''' Runs a fixed query against table1 into tblTest and shows rptTest.
    ''' </summary>
    Private Sub FillTest()
        Dim dbDataAdapter As OleDbCommand
        Dim objDataset1 As New dsIndex()

        objDataset1 = New dsIndex()
        Dim drow3 As DataRow = objDataset1.tblTest.NewRow
        objDataset1.tblTest.Rows.Clear()


        Call ConnectToDatabase()

        If cnn.State = ConnectionState.Closed Then
            cnn.Open()

        End If
        ' Select * returns table1's columns in their stored order, and that order decides which
        ' tblTest column each value lands in.
        dbDataAdapter = New OleDbCommand("Select * from table1", cnn)

        With dbDataAdapter.Parameters

        End With

        Dim dbReader3 As OleDbDataReader = dbDataAdapter.ExecuteReader()
        Dim i As Integer = 0

        While dbReader3.Read
            drow3 = objDataset1.tblTest.NewRow()


            For i = 0 To (dbReader3.FieldCount - 1)
                Try
                    drow3(i) = dbReader3(i)
                Catch ex As Exception

                End Try

            Next
            objDataset1.tblTest.AddtblTestRow(drow3)
        End While

        Dim rpt As New rptTest

        If tmpMargin = True Then rpt.PrintOptions.ApplyPageMargins(New CrystalDecisions.Shared.PageMargins(ConvertInchesToTwips(txtLeft.Text), ConvertInchesToTwips(txtTop.Text), ConvertInchesToTwips(txtRight.Text), ConvertInchesToTwips(txtBottom.Text)))

        rpt.SetDataSource(objDataset1)
        CrystalReportViewer1.ReportSource = rpt
    End Sub
    ''' <summary>
    ''' Lists register entries between the two dates picked on frmDakhlaRegister, and writes those
    ''' dates and a location title into the report header objects.
    ''' </summary>
    Private Sub FillDakhlaRegistar()
        Dim dbDataAdapter As OleDbCommand
        Dim objDataset1 As New dsIndex()

        objDataset1 = New dsIndex()
        Dim drow3 As DataRow = objDataset1.tblDakhlaRegistar.NewRow
        objDataset1.tblReceipt.Rows.Clear()


        Call ConnectToDatabase()

        If cnn.State = ConnectionState.Closed Then
            cnn.Open()

        End If
        dbDataAdapter = New OleDbCommand(frmDakhlaRegister.lblSql.Text, cnn)

        With dbDataAdapter.Parameters
            ' OLE DB binds parameters by position, not by name, so the from-date must be added
            ' before the to-date to match the placeholder order in lblSql's text. Value.Date
            ' passes the picked day with its time part set to midnight.
            .Add(New OleDbParameter("@tmpFromDate", frmDakhlaRegister.dtFromDate.Value.Date))
            .Add(New OleDbParameter("@tmpToDate", frmDakhlaRegister.dtToDate.Value.Date))

        End With

        Dim dbReader3 As OleDbDataReader = dbDataAdapter.ExecuteReader()
        Dim i As Integer = 0

        While dbReader3.Read
            drow3 = objDataset1.tblDakhlaRegistar.NewRow()


            For i = 0 To (dbReader3.FieldCount - 1)
                Try
                    drow3(i) = dbReader3(i)
                Catch ex As Exception

                End Try

            Next
            ' Rows are added to tblDakhlaRegistar, which is the table rptDakhlaRegister reads
            ' after SetDataSource.
            objDataset1.tblDakhlaRegistar.AddtblDakhlaRegistarRow(drow3)
        End While
        dbReader3.Close()
        cnn.Close()

        Dim rpt As New rptDakhlaRegister

        Dim txt1 As CrystalDecisions.CrystalReports.Engine.TextObject
        ' Section index 4 of the report definition holds the named text objects. Each one is
        ' looked up by its name, so renaming an object in the report breaks the lookup.
        txt1 = rpt.ReportDefinition.Sections(4).ReportObjects("txtFromDate")
        ' Assigning a Date to Text converts it to a string using the current culture's date
        ' format.
        txt1.Text = frmDakhlaRegister.dtFromDate.Value.Date
        txt1 = rpt.ReportDefinition.Sections(4).ReportObjects("txtToDate")
        txt1.Text = frmDakhlaRegister.dtToDate.Value.Date

        txt1 = rpt.ReportDefinition.Sections(4).ReportObjects("txtTitle")
        ' The title joins the village, taluka and district label texts from frmSplash, each placed
        ' after its Marathi caption.
        txt1.Text = "ग्रामपंचायत % " & frmSplash.lblGram.Text & " तालुका % " & frmSplash.lblTaluka.Text & "  जिल्हा % " & frmSplash.lblDistrict.Text

        ' Margins and the header text are set before the data is bound, and the viewer receives
        ' the report last.
        If tmpMargin = True Then rpt.PrintOptions.ApplyPageMargins(New CrystalDecisions.Shared.PageMargins(ConvertInchesToTwips(txtLeft.Text), ConvertInchesToTwips(txtTop.Text), ConvertInchesToTwips(txtRight.Text), ConvertInchesToTwips(txtBottom.Text)))

        rpt.SetDataSource(objDataset1)
        CrystalReportViewer1.ReportSource = rpt
    End Sub

    ''' <summary>
    ''' Reads frmNiradhar's query into tblToilet and shows rptNiradhar. The report shares the same
    ''' typed table as the toilet and no-dues reports, so the query columns must match that layout.
    ''' </summary>
    Private Sub FillNiradharDakhla()
        Dim dbDataAdapter As OleDbCommand
        Dim objDataset1 As New dsIndex()

        objDataset1 = New dsIndex()
        Dim drow3 As DataRow = objDataset1.tblToilet.NewRow
        objDataset1.tblToilet.Rows.Clear()


        Call ConnectToDatabase()

        If cnn.State = ConnectionState.Closed Then
            cnn.Open()

        End If
        dbDataAdapter = New OleDbCommand(frmNiradhar.lblSql.Text, cnn)

        With dbDataAdapter.Parameters

        End With

        Dim dbReader3 As OleDbDataReader = dbDataAdapter.ExecuteReader()
        Dim i As Integer = 0

        While dbReader3.Read
            drow3 = objDataset1.tblToilet.NewRow()


            ' A column value that fails to store is skipped without any message, so a mismatched
            ' query shows up only as blank fields in the report.
            For i = 0 To (dbReader3.FieldCount - 1)
                Try
                    drow3(i) = dbReader3(i)
                Catch ex As Exception

                End Try

            Next
            objDataset1.tblToilet.AddtblToiletRow(drow3)
        End While
        dbReader3.Close()
        cnn.Close()

        Dim rpt As New rptNiradhar

        If tmpMargin = True Then rpt.PrintOptions.ApplyPageMargins(New CrystalDecisions.Shared.PageMargins(ConvertInchesToTwips(txtLeft.Text), ConvertInchesToTwips(txtTop.Text), ConvertInchesToTwips(txtRight.Text), ConvertInchesToTwips(txtBottom.Text)))

        rpt.SetDataSource(objDataset1)
        CrystalReportViewer1.ReportSource = rpt
    End Sub

    ''' <summary>
    ''' Shows rptVivahNondani for frmVivah's query and stores a QR image for the first row, as
    ''' FillToiletDakhla does.
    ''' </summary>
    Private Sub FillVivahDakhla()
        Dim dbDataAdapter As OleDbCommand
        Dim objDataset1 As New dsIndex()

        objDataset1 = New dsIndex()
        Dim drow3 As DataRow = objDataset1.tblVivahNondani.NewRow
        objDataset1.tblVivahNondani.Rows.Clear()


        Call ConnectToDatabase()

        If cnn.State = ConnectionState.Closed Then
            cnn.Open()

        End If
        dbDataAdapter = New OleDbCommand(frmVivah.lblSql.Text, cnn)

        With dbDataAdapter.Parameters

        End With

        Dim dbReader3 As OleDbDataReader = dbDataAdapter.ExecuteReader()
        Dim i As Integer = 0

        While dbReader3.Read
            drow3 = objDataset1.tblVivahNondani.NewRow()


            For i = 0 To (dbReader3.FieldCount - 1)
                Try
                    drow3(i) = dbReader3(i)
                Catch ex As Exception

                End Try

            Next
            ' Each completed row goes into tblVivahNondani, the table that both the QR step and
            ' the report read.
            objDataset1.tblVivahNondani.AddtblVivahNondaniRow(drow3)
        End While
        dbReader3.Close()
        cnn.Close()

        Dim strQRCode As String = "Information to encode"
        'Create QR Code
        Dim strQRInfo As String = ""
        Dim strQRInfo2 As String = ""
        Dim strQRInfo3 As String = ""
        Dim strQRInfo4 As String = ""
        Dim strQRInfo5 As String = ""
        Dim strQRInfo6 As String = ""
        Dim strQRInfo7 As String = ""
        ' No rows means no QR text and no image. The report is still bound and shown.
        If objDataset1.tblVivahNondani.Rows.Count > 0 Then

            strQRInfo2 = "SRNo:" & objDataset1.tblVivahNondani.Rows(0).Item("VivahID")
            strQRInfo3 = "Husband Name:" & objDataset1.tblVivahNondani.Rows(0).Item("VivahPatiName2")
            strQRInfo4 = "Wife Name:" & objDataset1.tblVivahNondani.Rows(0).Item("VivahPAtniName2")
            strQRInfo5 = "Marriage Place:" & objDataset1.tblVivahNondani.Rows(0).Item("VivahPlace2")
            strQRInfo6 = "Reg Date:" & objDataset1.tblVivahNondani.Rows(0).Item("VivahRegDate")
            strQRInfo7 = "Marriage Date:" & objDataset1.tblVivahNondani.Rows(0).Item("VivahDate")


            ' The QR text is six lines in this order: serial number, registration date, marriage
            ' date, husband, wife, place. For VivahID 7, the first line reads "SRNo:7".
            strQRInfo = strQRInfo2 & vbCrLf & strQRInfo6 & vbCrLf & strQRInfo7 & vbCrLf & strQRInfo3 & vbCrLf & strQRInfo4 & vbCrLf & strQRInfo5
            Dim imgByte As Byte() = GenerateQRCode(strQRInfo)
            ' Only row 0 receives QRCodeBlob, so in a multi-row result the other rows have no
            ' image.
            objDataset1.tblVivahNondani.Rows(0).Item("QRCodeBlob") = imgByte
        End If

        Dim rpt As New rptVivahNondani

        If tmpMargin = True Then rpt.PrintOptions.ApplyPageMargins(New CrystalDecisions.Shared.PageMargins(ConvertInchesToTwips(txtLeft.Text), ConvertInchesToTwips(txtTop.Text), ConvertInchesToTwips(txtRight.Text), ConvertInchesToTwips(txtBottom.Text)))

        rpt.SetDataSource(objDataset1)
        CrystalReportViewer1.ReportSource = rpt
    End Sub

    ''' <summary>
    ''' Reads frmVartnuk's query into tblToilet and shows rptVartnuk.
    ''' </summary>
    Private Sub FillVartnukDakhla()
        Dim dbDataAdapter As OleDbCommand
        Dim objDataset1 As New dsIndex()

        objDataset1 = New dsIndex()
        Dim drow3 As DataRow = objDataset1.tblToilet.NewRow
        objDataset1.tblToilet.Rows.Clear()


        Call ConnectToDatabase()

        If cnn.State = ConnectionState.Closed Then
            cnn.Open()

        End If
        dbDataAdapter = New OleDbCommand(frmVartnuk.lblSql.Text, cnn)

        With dbDataAdapter.Parameters

        End With

        Dim dbReader3 As OleDbDataReader = dbDataAdapter.ExecuteReader()
        Dim i As Integer = 0

        While dbReader3.Read
            drow3 = objDataset1.tblToilet.NewRow()


            ' Copying by ordinal means the query's column order must follow tblToilet's columns
            ' here too.
            For i = 0 To (dbReader3.FieldCount - 1)
                Try
                    drow3(i) = dbReader3(i)
                Catch ex As Exception

                End Try

            Next
            objDataset1.tblToilet.AddtblToiletRow(drow3)
        End While
        dbReader3.Close()
        ' The connection is closed once the rows are copied, and the report works only from
        ' objDataset1 after this.
        cnn.Close()

        Dim rpt As New rptVartnuk

        ' Margins apply only when tmpMargin is True, using the same inch-to-twip conversion as the
        ' other reports.
        If tmpMargin = True Then rpt.PrintOptions.ApplyPageMargins(New CrystalDecisions.Shared.PageMargins(ConvertInchesToTwips(txtLeft.Text), ConvertInchesToTwips(txtTop.Text), ConvertInchesToTwips(txtRight.Text), ConvertInchesToTwips(txtBottom.Text)))

        ' Binding happens before the viewer is given the report, so the viewer never shows an
        ' unbound report.
        rpt.SetDataSource(objDataset1)
        CrystalReportViewer1.ReportSource = rpt
    End Sub

End Class
