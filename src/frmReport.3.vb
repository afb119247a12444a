Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    Private Sub FillSummeryNew2024()
        Dim da As OleDbDataAdapter
        Dim dsFill As New dsIndex
        dsFill = New dsIndex
        ConnectToDatabase()

        If cnn.State = ConnectionState.Closed Then
            cnn.Open()
        End If
        Dim sql As String = ""
        If ReportMode = "Namuna8 D" Then
            sql = SqlForDirect
        Else
            sql = My.Forms.FrmApplicationFormNew.lblSql.Text
        End If
        da = New OleDbDataAdapter(sql, cnn)

        ' OleDb binds parameters by position, not by name, so this value fills the first
        ' placeholder in the query.
        da.SelectCommand.Parameters.AddWithValue("@VarVillage", VarVillage)
        Try
            ' If the fill fails, the message is shown and the loops run over no rows, reporting 0.
            da.Fill(dsFill, "tblApplicationNew2023")


        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
        If cnn.State = ConnectionState.Open Then
            cnn.Close()
        End If
        Dim li As New List(Of String)
        For Each r As dsIndex.tblApplicationNew2023Row In dsFill.tblApplicationNew2023

            Dim hh As Byte() = Nothing
            Dim id As String = r("id").ToString

            Dim App_SrNo As String = r("App_SrNo").ToString
            Dim App_Name As String = r("App_Name").ToString
            Dim App_PropertyNo As String = r("App_PropertyNo").ToString
            Dim App_21 As String = r("App_21").ToString

            ' The area is converted from square feet to square metres (about 10.764 sq ft per sq
            ' m), so 1076.39 becomes about 100. An empty or non-numeric value throws here.
            Dim App_9_Total As String = CDbl(r("App_9_Total").ToString) / 10.76391041670972
            Dim App_12_total2 As String = r("App_12_total2").ToString

            Dim App_10_total1 As String = r("App_10_total1").ToString

            Dim n As String = "tHIS IS qr cODE"
            li.Add(n)

            n = ""
            hh = Nothing

            da.Dispose()

        Next r

        For i As Integer = 0 To li.Count - 1

            Dim t As String = li.Item(i)
            Dim g As New GenQRCoder
            Dim bmp As New Bitmap(g.QRCodeGen2023(t))

        Next

        MsgBox("Data Processing Completed!" + li.Count.ToString)
        Exit Sub

    End Sub
End Class
