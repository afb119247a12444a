' Adds missing columns to tblApplicationNew over OLE DB and disposes the form's components. Each
' column routine first closes the shared cnn, then looks up the column name in the Columns schema.
' It issues ALTER TABLE only when that lookup returns no row, so running it again adds nothing.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Runtime.InteropServices
Imports ClosedXML.Excel
Imports System.Security.Cryptography
Partial Public Class MDI
    Inherits System.Windows.Forms.Form

    Private Sub AddCadImageIfNot()
        If (cnn.State = ConnectionState.Open) Then
            cnn.Close()
        End If
        ' This Using declares a local cnn that shadows the shared field, so the field is only
        ' closed above and never reopened here; the local connection is disposed at End Using.
        Using cnn As New OleDbConnection(CnnConnectionString)
            If cnn.State = ConnectionState.Closed Then
                cnn.Open()
            End If
            Dim isAdd As Boolean = False
            ' The restrictions are catalog, schema, table and column, so any returned row means
            ' App_MalakImageCad already exists.
            Dim dtAddCol = cnn.GetSchema("Columns", New String() {Nothing, Nothing, "tblApplicationNew", "App_MalakImageCad"})
            If (dtAddCol.Rows.Count > 0) Then
                isAdd = True
            End If
            If isAdd = False Then
                Dim cmd1 As OleDbCommand = New OleDbCommand("ALTER TABLE tblApplicationNew ADD COLUMN App_MalakImageCad MEMO", cnn)
                cmd1.ExecuteNonQuery()
            End If

            If cnn.State = ConnectionState.Open Then
                cnn.Close()
            End If
        End Using
    End Sub
    Private Sub AddFixTax()

        If (cnn.State = ConnectionState.Open) Then
            cnn.Close()
        End If
        ' The schema lookups and ALTER commands below run on the shared cnn after this call.
        ConnectToDatabase()


        Dim addColumns As New Dictionary(Of String, String) From {
                {"App_FixTax", "YESNO"},
                {"App_FixTaxAmt", "NUMBER"}
        }

        Dim existingColumns As New HashSet(Of String)

        ' Every existence check runs before any ALTER, so existingColumns reflects the table as it
        ' stood at the start.
        For Each colName In addColumns.Keys
            Dim dtAddCol = cnn.GetSchema("Columns", New String() {Nothing, Nothing, "tblApplicationNew", colName})
            If dtAddCol.Rows.Count > 0 Then
                existingColumns.Add(colName)
            End If
        Next

        For Each item In addColumns
            If Not existingColumns.Contains(item.Key) Then
                ' Name and type come from the fixed dictionary, e.g. App_FixTaxAmt yields "ALTER
                ' TABLE tblApplicationNew ADD COLUMN App_FixTaxAmt NUMBER".
                Dim query As New OleDbCommand(String.Format("ALTER TABLE tblApplicationNew ADD COLUMN {0} {1}", item.Key, item.Value), cnn)
                query.ExecuteNonQuery()
            End If
        Next

        cnn.Close()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes base disposal run even if disposing components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
