Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Text

''' <summary>
''' The program's global module: the shared local connection and its helpers, the online
''' connection, the combo/list/grid fill helpers, the name encoding of tblVillageMaster, the
''' session and settings globals, the schema-upgrade routines and the SMS helpers.
''' </summary>
Public Module Module1

#Region "Connections"
    ''' <summary>
    ''' The local Access database beside the program (|DataDirectory| is the program's folder).
    ''' </summary>
    Public Const CnnConnectionString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\AppData.accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
    ''' <summary>
    ''' The online SQL Server database (panchayat master, properties, taxes and payments).
    ''' </summary>
    Public Const CnnOnlineConnectionString As String = "Data Source=onlinedb.example;Initial Catalog=dalriLin;Persist Security Info=True;User ID=<DB_USER>;Password=<DB_PASSWORD>"

    ''' <summary>
    ''' The shared local connection. It exists from the start (callers test cnn.State before any
    ''' connect) and is opened by ConnectToDatabase.
    ''' </summary>
    Public cnn As New OleDbConnection(CnnConnectionString)
    Public OnlineCNN As New SqlConnection(CnnOnlineConnectionString)

    ''' <summary>
    ''' Leaves cnn open. Calling it while cnn is already open does nothing, and it reopens cnn
    ''' after a Close or Dispose (Dispose clears the connection string, so it is set again).
    ''' </summary>
    Public Sub ConnectToDatabase()
        If cnn.State = ConnectionState.Open Then Exit Sub
        If cnn.State <> ConnectionState.Closed Then cnn.Close()
        If cnn.ConnectionString = "" Then cnn.ConnectionString = CnnConnectionString
        cnn.Open()
    End Sub

    ''' <summary>
    ''' Closes cnn; safe when it is already closed.
    ''' </summary>
    Public Sub DisconnectDatabase()
        If cnn.State <> ConnectionState.Closed Then cnn.Close()
    End Sub

    Public Sub ConnectToOnlineDB()
        If OnlineCNN.State = ConnectionState.Open Then Exit Sub
        If OnlineCNN.State <> ConnectionState.Closed Then OnlineCNN.Close()
        If OnlineCNN.ConnectionString = "" Then OnlineCNN.ConnectionString = CnnOnlineConnectionString
        OnlineCNN.Open()
    End Sub

    ''' <summary>
    ''' Closes OnlineCNN, together with a reader the caller may have left open on it.
    ''' </summary>
    Public Sub DisconnectToOnlineDB()
        If OnlineCNN.State <> ConnectionState.Closed Then OnlineCNN.Close()
    End Sub
#End Region

#Region "Lookups and writes"
    ''' <summary>
    ''' The value of column in the first row of "Select column from table where" as text, or ""
    ''' when there is no row or the value is NULL. where may be "" or lack its leading space.
    ''' SQL errors reach the caller.
    ''' </summary>
    Public Function CheckFieldData(ByVal tableName As String, ByVal fieldName As String, ByVal whereClause As String) As String
        Dim strSql As String = "Select " & fieldName & " from " & tableName & " " & whereClause
        ConnectToDatabase()
        Using cmd As New OleDbCommand(strSql, cnn)
            Return FirstValueAsText(cmd)
        End Using
    End Function

    ''' <summary>
    ''' As CheckFieldData, with placeholders in whereClause. OleDb binds by position: var1 fills
    ''' the first placeholder, var2 (when not Nothing) the second, whatever their names.
    ''' </summary>
    Public Function CheckFieldDataWithVar(ByVal tableName As String, ByVal fieldName As String, ByVal whereClause As String, ByVal var1 As Object, ByVal var2 As Object) As String
        Dim strSql As String = "Select " & fieldName & " from " & tableName & " " & whereClause
        ConnectToDatabase()
        Using cmd As New OleDbCommand(strSql, cnn)
            AddVarParameters(cmd, var1, var2)
            Return FirstValueAsText(cmd)
        End Using
    End Function

    ''' <summary>
    ''' The number of rows strSql returns; tableName names the DataSet table only.
    ''' </summary>
    Public Function CheckTotalRecords(ByVal strSql As String, ByVal tableName As String) As Integer
        ConnectToDatabase()
        Using da As New OleDbDataAdapter(strSql, cnn)
            Dim ds As New DataSet("ds")
            da.Fill(ds, tableName)
            Return ds.Tables(tableName).Rows.Count
        End Using
    End Function

    ''' <summary>
    ''' The number of rows of a query with placeholders, bound by position as in
    ''' CheckFieldDataWithVar.
    ''' </summary>
    Public Function CheckTotalRecordsWithVar(ByVal strSql As String, ByVal tableName As String, ByVal var1 As Object, ByVal var2 As Object) As Integer
        ConnectToDatabase()
        Using da As New OleDbDataAdapter(strSql, cnn)
            AddVarParameters(da.SelectCommand, var1, var2)
            Dim ds As New DataSet("ds")
            da.Fill(ds, tableName)
            Return ds.Tables(tableName).Rows.Count
        End Using
    End Function

    ''' <summary>
    ''' The sum of fieldName over the rows of strSql. A query or value that cannot be read adds
    ''' nothing, so a bad query gives 0.
    ''' </summary>
    Public Function CalcAmt(ByVal strSql As String, ByVal fieldName As String) As Double
        Dim total As Double = 0
        Try
            ConnectToDatabase()
            Using cmd As New OleDbCommand(strSql, cnn)
                Using dr As OleDbDataReader = cmd.ExecuteReader()
                    Do While dr.Read()
                        If Not IsDBNull(dr(fieldName)) Then total += Val(dr(fieldName))
                    Loop
                End Using
            End Using
        Catch ex As Exception
        End Try
        Return total
    End Function

    ''' <summary>
    ''' Runs an INSERT, UPDATE or DELETE (or DDL) on the local database; connects by itself.
    ''' </summary>
    Public Sub ModifyData(ByVal strSql As String)
        ConnectToDatabase()
        Using cmd As New OleDbCommand(strSql, cnn)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' True when tableName has a column columnName. cnn is left open.
    ''' </summary>
    Public Function CheckColumnExist(ByVal columnName As String, ByVal tableName As String) As Boolean
        ConnectToDatabase()
        ' Restrictions are catalog, schema, table, column.
        Dim dt As DataTable = cnn.GetSchema("Columns", New String() {Nothing, Nothing, tableName, columnName})
        Return dt.Rows.Count > 0
    End Function

    ''' <summary>
    ''' True when the table exists (it has at least one column). cnn is left open.
    ''' </summary>
    Public Function checkTBLExist(ByVal tableName As String) As Boolean
        ConnectToDatabase()
        Dim dt As DataTable = cnn.GetSchema("Columns", New String() {Nothing, Nothing, tableName, Nothing})
        Return dt.Rows.Count > 0
    End Function

    ''' <summary>
    ''' One row of the certificate register (tblDakhlaRegister) for each certificate saved:
    ''' its kind, the person's name, the date, the certificate number, the fee and the village
    ''' in Marathi and in English.
    ''' </summary>
    Public Sub AddDakhlaRegister(ByVal regType As String, ByVal regName As String, ByVal regDate As Date, ByVal regNo As String, ByVal regFee As Double, ByVal regVillage As String, ByVal regVillageEnglish As String)
        Dim strSql As String = "Insert into tblDakhlaRegister (RegDakhla,RegName,RegDate,RegDakhlaNo,RegFee,RegVillage1,RegVillage2) values (@RegType,@RegName,@RegDate,@RegNo,@RegFee,@RegVillage,@RegVillageEnglish)"
        ConnectToDatabase()
        Using cmd As New OleDbCommand(strSql, cnn)
            ' OleDb binds by position: the order follows the placeholders.
            With cmd.Parameters
                .Add(New OleDbParameter("@RegType", regType))
                .Add(New OleDbParameter("@RegName", regName))
                .Add("@RegDate", OleDbType.Date).Value = regDate.Date
                .Add(New OleDbParameter("@RegNo", regNo))
                .Add("@RegFee", OleDbType.Double).Value = regFee
                .Add(New OleDbParameter("@RegVillage", regVillage))
                .Add(New OleDbParameter("@RegVillageEnglish", regVillageEnglish))
            End With
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Function FirstValueAsText(ByVal cmd As OleDbCommand) As String
        Using dr As OleDbDataReader = cmd.ExecuteReader()
            If dr.Read() AndAlso Not IsDBNull(dr(0)) Then
                Return CStr(dr(0))
            End If
        End Using
        Return ""
    End Function

    Private Sub AddVarParameters(ByVal cmd As OleDbCommand, ByVal var1 As Object, ByVal var2 As Object)
        cmd.Parameters.Add(New OleDbParameter("@tmpVar1", If(var1, DBNull.Value)))
        If var2 IsNot Nothing Then
            cmd.Parameters.Add(New OleDbParameter("@tmpVar2", var2))
        End If
    End Sub
#End Region

#Region "Combo, list and grid fill"
    ''' <summary>
    ''' Fills combo with column of every row of strSql (cleared first). A query on @VarDist gets
    ''' the district in VarDist.
    ''' </summary>
    Public Sub AddItemsToComboBox(ByVal strSql As String, ByVal combo As ComboBox, ByVal columnName As String)
        ConnectToDatabase()
        Using cmd As New OleDbCommand(strSql, cnn)
            If strSql.IndexOf("@VarDist", StringComparison.OrdinalIgnoreCase) >= 0 Then
                cmd.Parameters.Add(New OleDbParameter("@VarDist", DecodeString(VarDist)))
            End If
            FillItems(cmd, combo.Items, columnName, False)
        End Using
    End Sub

    ''' <summary>
    ''' Fills combo with the grams of the taluka VarTaluka and district VarDist, in that
    ''' placeholder order. tblGram keeps the names as typed.
    ''' </summary>
    Public Sub AddGramToComboBox(ByVal strSql As String, ByVal combo As ComboBox, ByVal columnName As String)
        ConnectToDatabase()
        Using cmd As New OleDbCommand(strSql, cnn)
            cmd.Parameters.Add(New OleDbParameter("@VarTaluka", DecodeString(VarTaluka)))
            cmd.Parameters.Add(New OleDbParameter("@VarDist", DecodeString(VarDist)))
            FillItems(cmd, combo.Items, columnName, False)
        End Using
    End Sub

    ''' <summary>
    ''' With decodeNames True: the villages of tblVillageMaster whose Village_Gram is varGram, both
    ''' stored encoded; the names are shown decoded. varGram may hold the gram encoded or as typed.
    ''' With False: the plain names of the query (tblVillageEnglish). The combo is cleared first.
    ''' </summary>
    Public Sub AddVillageToComboBox(ByVal strSql As String, ByVal combo As ComboBox, ByVal columnName As String, ByVal decodeNames As Boolean)
        ConnectToDatabase()
        Using cmd As New OleDbCommand(strSql, cnn)
            If strSql.IndexOf("@VarGram", StringComparison.OrdinalIgnoreCase) >= 0 Then
                cmd.Parameters.Add(New OleDbParameter("@VarGram", EncodeString(DecodeString(varGram))))
            End If
            FillItems(cmd, combo.Items, columnName, decodeNames)
        End Using
    End Sub

    ''' <summary>
    ''' Fills list with column of every row of strSql, cleared first. A NULL gives an empty item,
    ''' so lists filled from the same query stay index-aligned.
    ''' </summary>
    Public Sub AddItemsToListBox(ByVal strSql As String, ByVal list As ListBox, ByVal columnName As String)
        ConnectToDatabase()
        Using cmd As New OleDbCommand(strSql, cnn)
            FillItems(cmd, list.Items, columnName, False)
        End Using
    End Sub

    ''' <summary>
    ''' Binds grid to the rows of strSql (no parameters), in a DataSet table named tableName.
    ''' </summary>
    Public Sub AttachDataGrid(ByVal DataGrid As DataGridView, ByVal SqlString As String, ByVal tableName As String)
        ConnectToDatabase()
        Dim Da As New OleDbDataAdapter(SqlString, cnn)
        Dim Ds As New DataSet("ds")
        Da.Fill(Ds, tableName)
        Dim BSource As New BindingSource
        BSource.DataSource = New BindingSource(Ds, tableName)
        DataGrid.DataSource = BSource.DataSource
    End Sub

    Private Sub FillItems(ByVal cmd As OleDbCommand, ByVal items As IList, ByVal columnName As String, ByVal decodeNames As Boolean)
        items.Clear()
        Using dr As OleDbDataReader = cmd.ExecuteReader()
            Do While dr.Read()
                Dim value As String = ""
                If Not IsDBNull(dr(columnName)) Then value = CStr(dr(columnName))
                If decodeNames Then value = DecodeString(value)
                items.Add(value)
            Loop
        End Using
    End Sub
#End Region

#Region "Name encoding"
    ''' <summary>
    ''' The form in which tblVillageMaster keeps village, gram, taluka and district names: the
    ''' UTF-8 bytes of the name in Base64 (letters, digits, + / =), so the text never holds an
    ''' apostrophe and can sit inside a quoted SQL literal.
    ''' </summary>
    Public Function EncodeString(ByVal plainText As String) As String
        If plainText Is Nothing Then Return ""
        Return Convert.ToBase64String(Encoding.UTF8.GetBytes(plainText))
    End Function

    ''' <summary>
    ''' The name EncodeString encoded. Text that is not such an encoding (a name as typed, for
    ''' instance) comes back unchanged.
    ''' </summary>
    Public Function DecodeString(ByVal encodedText As String) As String
        If encodedText Is Nothing Then Return ""
        If encodedText = "" Then Return ""
        Try
            Dim bytEnc As Byte() = Convert.FromBase64String(encodedText)
            ' Only the exact text EncodeString gives decodes; anything else is a plain name.
            If Convert.ToBase64String(bytEnc) <> encodedText Then Return encodedText
            Dim plainText As String = New UTF8Encoding(False, True).GetString(bytEnc)
            For Each ch As Char In plainText
                If Char.IsControl(ch) Then Return encodedText
            Next
            Return plainText
        Catch ex As Exception
            Return encodedText
        End Try
    End Function
#End Region

#Region "Session globals"
    ' The panchayat and village in hand. varGram, VarTaluka and VarDist hold the name encoded
    ' or as typed (the helpers accept both); VarVillage holds the village as shown.
    Public varGram As String = ""
    Public VarTaluka As String = ""
    Public VarDist As String = ""
    Public VarVillage As String = ""
    Public tmpVillage As String = ""
    Public tmpGram As String = ""
    Public tmpTaluka As String = ""
    Public FinYEar As String

    ' What frmReport is to show.
    Public ReportMode As String = ""
    Public SqlForDirect As String = ""
    Public tmpPrintName As String = ""
    Public Namuna8RegisterMode As Integer = 0
    Public ReportFormIsOpen As Boolean = False
    Public FromDate As Date = Date.Now.Date
    Public toDate As Date = Date.Now.Date

    ' The change (ferfar) lines of the construction items, built by PrepareFerkarData.
    Public BandhkamPrakar As String = ""
    Public BandhkamLambiRundi As String = ""
    Public BandhkamLambiRundiSqMtr As String = ""
    Public BandhkamKshetrafal As String = ""
    Public BandhkamKshetrafalSqmtr As String = ""
    Public BandhkamYear As String = ""
    Public SRNumber As String = ""
    Public FtOrMtr As String = ""

    ' Login and SMS.
    Public ISOTPLogin As Boolean = False
    Public ISLoggedOTP As Boolean = False
    Public GPMobile As String = ""
    Public SMSSenderName As String = ""
    Public IsAutoBackup As Boolean = False
#End Region

#Region "Settings (tblConfig)"
    Public FormulaNumber As Integer = 0
    Public ISTip As Boolean = False
    Public Namuna8Tip As String = ""
    Public isDT As Boolean = False
    Public isStamp As Boolean = False
    Public isGPName As Boolean = False
    Public ISChatursima As Boolean = False
    Public is9KDate As Boolean = False
    Public isMagniNoticeDate As Boolean = False
    Public isAutoCalcTotalJaga As Boolean = False
    Public isMalmattaVarnanTIP As Boolean = False
    Public GharDiwaIndex As Integer = 0
    Public DiwaArogyaOnKhaliJaga As Integer = 0
    Public DiwaArogyaOnManora As String = ""
    Public LanguageSupport As Integer = 1
    Public LanguageSupportMalmattaVarnan As Integer = 0

    ' The report and grid fonts, set by SetFontName.
    Public DefFont As String = "Arial Unicode MS"
    Public DefFontSize As Single = 8
    Public DefFontStyle As FontStyle = FontStyle.Regular
    Public DefFontPropNo As String = "Arial Unicode MS"
    Public DefFontMV As String = "Kruti Dev 016"
    Public DefFontSizeMV As Single = 10
    Public DefFontStyleMV As FontStyle = FontStyle.Regular

    ''' <summary>
    ''' Reads the settings globals from the tblConfig row Setting_ID=1 (the columns
    ''' frmRateMaster's UpdatetblConfig writes) and sets the fonts. Called once the database is
    ''' connected at start.
    ''' </summary>
    Public Sub LoadSettings()
        Dim values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        ConnectToDatabase()
        Using cmd As New OleDbCommand("Select * from tblConfig where Setting_ID=1", cnn)
            Using dr As OleDbDataReader = cmd.ExecuteReader()
                If dr.Read() Then
                    For i As Integer = 0 To dr.FieldCount - 1
                        values(dr.GetName(i)) = dr(i)
                    Next
                End If
            End Using
        End Using

        ISTip = SettingFlag(values, "setting_Tip")
        isDT = SettingFlag(values, "setting_Date")
        isStamp = SettingFlag(values, "setting_GPStamp")
        isGPName = SettingFlag(values, "Setting_SachivSarpanch")
        ISChatursima = SettingFlag(values, "Setting_ChatursimaShow")
        is9KDate = SettingFlag(values, "Setting_Namuna9kDate")
        isMagniNoticeDate = SettingFlag(values, "Setting_MagniNoticeDAte")
        isAutoCalcTotalJaga = SettingFlag(values, "Setting_AutoCalcTotal")
        isMalmattaVarnanTIP = SettingFlag(values, "Setting_MalmattaVarnanTIP")
        GharDiwaIndex = CInt(Val(SettingText(values, "setting_GhardiwaIndex")))
        DiwaArogyaOnKhaliJaga = CInt(Val(SettingText(values, "Setting_GharDiwaOnKhaliJagaIndex")))
        DiwaArogyaOnManora = SettingText(values, "Setting_GharDiwaOnManoraIndex")
        Namuna8Tip = SettingText(values, "Setting_Namuna8Tip")
        LanguageSupport = CInt(Val(SettingText(values, "Setting_LangSupport")))
        LanguageSupportMalmattaVarnan = CInt(Val(SettingText(values, "Setting_LangSupportMalmattaVarnan")))
        FormulaNumber = CInt(Val(SettingText(values, "Setting_FormulaNumber")))
        SetFontName()
    End Sub

    ''' <summary>
    ''' Sets the Def* fonts from the chosen languages: LanguageSupport for the names and
    ''' LanguageSupportMalmattaVarnan for the property description (the items of
    ''' frmRateMaster's cmbLangSupport and cmbMalmattaVarnanBhasha).
    ''' </summary>
    Public Sub SetFontName()
        Select Case LanguageSupport
            Case 0 ' कृती देव
                DefFont = "Kruti Dev 016" : DefFontSize = 10
            Case 2 ' युनिकोड 1
                DefFont = "Mangal" : DefFontSize = 8
            Case 3 ' इतर प्रकार १
                DefFont = "Kruti Dev 010" : DefFontSize = 10
            Case 4 ' आकृती
                DefFont = "AkrutiDevPriya" : DefFontSize = 10
            Case 5 ' डिव्ही टीटी सुरेख
                DefFont = "DV-TT Surekh" : DefFontSize = 10
            Case Else ' 1 युनिकोड
                DefFont = "Arial Unicode MS" : DefFontSize = 8
        End Select
        DefFontStyle = FontStyle.Regular
        DefFontPropNo = DefFont

        If LanguageSupportMalmattaVarnan = 1 Then ' युनिकोड
            DefFontMV = "Arial Unicode MS" : DefFontSizeMV = 8
        Else ' कृती देव
            DefFontMV = "Kruti Dev 016" : DefFontSizeMV = 10
        End If
        DefFontStyleMV = FontStyle.Regular
    End Sub

    ''' <summary>
    ''' tblConfig.Setting_RoundNumber ("True"/"False") for the reports' rounding parameter.
    ''' </summary>
    Public Function GetSettingRoundNumberValue() As String
        Return CheckFieldData("tblConfig", "Setting_RoundNumber", " where Setting_ID=1")
    End Function

    Private Function SettingText(ByVal values As Dictionary(Of String, Object), ByVal columnName As String) As String
        If values.ContainsKey(columnName) AndAlso Not IsDBNull(values(columnName)) Then Return CStr(values(columnName))
        Return ""
    End Function

    Private Function SettingFlag(ByVal values As Dictionary(Of String, Object), ByVal columnName As String) As Boolean
        Dim value As String = SettingText(values, columnName)
        If value = "" Then Return False
        If IsNumeric(value) Then Return Val(value) <> 0
        Return CBool(value)
    End Function
#End Region

#Region "Schema upgrades"
    ' Each routine adds its columns or table only when missing, so running it again does
    ' nothing. cnn is left open, as the MDI wrappers close it themselves.

    Public Sub UpdateLangSupport()
        AddColumnIfMissing("tblConfig", "Setting_LangSupport", "TEXT(50)")
        AddColumnIfMissing("tblConfig", "Setting_LangSupportMalmattaVarnan", "TEXT(50)")
    End Sub

    Public Sub UpdateDBStartingNumber()
        AddColumnIfMissing("tblConfig", "Setting_StartingNumber", "LONG")
    End Sub

    Public Sub UpdateNamuna9KDate()
        AddColumnIfMissing("tblConfig", "Setting_Namuna9kDate", "YESNO DEFAULT 0")
    End Sub

    Public Sub UpdateAutoCalculateTotal()
        AddColumnIfMissing("tblConfig", "Setting_AutoCalcTotal", "YESNO DEFAULT 0")
    End Sub

    Public Sub UpdateMalmattaVarnanTIPCplumn()
        AddColumnIfMissing("tblConfig", "Setting_MalmattaVarnanTIP", "YESNO DEFAULT 0")
    End Sub

    Public Sub UpdateMAgniNoticeDate()
        AddColumnIfMissing("tblConfig", "Setting_MagniNoticeDAte", "YESNO DEFAULT 0")
    End Sub

    Public Sub UpdateFormulaFields()
        AddColumnIfMissing("tblConfig", "Setting_FormulaNumber", "LONG DEFAULT 0")
    End Sub

    Public Sub UpdateDBFerkarAkarniYR()
        AddColumnIfMissing("tblSetting", "Setting_FerkarAkarniYR", "TEXT(255)")
    End Sub

    Public Sub UpdateMalmattaVarnanTipToApplicationNew()
        AddColumnIfMissing("tblConstDetails", "Const_MalmattaVarnanTIP", "TEXT(255)")
    End Sub

    Public Sub UpdateDBDandNumber()
        AddColumnIfMissing("tblApplicationNew", "App_Dand", "TEXT(255)")
    End Sub

    Public Sub UpdateDBMobileNumber()
        AddColumnIfMissing("tblApplicationNew", "App_MobileNumber", "TEXT(50)")
    End Sub

    Public Sub UpdateAdharnumberToTbl()
        AddColumnIfMissing("tblApplicationNew", "App_AdharNumber", "TEXT(50)")
    End Sub

    Public Sub UpdateMalakImageToTbl()
        AddColumnIfMissing("tblApplicationNew", "App_MalakImage", "MEMO")
    End Sub

    Public Sub UpdateMapImageToTbl()
        AddColumnIfMissing("tblApplicationNew", "App_MapImage", "OLEOBJECT")
    End Sub

    Public Sub UpdateIsDiwakar()
        AddColumnIfMissing("tblApplicationNew", "App_IsDiwakar", "YESNO DEFAULT 0")
    End Sub

    Public Sub UpdateDBMalakID()
        AddColumnIfMissing("tblApplicationNew", "App_MalakID", "LONG")
    End Sub

    ''' <summary>
    ''' The change-register (ferfar) columns PrepareFerkarData writes.
    ''' </summary>
    Public Sub UpdateDBOtherThanMalakID()
        For Each col As String In New String() {"App_FerSR", "App_FerBandhkamPrakar", "App_FerBandhkamLambiRundi", "App_FerBandhkamLambiRundiSqMtr", "App_FerBandhkamKshetrafal", "App_BandhkamKshetrafalSqmtr", "App_BandhkamYear"}
            AddColumnIfMissing("tblApplicationNew", col, "MEMO")
        Next
    End Sub

    Public Sub UpdateDBApplicationNewKhaliJagaIndexField()
        AddColumnIfMissing("tblApplicationNew", "App_KhaliJagaDarIndex", "LONG")
    End Sub

    ''' <summary>
    ''' The special water connection and its tax, beside the normal one.
    ''' </summary>
    Public Sub UpdateDBApplicationNewSpecialWaterField()
        AddColumnIfMissing("tblApplicationNew", "App_WaterConnection1", "TEXT(255)")
        AddColumnIfMissing("tblApplicationNew", "App_WaterConnectionIndex1", "TEXT(50)")
        AddColumnIfMissing("tblApplicationNew", "App_20_1", "TEXT(255)")
        AddColumnIfMissing("tblApplicationNew", "App_20_total1_1", "TEXT(255)")
    End Sub

    Public Sub UpdateSafaiKar()
        AddColumnIfMissing("tblApplicationNew", "App_SafaiKarPending", "DOUBLE")
        AddColumnIfMissing("tblApplicationNew", "App_SafaiKarChalu", "DOUBLE")
        AddColumnIfMissing("tblApplicationNew", "App_SafaiKarEkun", "DOUBLE")
    End Sub

    Public Sub UpdateLatrinKar()
        AddColumnIfMissing("tblApplicationNew", "App_LatrinKarPending", "DOUBLE")
        AddColumnIfMissing("tblApplicationNew", "App_LatrinKarChalu", "DOUBLE")
        AddColumnIfMissing("tblApplicationNew", "App_LatrinKarEkun", "DOUBLE")
    End Sub

    Public Sub UpdateSafaiAndLatrinKarIsFiledKar()
        AddColumnIfMissing("tblApplicationNew", "App_IsSafaiKar", "YESNO DEFAULT 0")
        AddColumnIfMissing("tblApplicationNew", "App_IsLatrinKar", "YESNO DEFAULT 0")
    End Sub

    Public Sub UpdateSafaiKarMaster()
        AddColumnIfMissing("tblElectricityAndHealthTax", "EH_1TO300_Safai", "DOUBLE")
        AddColumnIfMissing("tblElectricityAndHealthTax", "EH_301TO700_Safai", "DOUBLE")
        AddColumnIfMissing("tblElectricityAndHealthTax", "EH_ABOVE700_Safai", "DOUBLE")
    End Sub

    Public Sub UpdateLatrinKarMaster()
        AddColumnIfMissing("tblElectricityAndHealthTax", "EH_1TO300_Latrin", "DOUBLE")
        AddColumnIfMissing("tblElectricityAndHealthTax", "EH_301TO700_Latrin", "DOUBLE")
        AddColumnIfMissing("tblElectricityAndHealthTax", "EH_ABOVE700_Latrin", "DOUBLE")
    End Sub

    Public Sub UpdateDBWaterTaxNew()
        AddColumnIfMissing("tblWaterTax", "Water_NormalTax1", "DOUBLE")
        AddColumnIfMissing("tblWaterTax", "Water_NormalTax2", "DOUBLE")
        AddColumnIfMissing("tblWaterTax", "Water_NormalTax3", "DOUBLE")
    End Sub

    Public Sub UpdateDBNamuna9YrwiseN9_PENDINGWaterVishesh()
        AddColumnIfMissing("tblNamuna9YrWise", "N9_PENDINGWaterVishesh", "DOUBLE DEFAULT 0")
    End Sub

    Public Sub UpdateDBNamuna9YrwiseN9_CHALUWaterVishesh()
        AddColumnIfMissing("tblNamuna9YrWise", "N9_CHALUWaterVishesh", "DOUBLE DEFAULT 0")
    End Sub

    Public Sub UpdateDBNamuna9YrwiseN9_TOTALWaterVishesh()
        AddColumnIfMissing("tblNamuna9YrWise", "N9_TOTALWaterVishesh", "DOUBLE DEFAULT 0")
    End Sub

    Public Sub UpdateDBNamuna9YrwiseN9_WATERCON1()
        AddColumnIfMissing("tblNamuna9YrWise", "N9_WATERCON1", "TEXT(255)")
    End Sub

    Public Sub UpdatePaniVisheshFiledsInVasuliTable()
        AddColumnIfMissing("tblVasuliReceipt", "Vasuli_ThakitPaniVishesh", "CURRENCY DEFAULT 0")
        AddColumnIfMissing("tblVasuliReceipt", "Vasuli_ChaluPaniVishesh", "CURRENCY DEFAULT 0")
        AddColumnIfMissing("tblVasuliReceipt", "Vasuli_EkunPaniVishesh", "CURRENCY DEFAULT 0")
    End Sub

    Public Sub UpdatePavtiBookField()
        AddColumnIfMissing("tblVasuliReceipt", "Vasuli_PavtiBookNumber", "TEXT(50)")
    End Sub

    ''' <summary>
    ''' The discount schemes (tblSchemeMaster), the scheme of a Namuna 9 year row and the
    ''' discount of a receipt.
    ''' </summary>
    Public Sub ChecktblSchemeMasterExists()
        CreateTableIfMissing("tblSchemeMaster", "CREATE TABLE tblSchemeMaster (SCHEME_ID LONG, SCHEME_NAME TEXT(255), SCHEME_DESCRIPTION TEXT(255), SCHEME_DISCOUNT DOUBLE, SCHEME_ISDELETED YESNO DEFAULT 0, SCHEME_LASTUPDATED DATETIME)")
        AddColumnIfMissing("tblNamuna9YrWise", "N9_SchemeID", "LONG DEFAULT 0")
        AddColumnIfMissing("tblNamuna9YrWise", "N9_Sut", "DOUBLE DEFAULT 0")
        AddColumnIfMissing("tblVasuliReceipt", "Vasuli_Discount", "CURRENCY DEFAULT 0")
    End Sub

    Public Sub CreateTBLImages()
        CreateTableIfMissing("tblImages", "CREATE TABLE tblImages (Img_ID LONG, Img_VillageName TEXT(255), Img_SrNo TEXT(50), img_TblSrID LONG, Img_OwnerName TEXT(255), IMG_Name TEXT(255), Img_Path TEXT(255))")
    End Sub

    ''' <summary>
    ''' The Namuna 9 demand of each property and year.
    ''' </summary>
    Public Sub CreateTBLNamuna9Yr()
        Dim ddl As New StringBuilder("CREATE TABLE tblNamuna9YrWise (id COUNTER PRIMARY KEY, N9_ID LONG, N9_VILLAGEID LONG, N9_VILLAGENAME TEXT(255), N9_FYR TEXT(50), N9_N8ID LONG, N9_WATERCON TEXT(255), N9_WATERCON1 TEXT(255)")
        For Each col As String In Namuna9AmountColumns()
            ddl.Append(", " & col & " DOUBLE DEFAULT 0")
        Next
        ddl.Append(", N9_SchemeID LONG DEFAULT 0, N9_ISLastUpdated DATETIME, N9_UpdatedOnline YESNO DEFAULT 0, N9_UpdatedOnlineDate DATETIME)")
        CreateTableIfMissing("tblNamuna9YrWise", ddl.ToString)
    End Sub

    ''' <summary>
    ''' The Namuna 10 collection receipts.
    ''' </summary>
    Public Sub CreateTBLNamuna9Vasuli()
        Dim ddl As New StringBuilder("CREATE TABLE tblVasuliReceipt (Id COUNTER PRIMARY KEY, Vasuli_ID LONG, Vasuli_Date DATETIME, Vasuli_FYR TEXT(50), Vasuli_N8DBID LONG, Vasuli_N9DBID LONG, Vasuli_AppSRNo TEXT(50)")
        For Each col As String In New String() {"Vasuli_ThakitGhar", "Vasuli_DandGhar", "Vasuli_ChaluGhar", "Vasuli_EkunGhar", "Vasuli_ThakitDiwa", "Vasuli_ChaluDiwa", "Vasuli_EkunDiwa", "Vasuli_ThakitArogy", "Vasuli_ChaluArogy", "Vasuli_EkunArogy", "Vasuli_ThakitPani", "Vasuli_ChaluPani", "Vasuli_EkunPani", "Vasuli_ThakitSafai", "Vasuli_ChaluSafai", "Vasuli_EkunSafai", "Vasuli_ThakitToilet", "Vasuli_ChaluToilet", "Vasuli_EkunToilet", "Vasuli_AllTotal"}
            ddl.Append(", " & col & " CURRENCY DEFAULT 0")
        Next
        ddl.Append(", Vasuli_IsDeleted YESNO DEFAULT 0, Vasuli_ThakitPaniVishesh CURRENCY DEFAULT 0, Vasuli_ChaluPaniVishesh CURRENCY DEFAULT 0, Vasuli_EkunPaniVishesh CURRENCY DEFAULT 0, Vasuli_PavtiBookNumber TEXT(50), Vasuli_Discount CURRENCY DEFAULT 0, Vasuli_PaymentMode TEXT(50), Vasuli_PavtiTRID TEXT(255), Vasuli_PAYMENTDETAILSID TEXT(250), Vasuli_ISONLINE YESNO DEFAULT 0, Vasuli_OnlineTblID LONG, Vasuli_IS_SHRINKED YESNO DEFAULT 0)")
        CreateTableIfMissing("tblVasuliReceipt", ddl.ToString)
    End Sub

    ''' <summary>
    ''' The Namuna 7 receipts.
    ''' </summary>
    Public Sub CreatetblN7Receipt()
        CreateTableIfMissing("tblN7Receipt", "CREATE TABLE tblN7Receipt (N7_ID COUNTER PRIMARY KEY, N7_DATE DATETIME, N7_NO LONG, N7_BOOKNO TEXT(50), N7_VILLAGE TEXT(255), N7_N8DBID LONG, N7_SRNO LONG, N7_PROPNO TEXT(50), N7_NAME TEXT(255), N7_BHOGVATDAR TEXT(255), N7_REASON TEXT(255), N7_AMT DOUBLE, N7_ISDELETED YESNO DEFAULT 0, N7_LASTUPDATED DATETIME)")
    End Sub

    ''' <summary>
    ''' The print margins kept per report.
    ''' </summary>
    Public Sub CheckMarjinTableAndAdd()
        CreateTableIfMissing("tblPrintMarjinSetting", "CREATE TABLE tblPrintMarjinSetting (ID COUNTER PRIMARY KEY, PRINT_PAGENAME TEXT(255), PRINT_LEFT DOUBLE, PRINT_RIGHT DOUBLE, PRINT_TOP DOUBLE, PRINT_BOTTOM DOUBLE, PRINT_LASTUPDATED DATETIME)")
    End Sub

    ''' <summary>
    ''' Runs a caller-built CREATE TABLE.
    ''' </summary>
    Public Sub UpdateDBCreateTable(ByVal strSql As String)
        ModifyData(strSql)
    End Sub

    ''' <summary>
    ''' Sets the empty Namuna 8 tax amounts to 0.
    ''' </summary>
    Public Sub MakeNullValueZeroNamuna8()
        For Each col As String In New String() {"App_17_Total1", "App_18_Total1", "App_19_total1", "App_20_total1", "App_20_total1_1", "App_21_Total1", "App_SafaiKarPending", "App_SafaiKarChalu", "App_SafaiKarEkun", "App_LatrinKarPending", "App_LatrinKarChalu", "App_LatrinKarEkun"}
            ModifyData("Update tblApplicationNew set " & col & "=0 where " & col & " is null")
        Next
        MsgBox("आपला डाटाबेस अपडेट करण्यात आला आहे!", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली....")
    End Sub

    ''' <summary>
    ''' Sets the empty Namuna 9 amounts to 0.
    ''' </summary>
    Public Sub MakeNullValueZeroNamuna9()
        For Each col As String In Namuna9AmountColumns()
            ModifyData("Update tblNamuna9YrWise set " & col & "=0 where " & col & " is null")
        Next
        MsgBox("आपला डाटाबेस अपडेट करण्यात आला आहे!", MsgBoxStyle.Information, "ई-ग्रामसेवक संगणक प्रणाली....")
    End Sub

    ''' <summary>
    ''' The whole upgrade: every table and column the program needs that the database lacks.
    ''' </summary>
    Public Sub UpdateDB()
        UpdateLangSupport()
        UpdateDBStartingNumber()
        UpdateNamuna9KDate()
        UpdateAutoCalculateTotal()
        UpdateMalmattaVarnanTIPCplumn()
        UpdateMAgniNoticeDate()
        UpdateFormulaFields()
        UpdateDBFerkarAkarniYR()
        UpdateMalmattaVarnanTipToApplicationNew()
        UpdateDBDandNumber()
        UpdateDBMobileNumber()
        UpdateAdharnumberToTbl()
        UpdateMalakImageToTbl()
        UpdateMapImageToTbl()
        UpdateIsDiwakar()
        UpdateDBMalakID()
        UpdateDBOtherThanMalakID()
        UpdateDBApplicationNewKhaliJagaIndexField()
        UpdateDBApplicationNewSpecialWaterField()
        UpdateSafaiKar()
        UpdateLatrinKar()
        UpdateSafaiAndLatrinKarIsFiledKar()
        UpdateSafaiKarMaster()
        UpdateLatrinKarMaster()
        UpdateDBWaterTaxNew()
        CreateTBLNamuna9Yr()
        UpdateDBNamuna9YrwiseN9_PENDINGWaterVishesh()
        UpdateDBNamuna9YrwiseN9_CHALUWaterVishesh()
        UpdateDBNamuna9YrwiseN9_TOTALWaterVishesh()
        UpdateDBNamuna9YrwiseN9_WATERCON1()
        CreateTBLNamuna9Vasuli()
        UpdatePaniVisheshFiledsInVasuliTable()
        UpdatePavtiBookField()
        ChecktblSchemeMasterExists()
        CreateTBLImages()
        CreatetblN7Receipt()
        CheckMarjinTableAndAdd()
    End Sub

    Private Sub AddColumnIfMissing(ByVal tableName As String, ByVal columnName As String, ByVal columnType As String)
        If CheckColumnExist(columnName, tableName) = False Then
            ModifyData("ALTER TABLE " & tableName & " ADD COLUMN " & columnName & " " & columnType)
        End If
    End Sub

    Private Sub CreateTableIfMissing(ByVal tableName As String, ByVal createSql As String)
        If checkTBLExist(tableName) = False Then
            ModifyData(createSql)
        End If
    End Sub

    Private Function Namuna9AmountColumns() As String()
        Return New String() {"N9_PENDINGGHAR", "N9_DANDGHAR", "N9_CHALUGHAR", "N9_TOTALGHAR", "N9_PENDINGDIWA", "N9_CHALUDIWA", "N9_TOTALDIWA", "N9_PENDINGHELTH", "N9_CHALUHELTH", "N9_TOTALHELTH", "N9_PENDINGWater", "N9_CHALUWater", "N9_TOTALWater", "N9_PENDINGWaterVishesh", "N9_CHALUWaterVishesh", "N9_TOTALWaterVishesh", "N9_PENDINGSafai", "N9_CHALUSafail", "N9_TOTALSafai", "N9_PENDINGToilet", "N9_CHALUToilet", "N9_TOTALToilet", "N9_WarantFee", "N9_NoticeFee", "N9_AllTotal", "N9_Sut"}
    End Function
#End Region

#Region "Backup"
    ''' <summary>
    ''' A copy of the database file in the Backup folder beside it, named by date and time.
    ''' </summary>
    Public Sub BackupDB()
        CopyDatabaseFile("AppData_")
    End Sub

    ''' <summary>
    ''' A copy of the database file taken before a database update.
    ''' </summary>
    Public Sub BackupDBBeforeUpdate()
        CopyDatabaseFile("AppData_BeforeUpdate_")
    End Sub

    Private Sub CopyDatabaseFile(ByVal namePrefix As String)
        ' The file is copied closed, so the copy holds every write.
        DisconnectDatabase()
        Dim dataDir As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
        If dataDir = "" Then dataDir = AppDomain.CurrentDomain.BaseDirectory
        Dim backupDir As String = Path.Combine(dataDir, "Backup")
        Directory.CreateDirectory(backupDir)
        File.Copy(Path.Combine(dataDir, "AppData.accdb"), Path.Combine(backupDir, namePrefix & Date.Now.ToString("yyyyMMdd_HHmmss") & ".accdb"), True)
    End Sub
#End Region

#Region "SMS"
    ''' <summary>
    ''' The SMS gateway's address: the EGRAMSEVAK_SMS_URL environment variable, or the gateway on
    ''' this machine.
    ''' </summary>
    Private Function SMSGatewayUrl() As String
        Dim url As String = Environment.GetEnvironmentVariable("EGRAMSEVAK_SMS_URL")
        If url = "" Then url = "http://127.0.0.1:8765/sendsms"
        Return url
    End Function

    ''' <summary>
    ''' Sends message to mobile through the SMS gateway under the sender ID senderName, and returns
    ''' the gateway's answer, or the error text when it could not be sent (it does not throw).
    ''' </summary>
    Public Function SendSMS1(ByVal mobile As String, ByVal message As String, ByVal senderName As String) As String
        Try
            Dim url As String = SMSGatewayUrl() & "?mobiles=" & Uri.EscapeDataString(If(mobile, "")) &
                                "&message=" & Uri.EscapeDataString(If(message, "")) &
                                "&sender=" & Uri.EscapeDataString(If(senderName, ""))
            Dim request As HttpWebRequest = CType(WebRequest.Create(url), HttpWebRequest)
            request.Timeout = 15000
            Using response As WebResponse = request.GetResponse()
                Using reader As New StreamReader(response.GetResponseStream(), Encoding.UTF8)
                    Return reader.ReadToEnd()
                End Using
            End Using
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' True when the SMS gateway's host answers an HTTP request within a few seconds.
    ''' </summary>
    Public Function CheckForInternetConnection() As Boolean
        Try
            Dim gateway As New Uri(SMSGatewayUrl())
            Dim request As HttpWebRequest = CType(WebRequest.Create(gateway.GetLeftPart(UriPartial.Authority) & "/"), HttpWebRequest)
            request.Timeout = 3000
            Using response As WebResponse = request.GetResponse()
                Return True
            End Using
        Catch ex As WebException
            ' An HTTP error status is still an answer from the host.
            Return ex.Response IsNot Nothing
        Catch ex As Exception
            Return False
        End Try
    End Function
#End Region

End Module
