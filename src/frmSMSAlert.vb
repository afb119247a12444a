' Lets an operator pick a village, list that village's applicants from tblApplicationNew in the
' grid dg, compose one SMS per row, and send each one through SendSMS1. The steps run in a fixed
' order. Show fills the grid and enables the message panel, Add SMS writes text into each row's
' colSMS cell and enables Send, and Send reads colSMS and ColMobileNumber back from every row and
' records a status for each. The tax-notice option rebuilds the text for each row from that row's
' colTotalTax value, while the custom option copies txtSMSBody unchanged into every row.
Imports System.Data.OleDb

Public Class frmSMSAlert
    ''' <summary>
    ''' Holds the tax-notice text that rdTaxSuchna shows; MakeSMS overwrites it row by row, so
    ''' afterwards it holds the last row's message.
    ''' </summary>
    Dim tmpVasuliSMS As String
    Dim tmpOtherSMS As String
    Dim EditMode As Boolean = False
    Dim tmpTotalTax As Double = 0.0

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub FrmMalakMaster_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tmpVasuliSMS = "नमस्कार आपला चालू वर्षाचा एकूण कर रु." & tmpTotalTax & " आहे. तरी सदर क्र लवकर जमा करून सहकार्य करावे हि विनंती. धन्यवाद!"
        ' Only villages matching @VarGram are listed; preselecting the first one lets Show work
        ' without the user touching the combo.
        AddVillageToComboBox("Select * from tblVillageMaster where Village_Gram=@VarGram", cmbVillage, "Village_Name", True)
        If cmbVillage.Items.Count > 0 Then cmbVillage.SelectedIndex = 0
        ' The message panel stays disabled until Show returns at least one row.
        PNLsms.Enabled = False
    End Sub
    Private Sub AddDataToDG()
        Call dg.Rows.Clear()
        ' The six slots follow the SELECT column order and must match the grid's first six
        ' columns; dg_CellClick reads the composed message from cell index 6.
        Dim Str() As String = New String(5) {}
        Dim tmpVillage As String = cmbVillage.Text
        Dim strQuery As String = "Select id,App_MalakID,App_Name,App_PropertyNo,App_MobileNumber,App_21_Total1 from tblApplicationNew where App_Village=@tmpVillage order by id asc"
        Dim Command As OleDb.OleDbCommand = Nothing
        Dim Reader As OleDb.OleDbDataReader = Nothing
        ConnectToDatabase()

        Command = New OleDb.OleDbCommand(strQuery, cnn)
        ' OleDb binds parameters by position, so the name is only a label and the order of Add
        ' calls is what matters.
        Command.Parameters.Add(New OleDbParameter("@tmpVillage", tmpVillage))
        Reader = Command.ExecuteReader
        While Reader.Read
            Str(0) = Reader("ID")
            ' ToString turns a DBNull value into an empty string, so a blank ID, mobile number or
            ' total still adds a row.
            Str(1) = Reader("App_MalakID").ToString
            Str(2) = Reader("App_Name")
            Str(3) = Reader("App_PropertyNo")
            Str(4) = Reader("App_MobileNumber").ToString
            Str(5) = Reader("App_21_Total1").ToString
            dg.Rows.Add(Str)
        End While
        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
    End Sub

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        lblSMSPreview.Text = ""
        AddDataToDG()

        If dg.Rows.Count > 0 Then
            PNLsms.Enabled = True
            ' Send stays disabled until Add SMS has written a message into every row.
            btnSendSMS.Enabled = False
        Else
            PNLsms.Enabled = False
            btnSendSMS.Enabled = False
        End If
    End Sub
    Private Sub AddDataToList()
        Dim str(3) As String
        Dim tmp As String = "Select * from tblApplicationNew where App_Village=@tmpVillage order by id asc"
        Dim pCommand As OleDb.OleDbCommand = Nothing
        Dim Reader As OleDb.OleDbDataReader = Nothing
        ConnectToDatabase()
        pCommand = New OleDb.OleDbCommand(tmp, cnn)
        pCommand.Parameters.Add(New OleDbParameter("@tmpVillage", cmbVillage.Text))
        Reader = pCommand.ExecuteReader
        While Reader.Read
            lstNames.Items.Add(Reader("App_Name"))
        End While
    End Sub

    Private Sub dg_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellClick
        If dg.Rows.Count > 0 Then

            lblSMSPreview.Text = ""
            Try
                ' A header click gives RowIndex -1, and an uncomposed row has no value; the Catch
                ' turns both cases into an empty preview.
                lblSMSPreview.Text = dg.Rows(e.RowIndex).Cells(6).Value.ToString
            Catch ex As Exception
                lblSMSPreview.Text = ""
            End Try
        End If
    End Sub

    Private Sub rdTaxSuchna_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdTaxSuchna.CheckedChanged
        If rdTaxSuchna.Checked = True Then
            ' The two radio handlers clear each other, and the tax notice is locked against
            ' editing because MakeSMS regenerates it anyway.
            rdOtherSMS.Checked = False : txtSMSBody.ReadOnly = True
            txtSMSBody.Text = tmpVasuliSMS
        End If
    End Sub

    Private Sub rdOtherSMS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdOtherSMS.CheckedChanged
        If rdOtherSMS.Checked = True Then
            rdTaxSuchna.Checked = False : txtSMSBody.ReadOnly = False
            txtSMSBody.Text = "कृपया या ठिकाणी संदेश लिहावा......"
        End If
    End Sub

    Private Sub txtSMSBody_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSMSBody.KeyUp
        ' Updated on every key release; an empty body shows 0.
        lblTotalCharactors.Text = Len(txtSMSBody.Text)
    End Sub

    Private Sub txtSMSBody_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSMSBody.TextChanged

    End Sub

    Private Sub btnAddSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddSMS.Click
        Me.Cursor = Cursors.WaitCursor
        lblSMSPreview.Text = ""

        MakeSMS()

        btnSendSMS.Enabled = True
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub MakeSMS()
        Dim tmpMobile As String = ""
        Dim tmpSMS As String = ""
        Dim tmpIndex As Integer = 0
        Dim tmpSMSStatus As String = ""
        For Each row As DataGridViewRow In dg.Rows
            ' Clearing first means a row whose total can't be converted to Double throws with its
            ' old message already gone.
            row.Cells("colSMS").Value = ""
            If rdTaxSuchna.Checked = True Then
                ' The cell value is converted implicitly to Double; for example, a total of 1250
                ' produces a notice containing "रु.1250".
                tmpTotalTax = row.Cells("colTotalTax").Value
                tmpVasuliSMS = "नमस्कार आपला चालू वर्षाचा एकूण कर रु." & tmpTotalTax & " आहे. तरी सदर कर लवकर जमा करून सहकार्य करावे हि विनंती. धन्यवाद!"
            Else
                ' Custom text is identical for every row, with no per-row substitution.
                tmpVasuliSMS = txtSMSBody.Text
            End If
            row.Cells("colSMS").Value = tmpVasuliSMS.ToString
        Next
    End Sub

    Private Sub btnSendSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendSMS.Click
        Me.Cursor = Cursors.WaitCursor
        ' If the check fails, nothing is sent, the grid statuses stay as they were, and Send
        ' remains enabled for a retry.
        If CheckForInternetConnection() = True Then
            lblSMSPreview.Text = ""
            SendSMSFromDG()

            btnSendSMS.Enabled = False
        Else
            MsgBox("कृपया आपले इंटरनेट चेक करा !")
        End If
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub SendSMSFromDG()
        Dim tmpSMS As String = ""
        Dim tmpMobile As String = ""
        Dim tmpSMSStatus As String = ""
        For Each row As DataGridViewRow In dg.Rows
            tmpSMS = CStr(row.Cells("colSMS").Value)
            tmpMobile = CStr(row.Cells("ColMobileNumber").Value)

            ' Only lengths from 10 to 12 characters are accepted, so "9876543210" (10) is sent and
            ' "12345" (5) is marked for a number check.
            If Len(tmpMobile.ToString) > 9 And Len(tmpMobile.ToString) <= 12 Then
                If tmpSMS.ToString <> "" Then
                    Dim k As Integer = 1
                    If k = 1 Then
                        SendSMS1(tmpMobile, tmpSMS, SMSSenderName)
                    End If
                    ' The status is set as soon as SendSMS1 returns, and the row turns green.
                    row.Cells("colSMSSTatus").Value = "पाठविण्यात आला.."
                    row.DefaultCellStyle.ForeColor = Color.Green
                Else
                    row.Cells("colSMSSTatus").Value = "मेसेज नाही..."
                    row.DefaultCellStyle.ForeColor = Color.Red
                End If
            Else
                row.Cells("colSMSSTatus").Value = "मोबाईल नंबर तपासा"
                row.DefaultCellStyle.ForeColor = Color.Red
            End If
        Next
    End Sub

    Private Sub btnShowImg_Click(sender As Object, e As EventArgs) Handles btnShowImg.Click
        ' The image buttons forward to the matching text-button handlers.
        Call btnShow_Click(sender, e)
    End Sub

    Private Sub btnAddSMSImg_Click(sender As Object, e As EventArgs) Handles btnAddSMSImg.Click
        Call btnAddSMS_Click(sender, e)
    End Sub

    Private Sub btnCloseImg_Click(sender As Object, e As EventArgs) Handles btnCloseImg.Click
        Call btnClose_Click(sender, e)
    End Sub

    Private Sub btnSendSMSImg_Click(sender As Object, e As EventArgs) Handles btnSendSMSImg.Click
        ' Honouring btnSendSMS.Enabled keeps the image button from sending before Add SMS has
        ' composed the messages.
        If btnSendSMS.Enabled Then Call btnSendSMS_Click(sender, e)
    End Sub
End Class
