' Stand-in for the Crystal Reports Windows Forms viewer (CrystalDecisions.Windows.Forms). There is
' no layout engine: the viewer shows what the report was given, that is the report's name, the
' text of its named objects and its parameter values in a list, and the rows of each data table
' that has any, one tab per table. It has no toolbar, so the Show*Button, ToolPanelView and
' selection formula properties only keep what the form designer sets; Zoom scales its font.
Imports System.Collections.Generic
Imports System.Data
Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Enum ToolPanelViewType
        None = 0
    End Enum

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly lblTitle As New Label()
        Private ReadOnly lvText As New ListView()
        Private ReadOnly tabTables As New TabControl()
        Private ReadOnly baseFont As Font
        Private _reportSource As Object
        ' An empty picture cell shows blank.
        Private Shared ReadOnly noPicture As New Bitmap(1, 1)

        Public Property ActiveViewIndex As Integer
        Public Property SelectionFormula As String = ""
        Public Property ViewTimeSelectionFormula As String = ""
        Public Property ShowGroupTreeButton As Boolean = True
        Public Property ShowPrintButton As Boolean = True
        Public Property ShowExportButton As Boolean = True
        Public Property ToolPanelView As ToolPanelViewType = ToolPanelViewType.None

        Public Sub New()
            baseFont = Font
            tabTables.Dock = DockStyle.Fill
            lvText.Dock = DockStyle.Top
            lvText.Visible = False
            lvText.Height = 160
            lvText.View = View.Details
            lvText.FullRowSelect = True
            lvText.Columns.Add("Name", 180)
            lvText.Columns.Add("Text", 520)
            lblTitle.Dock = DockStyle.Top
            lblTitle.Height = 24
            lblTitle.TextAlign = ContentAlignment.MiddleLeft
            ' Docked controls are laid out from the last added, so the title goes on top.
            Controls.Add(tabTables)
            Controls.Add(lvText)
            Controls.Add(lblTitle)
        End Sub

        ''' <summary>
        ''' A ReportDocument, shown as it stands when it is set; Nothing clears the viewer.
        ''' </summary>
        Public Property ReportSource As Object
            Get
                Return _reportSource
            End Get
            Set(ByVal value As Object)
                _reportSource = value
                ShowReport(TryCast(value, ReportDocument))
            End Set
        End Property

        ''' <summary>
        ''' Shows the content at percent of the viewer's own font size.
        ''' </summary>
        Public Sub Zoom(ByVal percent As Integer)
            Font = New Font(baseFont.FontFamily, baseFont.SizeInPoints * percent / 100.0F, baseFont.Style)
        End Sub

        Private Sub ShowReport(ByVal report As ReportDocument)
            lvText.Items.Clear()
            Dim shown As TabPage() = tabTables.TabPages.Cast(Of TabPage)().ToArray()
            tabTables.TabPages.Clear()
            For Each page As TabPage In shown
                page.Dispose()
            Next
            If report Is Nothing Then
                lblTitle.Text = ""
                lvText.Visible = False
                Return
            End If
            lblTitle.Text = report.Title

            For Each sec As Section In report.ReportDefinition.Sections.All
                For Each obj As ReportObject In sec.ReportObjects.All
                    Dim txt As TextObject = TryCast(obj, TextObject)
                    If txt Is Nothing OrElse txt.Text Is Nothing Then Continue For
                    Dim item As New ListViewItem(New String() {txt.Name, txt.Text})
                    If txt.Font IsNot Nothing Then item.Font = txt.Font
                    lvText.Items.Add(item)
                Next
            Next
            For Each param As KeyValuePair(Of String, Object) In report.Parameters
                lvText.Items.Add(New ListViewItem(New String() {"{?" & param.Key & "}", Convert.ToString(param.Value)}))
            Next

            lvText.Visible = lvText.Items.Count > 0

            For Each table As DataTable In report.Tables
                If table.Rows.Count = 0 Then Continue For
                Dim grid As New DataGridView()
                grid.Dock = DockStyle.Fill
                grid.ReadOnly = True
                grid.AllowUserToAddRows = False
                grid.AllowUserToDeleteRows = False
                grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
                grid.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
                grid.DataSource = table
                ' Mono's grid makes no column for picture bytes (such as a certificate's QR
                ' code), so they get image columns here, each picture read from its bytes when
                ' shown.
                AddHandler grid.CellFormatting, AddressOf FormatPicture
                For Each col As DataColumn In table.Columns
                    If col.DataType Is GetType(Byte()) AndAlso Not grid.Columns.Contains(col.ColumnName) Then
                        Dim pic As New DataGridViewImageColumn()
                        pic.Name = col.ColumnName
                        pic.HeaderText = col.ColumnName
                        pic.DataPropertyName = col.ColumnName
                        grid.Columns.Add(pic)
                    End If
                Next
                Dim page As New TabPage(table.TableName & " (" & table.Rows.Count & ")")
                page.Controls.Add(grid)
                tabTables.TabPages.Add(page)
            Next
        End Sub

        Private Sub FormatPicture(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
            Dim grid As DataGridView = DirectCast(sender, DataGridView)
            If Not TypeOf grid.Columns(e.ColumnIndex) Is DataGridViewImageColumn Then Return
            Dim bytes As Byte() = TryCast(e.Value, Byte())
            If bytes Is Nothing Then
                e.Value = noPicture
            Else
                e.Value = Image.FromStream(New IO.MemoryStream(bytes))
            End If
            e.FormattingApplied = True
        End Sub
    End Class

End Namespace
