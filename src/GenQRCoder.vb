' Renders text as QR code images with the QRCoder library, either into a PictureBox or as a
' 250-by-250 bitmap, and saves a PictureBox image into the application's images folder. Every
' method catches its own exceptions and shows the message in a message box. The two functions then
' return Nothing or an empty path instead of throwing.
Imports QRCoder
Imports QRCoder.QRCodeGenerator
Imports System.Drawing.Imaging

Public Class GenQRCoder
    Public Sub QrcodeGen(ByVal PicBox As PictureBox, txtCode As String)
        Try

            Dim PayloadGenerator = New QRCodeGenerator()
            ' Uses error-correction level Q with no forced UTF-8 and no byte-order mark. A
            ' requested version of -1 lets QRCoder pick the smallest version that fits the text.
            Dim QRdata = PayloadGenerator.CreateQrCode(txtCode,
                                                                    ECCLevel.Q,
                                                                    False,
                                                                    False,
                                                                    EciMode.Default,
                                                                    -1)
            Dim QRCode = New QRCode(QRdata)

            ' Draws 6 pixels per module, so the image size grows with the QR version chosen for
            ' the text.
            PicBox.Image = QRCode.GetGraphic(6)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Public Function QRCodeGen2023(ByVal txtCode As String) As Image
        Try
            Dim PayloadGenerator = New QRCodeGenerator()
            Dim QRdata = PayloadGenerator.CreateQrCode(txtCode,
                                                                    ECCLevel.H,
                                                                    False,
                                                                    False,
                                                                    EciMode.Default,
                                                                    -1)

            ' Level H tolerates more damage than Q. The full-size render is disposed after being
            ' scaled into a new 250-by-250 bitmap, and the caller owns that returned bitmap.
            Using FullSize = New QRCode(QRdata).GetGraphic(6)
                Dim QRCode = New Bitmap(FullSize, New Size(250, 250))
                Return (QRCode)
            End Using

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return Nothing
        End Try

    End Function
    Public Function SaveQRCode(ByVal PicBox As PictureBox, QRCodeName As String, QRType As String) As String
        Dim ImageFullPath As String = ""
        Try
            If Not PicBox.Image Is Nothing Then
                ' For example, QRType "A" and QRCodeName "12" give "<app
                ' folder>\images\QRA12.jpg". If the picture box has no image, nothing is saved and
                ' an empty string is returned.
                ImageFullPath = My.Application.Info.DirectoryPath + "\images\" + "QR" + QRType + QRCodeName + ".jpg"
                PicBox.Image.Save(ImageFullPath)
            End If

        Catch ex As Exception
            ImageFullPath = ""
            MessageBox.Show(ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        Return ImageFullPath
    End Function
End Class
