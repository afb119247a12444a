Public Class FrmSyncData
    ' ENTRY › Sync Data Online: DataTransfer copies this panchayat's receipts paid online
    ' (tblDebitedPaymentDetails on the server) into tblVasuliReceipt; its progress shows here.

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        Me.Cursor = Cursors.WaitCursor
        btnStart.Enabled = False
        Try
            Dim transfer As New DataTransfer()
            transfer.TransferData(Sub(done As Integer, total As Integer)
                                      ' Rows added on the server after the count can take done past total.
                                      ProgressBar1.Maximum = Math.Max(done, total)
                                      ProgressBar1.Value = done
                                      lblStatus.Text = done & " / " & total
                                      Application.DoEvents()
                                  End Sub)
            MsgBox("ऑनलाईन पावत्या घेण्यात आल्या आहेत, धन्यवाद !", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ई-ग्रामसेवक संगणक प्रणाली")
        End Try
        btnStart.Enabled = True
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
