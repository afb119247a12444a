' Defines part of a Windows form with a constructor that builds its designer controls, a Dispose
' override that releases them, and private fields for flags, a rate and an SQL string.
Imports System.Data.SqlClient
Imports ClosedXML.Excel
Imports System.Net.Mail

Partial Public Class frmNamuna9
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim tmpDataLoadingAllNondiCompleted As Boolean = False
    Dim allowCoolMove As Boolean = False
    Dim myCoolPoint As New Point

    Dim TmpNamuna9DandRate As Double = 0.0
    Dim tmpSql2023 As String = ""
    Dim tmpDandRateForAllFunctions As Integer = 0
    Dim isFormatting As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False, managed components are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally guarantees base disposal runs even if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
