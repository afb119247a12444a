' Manages print margins for each report in the viewer form, and separately builds QR code images.
' Margins come either from the loaded report's print options, converted from twips to inches, or
' from tblPrintMarjinSetting, keyed by the string GetReportName returns. The four margin text
' boxes are the state shared by both loaders and read back by SaveMarjinSetting. Saving first
' looks for an existing row to choose between update and insert. Database work is wrapped in
' ConnectToDatabase and DisconnectDatabase.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports System.DateTime

Imports System.Drawing.Printing
Imports QRCoder
Imports System.IO
Imports System.Drawing.Imaging
Imports CrystalDecisions.ReportSource

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    Private Sub GetPageMarjins()

        ' The boxes are reset to 0 first, so they show zeros when the viewer's source is not a
        ' ReportDocument; in that case the page size label keeps its previous text.
        txtLeft.Text = 0
        txtTop.Text = 0
        txtRight.Text = 0
        txtBottom.Text = 0


        If TypeOf CrystalReportViewer1.ReportSource Is CrystalDecisions.CrystalReports.Engine.ReportDocument Then
            Dim rptDoc As CrystalDecisions.CrystalReports.Engine.ReportDocument = CrystalReportViewer1.ReportSource ' Crystal reportdocument
            Dim paperSize As String = rptDoc.PrintOptions.PaperSize
            ' PaperSize 5 is shown as Legal and 9 as A4; any other value shows Other.
            If paperSize = 5 Then 'Legal
                lblPgeSize.Text = "Page Size : Legal"
            ElseIf paperSize = 9 Then ' A4
                lblPgeSize.Text = "Page Size : A4"
            Else
                lblPgeSize.Text = "Page Size : Other"
            End If
            ' Crystal margins are in twips, so a left margin of 720 appears as 0.5 in txtLeft.
            Dim YourPageMargins As PageMargins = rptDoc.PrintOptions.PageMargins
            Dim sLeft As Integer = YourPageMargins.leftMargin
            Dim sRight As Integer = YourPageMargins.rightMargin
            Dim [sTop] As Integer = YourPageMargins.topMargin
            Dim sBottom As Integer = YourPageMargins.bottomMargin
            txtLeft.Text = ConvertTwipsToInches(sLeft)
            txtTop.Text = ConvertTwipsToInches([sTop])
            txtRight.Text = ConvertTwipsToInches(sRight)
            txtBottom.Text = ConvertTwipsToInches(sBottom)

        End If


    End Sub
    ''' <summary>
    ''' Loads stored margins for the current report name into the text boxes. tmpMargin is set to
    ''' True only when a row is found; with no row, the boxes keep whatever they already held.
    ''' </summary>
    Private Sub GetPageMArjinsFromTable()
        Dim sqlstr As String = ""
        Dim tmpLeft As Double = 0
        Dim tmpRight As Double = 0
        Dim tmpTop As Double = 0
        Dim tmpBottom As Double = 0
        Dim tmpPageName As String = ""
        tmpPageName = GetReportName()



        sqlstr = "Select * from tblPrintMarjinSetting where PRINT_PAGENAME=?"
        ConnectToDatabase()
        Dim dr As OleDbDataReader
        Dim recAvailable As Boolean = False
        Dim cmd As New OleDb.OleDbCommand(sqlstr, cnn)
        Try
            cmd.Parameters.AddWithValue("@tmpPageName", tmpPageName)
            dr = cmd.ExecuteReader
            If dr.Read Then
                tmpLeft = dr.Item("PRINT_LEFT")
                tmpRight = dr.Item("PRINT_RIGHT")
                tmpTop = dr.Item("PRINT_TOP")
                tmpBottom = dr.Item("PRINT_BOTTOM")
                recAvailable = True
                txtLeft.Text = tmpLeft
                txtRight.Text = tmpRight
                txtTop.Text = tmpTop
                txtBottom.Text = tmpBottom
                tmpMargin = True
            Else
                recAvailable = False
                tmpMargin = False
            End If
        Catch ex As Exception
            recAvailable = False
            tmpMargin = False
            ' Any failure clears tmpMargin and calls CheckMarjinTableAndAdd; the Finally block
            ' still closes the reader, disposes the command and disconnects.
            CheckMarjinTableAndAdd()
        Finally
            If dr IsNot Nothing Then dr.Close()
            cmd.Dispose()
            DisconnectDatabase()
        End Try

    End Sub

    ''' <summary>
    ''' Divides by 1440 twips per inch and rounds to two places, so 1000 twips gives 0.6944,
    ''' returned as 0.69.
    ''' </summary>
    Private Function ConvertTwipsToInches(ByVal twips As Integer) As Double
        Return System.Math.Round((twips / 1440), 2)
    End Function

    ''' <summary>
    ''' Inverse of ConvertTwipsToInches; the Double is converted implicitly to Integer, so 0.5
    ''' inches gives 720.
    ''' </summary>
    Private Function ConvertInchesToTwips(ByVal inches As Double) As Integer
        Return inches * 1440
    End Function
    ''' <summary>
    ''' Stores the four typed margins under rptPageName, updating an existing row or inserting a new
    ''' one. PRINT_LASTUPDATED gets today's date with no time part.
    ''' </summary>
    Private Sub SaveMarjinSetting(ByVal rptPageName As String)
        Dim sqlstr As String = ""
        Dim tmpLeft As Double = 0
        Dim tmpRight As Double = 0
        Dim tmpTop As Double = 0
        Dim tmpBottom As Double = 0
        Dim tmpcreatedon As Date = DateTime.Now.Date

        sqlstr = "Select * From tblPrintMarjinSetting where PRINT_PAGENAME=?"
        ConnectToDatabase()
        Dim tmpMarjinAvl As Boolean = False
        Using cmd As New OleDb.OleDbCommand(sqlstr, cnn)
            cmd.Parameters.AddWithValue("@rptPageName", rptPageName)
            Dim ds As OleDbDataReader = cmd.ExecuteReader ' Execute reader
            If ds.Read Then
                ' Data Found Do update
                tmpMarjinAvl = True
            Else
                tmpMarjinAvl = False
            End If
            ds.Close()
        End Using

        ' Text that is not a number is reported through lblMsg and nothing is saved.
        Try
            tmpLeft = txtLeft.Text
            tmpRight = txtRight.Text
            tmpTop = txtTop.Text
            tmpBottom = txtBottom.Text
        Catch ex As Exception
            lblMsg.Text = "Error Saving Data!"
            lblMsg.ForeColor = Color.Red
            ' The connection opened for the lookup is still open at this point, so it is closed
            ' before leaving.
            DisconnectDatabase()
            Exit Sub
        End Try
        sqlstr = ""
        If tmpMarjinAvl = True Then
            sqlstr = "Update tblPrintMarjinSetting Set PRINT_LEFT=?,PRINT_RIGHT=?,PRINT_TOP=?,PRINT_BOTTOM=?,PRINT_LASTUPDATED=? where PRINT_PAGENAME=?"
        ElseIf tmpMarjinAvl = False Then
            sqlstr = "Insert into tblPrintMarjinSetting (PRINT_PAGENAME,PRINT_LEFT,PRINT_RIGHT,PRINT_TOP,PRINT_BOTTOM,PRINT_LASTUPDATED) values (?,?,?,?,?,?)"
        End If

        ConnectToDatabase()
        Using cmd As New OleDb.OleDbCommand(sqlstr, cnn)

            ' OleDb binds ? placeholders by position, not by name, so each branch adds values in
            ' its own SQL's column order. The update puts PRINT_PAGENAME last for the WHERE
            ' clause; the insert puts it first.
            With cmd.Parameters
                If tmpMarjinAvl = True Then ' update 
                    .AddWithValue(("PRINT_LEFT"), tmpLeft)
                    .AddWithValue(("PRINT_RIGHT"), tmpRight)
                    .AddWithValue(("PRINT_TOP"), tmpTop)
                    .AddWithValue(("PRINT_BOTTOM"), tmpBottom)
                    .AddWithValue(("PRINT_LASTUPDATED"), tmpcreatedon)
                    .AddWithValue(("PRINT_PAGENAME"), rptPageName)

                ElseIf tmpMarjinAvl = False Then ' insert
                    .AddWithValue(("PRINT_PAGENAME"), rptPageName)
                    .AddWithValue(("PRINT_LEFT"), tmpLeft)
                    .AddWithValue(("PRINT_RIGHT"), tmpRight)
                    .AddWithValue(("PRINT_TOP"), tmpTop)
                    .AddWithValue(("PRINT_BOTTOM"), tmpBottom)
                    .AddWithValue(("PRINT_LASTUPDATED"), tmpcreatedon)
                End If
                Try
                    cmd.ExecuteNonQuery()
                    ' A failed write is reported only through the lblMsg text and colour.
                    lblMsg.Text = "Saved Successfully!"
                    lblMsg.ForeColor = Color.Green
                Catch ex As Exception
                    lblMsg.Text = "Error Saving Data!"
                    lblMsg.ForeColor = Color.Red
                End Try
            End With
        End Using
        DisconnectDatabase()
    End Sub

    Private Sub btnSaveMarjinImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveMarjinImg.Click
        Dim tmpPageName As String = ""
        ' The same name that keys the load is used to key the save, so margins saved here are
        ' found again by GetPageMArjinsFromTable.
        tmpPageName = GetReportName()
        SaveMarjinSetting(tmpPageName)
    End Sub

    Private Function GetReportName() As String
        Dim tmpRptName As String = ""
        ' Uses the ToString text of the viewer's ReportDocument as the PRINT_PAGENAME key; with no
        ' report loaded, it returns an empty string.
        If CrystalReportViewer1.ReportSource IsNot Nothing Then
            Dim crds As CrystalDecisions.CrystalReports.Engine.ReportDocument = CrystalReportViewer1.ReportSource
            tmpRptName = crds.ToString
        Else
        End If
        Return tmpRptName
    End Function

    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load

    End Sub
    Private Sub frmReport_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested

    End Sub

    Public Function GenerateQRCode(ByVal text As String) As Byte()

        Dim QrGenerator As New QRCodeGenerator()
        ' Uses error correction level Q, and GetGraphic(20) draws each module 20 pixels wide.
        Dim qrCodeData As QRCodeData = QrGenerator.CreateQrCode(text, QRCodeGenerator.ECCLevel.Q)
        Dim qrCode As New QRCode(qrCodeData)

        ' Create a bitmap representing the QR code
        Using qrCodeBitmap As Bitmap = qrCode.GetGraphic(20)
            ' Convert the bitmap to a byte array
            Using memoryStream As New MemoryStream()

                ' The bytes are PNG-encoded; ToArray copies them out before the Using blocks
                ' dispose the stream and the bitmap.
                qrCodeBitmap.Save(memoryStream, System.Drawing.Imaging.ImageFormat.Png)

                Return memoryStream.ToArray()
            End Using
        End Using
    End Function

    Private Sub frmReport_Activated(sender As Object, e As EventArgs) Handles Me.Activated

    End Sub

End Class
