' Declares the controls of a Windows Forms window as fields of one part of a designer-generated
' partial class, so every other part of the class shares them. Each control field is Friend and
' WithEvents. Friend lets code anywhere in the assembly reach the control, and WithEvents lets
' handler methods bind to it through Handles clauses. All the fields start as Nothing, so the
' controls must be created and assigned before any member touches them, or a
' NullReferenceException follows. The Imports above apply only within this source file, so other
' parts of the class need their own.
Imports System.Data.Odbc
Imports ClosedXML.Excel
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports QRCoder
Imports System.Drawing.Imaging

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmApplicationFormNew
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each assignment to a WithEvents field detaches the Handles-bound handlers from the control
    ''' the field held before and attaches them to the new one. Replacing a control through the
    ''' field therefore keeps its handlers working, while a control that is only created and stored
    ''' in a local variable gets none of them.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The district, taluka, gram and village ComboBoxes are separate fields from the ones with a
    ''' trailing 1 further down, each holding its own reference. Filling or reading one set does
    ''' nothing to the other, so code that needs them in step has to copy values across itself.
    ''' </summary>
    Friend WithEvents cmbDistrict As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbTaluka As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbGram As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbVillage As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtPropNo and txtSrNo are plain TextBoxes, so their Text is free input, and any number
    ''' parsed from them has to cope with empty or non-numeric text.
    ''' </summary>
    Friend WithEvents txtPropNo As System.Windows.Forms.TextBox
    Friend WithEvents txtSrNo As System.Windows.Forms.TextBox
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents pnlTopButton As System.Windows.Forms.Panel
    Friend WithEvents BTNEXIT As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label50 As System.Windows.Forms.Label
    ''' <summary>
    ''' A DateTimePicker's Value always holds a date, even when the user never changed it. Reading
    ''' dt1 cannot tell "not entered" from the starting date unless ShowCheckBox is on and Checked
    ''' is tested.
    ''' </summary>
    Friend WithEvents dt1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnSearchWindow As System.Windows.Forms.Button
    ''' <summary>
    ''' txtSun1 and txtSun2 are MaskedTextBoxes. What their Text returns depends on TextMaskFormat,
    ''' which decides whether prompt and literal characters are included, and MaskCompleted tells
    ''' whether every required position was filled.
    ''' </summary>
    Friend WithEvents txtSun1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtSun2 As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' The menu strip appears only for controls whose ContextMenuStrip property points at it, or
    ''' when its Show method is called. Its item raises Click only once it has been added to the
    ''' strip's Items.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteItemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlSearch As System.Windows.Forms.Panel
    ''' <summary>
    ''' cmbList and cmbsr are ListBoxes despite their prefix, so they are read through Items,
    ''' SelectedItem or SelectedIndex rather than a combo box's typed Text. SelectedIndex is -1 when
    ''' nothing is selected, so indexing Items with it then throws.
    ''' </summary>
    Friend WithEvents cmbList As System.Windows.Forms.ListBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cmbVillage1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents cmbGram1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents cmbTaluka1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents cmbDistrict1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblTotalRecords As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents BTNUPDATE As System.Windows.Forms.Button
    Friend WithEvents cmbsr As System.Windows.Forms.ListBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' Timer1 and Timer2 are Windows Forms timers, which raise Tick on the UI thread, so their
    ''' handlers can touch these controls directly. A slow handler freezes the form, missed ticks do
    ''' not pile up while the thread is busy, and Tick fires only while Enabled is True.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btnPrintRange As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtFrom As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtTo As System.Windows.Forms.TextBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The construction ListBoxes keep Items as ordered collections. Code that pairs entries across
    ''' several of these lists by index, such as side, category, rate and year, depends on all of
    ''' them being filled in the same order and to the same count. A shorter list makes the shared
    ''' index run past its end and throw.
    ''' </summary>
    Friend WithEvents lstConstructionTypeSide2 As System.Windows.Forms.ListBox
    Friend WithEvents lstConstructionTypeSide1 As System.Windows.Forms.ListBox
    Friend WithEvents txtConstructionTotalYear As System.Windows.Forms.TextBox
    Friend WithEvents cmbConstructionType As System.Windows.Forms.ComboBox
    Friend WithEvents txtConstructionTypeSide2 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtConstructionTypeSide1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents txtConstructionYear As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txtConstructionTypeCatagery As System.Windows.Forms.TextBox
    Friend WithEvents lstConstructionTypeCatagery As System.Windows.Forms.ListBox
    Friend WithEvents lstFillGhasaraRate As System.Windows.Forms.ListBox
    Friend WithEvents lstBhandwaliMulya As System.Windows.Forms.ListBox
    Friend WithEvents lstKaracheDar As System.Windows.Forms.ListBox
    Friend WithEvents lblSql As System.Windows.Forms.Label
    Friend WithEvents txtConstructionTotalYear1 As System.Windows.Forms.TextBox
    Friend WithEvents txtConstructionYear1 As System.Windows.Forms.TextBox
    Friend WithEvents LstYear As System.Windows.Forms.ListBox
    Friend WithEvents txtChatrusima4 As System.Windows.Forms.TextBox
    Friend WithEvents txtChatrusima1 As System.Windows.Forms.TextBox
    Friend WithEvents txtChatrusima2 As System.Windows.Forms.TextBox
    Friend WithEvents txtChatrusima3 As System.Windows.Forms.TextBox
    Friend WithEvents cmbLatrin As System.Windows.Forms.ComboBox
    Friend WithEvents cmbWaterConnection As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The floor side boxes are TextBoxes, so each value is text. Any product computed from a pair
    ''' has to parse both first, and an empty or non-numeric box must be handled before multiplying.
    ''' </summary>
    Friend WithEvents txtSecondFloorSide2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSecondFloorSide1 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtFirstFloorSide2 As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstFloorSide1 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents btnAddItems As System.Windows.Forms.Button
    Friend WithEvents txtShera As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lstConYear As System.Windows.Forms.ListBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cmbMajla As System.Windows.Forms.ComboBox
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents lstBharank As System.Windows.Forms.ListBox
    Friend WithEvents lstMajla As System.Windows.Forms.ListBox
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents cmbBharank As System.Windows.Forms.ComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    ''' <summary>
    ''' These PictureBoxes with btn in their names, and the others declared the same way below, are
    ''' not Buttons. A PictureBox cannot take keyboard focus, so it reacts to mouse clicks only and
    ''' cannot be pressed with Enter or Space or set as the form's AcceptButton.
    ''' </summary>
    Friend WithEvents btnRemoveItemsImg As System.Windows.Forms.PictureBox
    Friend WithEvents btnAddItemsImg As System.Windows.Forms.PictureBox
    Friend WithEvents Panel72 As System.Windows.Forms.Panel
    Friend WithEvents Panel80 As System.Windows.Forms.Panel
    Friend WithEvents Panel79 As System.Windows.Forms.Panel
    Friend WithEvents Panel82 As System.Windows.Forms.Panel
    Friend WithEvents Panel81 As System.Windows.Forms.Panel
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents btnCalcTotal As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Checked on these CheckBoxes is a Boolean. CheckedChanged fires on every change, including
    ''' changes made from code, so a handler that recalculates also runs while the form fills them
    ''' from stored data.
    ''' </summary>
    Friend WithEvents cbToiletKar As System.Windows.Forms.CheckBox
    Friend WithEvents cbSafaiKar As System.Windows.Forms.CheckBox
    Friend WithEvents txtMalmattaVarnanTip As System.Windows.Forms.TextBox
    Friend WithEvents lstTmpMalmattaVarnanTIP As System.Windows.Forms.ListBox
    Friend WithEvents btnUpdateTIPImg As System.Windows.Forms.PictureBox
    Friend WithEvents Panel87 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtAdharNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents cmbMalakID As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDharakNo As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' txtNAme is a ComboBox, not a TextBox. When its DropDownStyle allows typing, its Text can
    ''' hold a value that is not in Items, and SelectedItem is then Nothing.
    ''' </summary>
    Friend WithEvents txtNAme As System.Windows.Forms.ComboBox
    Friend WithEvents txtMalakID As System.Windows.Forms.TextBox
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents txtMobileNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtKhaliJagaDar As System.Windows.Forms.TextBox
    Friend WithEvents lblKhaliJaminDar As System.Windows.Forms.Label
    Friend WithEvents txtWifeName As System.Windows.Forms.TextBox
    Friend WithEvents txtCTsurveyNo As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtBhogwatdar As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtRoadName As System.Windows.Forms.TextBox
    Friend WithEvents txtName2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel85 As System.Windows.Forms.Panel
    Friend WithEvents lblToiletTotal As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents lblToilet As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Panel84 As System.Windows.Forms.Panel
    Friend WithEvents lblSafaiKarTotal As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents lblSafaiKar As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents btnUpdateImg1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnAddRow1 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlImg As System.Windows.Forms.Panel
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnAddRow As System.Windows.Forms.Button
    Friend WithEvents btnUpdateImages As System.Windows.Forms.Button
    ''' <summary>
    ''' In dg1 a click on the colDel image cell raises CellClick and CellContentClick like any other
    ''' cell. A handler acting on such a click has to check ColumnIndex, and that RowIndex is not
    ''' -1, which marks the header row, before touching Rows.
    ''' </summary>
    Friend WithEvents dg1 As System.Windows.Forms.DataGridView
    Friend WithEvents colDel As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents colDName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Panel89 As System.Windows.Forms.Panel
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    ''' <summary>
    ''' A PictureBox does not dispose an Image it is given. Replacing the picture in pbQRCode leaves
    ''' the old Image alive until the code that created it disposes it.
    ''' </summary>
    Friend WithEvents pbQRCode As System.Windows.Forms.PictureBox
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Panel90 As System.Windows.Forms.Panel
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents lblFileName As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents cmbGharkul As System.Windows.Forms.ComboBox
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents cmbMalmattaKhaliJaga As System.Windows.Forms.ComboBox
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents cmbWaterConnection1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents lblPanipattiTotalSpecial As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents lblPaniPattiSpecial As System.Windows.Forms.Label
    Friend WithEvents pnlPrintSetting As System.Windows.Forms.Panel
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Panel83 As System.Windows.Forms.Panel
    Friend WithEvents Panel86 As System.Windows.Forms.Panel
    Friend WithEvents Panel88 As System.Windows.Forms.Panel
    Friend WithEvents Panel91 As System.Windows.Forms.Panel
    Friend WithEvents Panel92 As System.Windows.Forms.Panel
    Friend WithEvents Panel93 As System.Windows.Forms.Panel
    Friend WithEvents btnPnlPrintHide As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Panel94 As System.Windows.Forms.Panel
    Friend WithEvents Panel96 As System.Windows.Forms.Panel
    Friend WithEvents Panel97 As System.Windows.Forms.Panel
    Friend WithEvents Panel98 As System.Windows.Forms.Panel
    Friend WithEvents cbWaterConnection As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents btnShowPrintPanel As System.Windows.Forms.PictureBox
    Friend WithEvents btnPrint1Img As System.Windows.Forms.PictureBox
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents btnUpdateConstDetails As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    ''' <summary>
    ''' These Labels keep any path or file name only as display text. Code that needs the value
    ''' later has to read it back from Text, and it changes whenever the label is reassigned.
    ''' </summary>
    Friend WithEvents lblQRCodePath As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents lblConstAreaWoMajla As System.Windows.Forms.Label
    Friend WithEvents btnPrintRangeImgVisheshPani As System.Windows.Forms.PictureBox
    Friend WithEvents cbDiwakar As System.Windows.Forms.CheckBox
    Friend WithEvents tbImages As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' pbImage and PbAutoCad each have their own browse button. An Image loaded with Image.FromFile
    ''' keeps its file locked until that Image is disposed, so the same file cannot be overwritten
    ''' or deleted while it is shown.
    ''' </summary>
    Friend WithEvents pbImage As System.Windows.Forms.PictureBox
    Friend WithEvents btnBrowseImage As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PbAutoCad As System.Windows.Forms.PictureBox
    Friend WithEvents btnBrowseCadImage As System.Windows.Forms.Button
    Friend WithEvents lblFileNameCad As System.Windows.Forms.Label
    Friend WithEvents Panel46 As System.Windows.Forms.Panel
    Friend WithEvents Panel104 As System.Windows.Forms.Panel
    Friend WithEvents Panel103 As System.Windows.Forms.Panel
    Friend WithEvents Panel102 As System.Windows.Forms.Panel
    Friend WithEvents Panel101 As System.Windows.Forms.Panel
    Friend WithEvents Panel100 As System.Windows.Forms.Panel
    Friend WithEvents pnlSideInfo As System.Windows.Forms.Panel
    Friend WithEvents Panel99 As System.Windows.Forms.Panel
    Friend WithEvents Panel95 As System.Windows.Forms.Panel
    Friend WithEvents btnPrintRangeImgVisheshPaniCad As System.Windows.Forms.PictureBox
    Friend WithEvents btnPrintCadImg As System.Windows.Forms.PictureBox
    Friend WithEvents Label131 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtFixTax and CbFixTax are independent controls, and nothing in their types links them. Any
    ''' rule that the TextBox counts only while the CheckBox is checked has to be kept in code.
    ''' </summary>
    Friend WithEvents txtFixTax As System.Windows.Forms.TextBox
    Friend WithEvents CbFixTax As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' tmpIDNo is Nothing until some method assigns it, and a private field is shared by every part
    ''' of this partial class, so any method may read it before another has set it.
    ''' String.IsNullOrEmpty covers Nothing, whereas reading Length on Nothing throws.
    ''' </summary>
    Private tmpIDNo As String
    ' These variables will store the initial position and coolmove state
    ''' <summary>
    ''' Holds Nothing until an array is assigned, and an empty array is a different state from
    ''' Nothing. Reading Length or passing it on before assignment has to allow for both.
    ''' </summary>
    Private ImgDataQR As Byte()

End Class
