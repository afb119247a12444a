' Holds the form's constructor, which builds its controls through InitializeComponent, its
' disposal logic, and private fields that start at fixed defaults.
Partial Public Class FrmApplicationFormNew
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block lets the base form release its own resources even if disposing the
        ' components throws.
        Try
            ' Components are released only on an explicit Dispose call and only when the container
            ' exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

    Dim tmpisManoraEntry As Boolean = False
    Dim khj As Boolean = False
    Dim TimerCntr As Integer = 0
    Dim tmpKhaliJaminAmt As Double = 0
    Dim tmpcuryr As Integer = 2020
    Dim tmpStartingNumber As Integer = 0

    Dim allowCoolMove As Boolean = False
    Dim myCoolPoint As Point = New Point

    Dim ImgDataPic As String = ""

End Class
