-- AppData.accdb: the program's local database (CnnConnectionString, FrmApplicationFormNew.UpdateAndReload.vb:93).
-- Run by the sqlite3 CLI at build time (EGramsevakPro.vbproj, target MakeDatabases) when the
-- file is missing; the OleDb stand-in opens it through Mono.Data.Sqlite.
-- Tables and columns are those the code reads and writes. Type names are picked so that
-- Mono.Data.Sqlite returns what Access returned: INTEGER -> Int64, DOUBLE -> Double,
-- CURRENCY -> Decimal, YESNO -> Boolean, DATETIME -> DateTime, TEXT -> String, BLOB -> Byte().
-- Access Memo is TEXT; Yes/No columns are NOT NULL DEFAULT 0 as in Access.
-- Left out because the program adds them itself: App_MalakImageCad, App_FixTax, App_FixTaxAmt
-- (MDI.StartupColumns.vb) and tblConfig.Setting_RoundNumber (MDI.SchemaUpdateMenus.vb) at start-up, and the table
-- tblN9ColumnSetting (frmNamuna9.SchemesAndColumns.vb EnsureColumnSettingTableExists).
-- "app-assigned": the program numbers these itself (count or count + 1); not unique.


-- "Select * from table1" (frmReport.CertificateFills.vb:275), copied BY POSITION into dsIndex.tblTest; columns unknown.
CREATE TABLE table1 (
    ID                          INTEGER PRIMARY KEY AUTOINCREMENT
);

-- Legacy Namuna-8 table. Only read (FrmApplicationForm.SearchAndDelete.vb, FrmApplicationFormNew.LocationsAndReset.vb:440,
-- CalcAmt in frmIndexchart1/frmRepGoshwara/frmRepIndex); soft-deleted via App_IsDeleted.
CREATE TABLE tblApplication (
    ID                          INTEGER PRIMARY KEY AUTOINCREMENT, -- "order by ID"
    App_SrNo                    INTEGER,   -- bound with Val(txtSrNo.Text)
    App_Name                    TEXT,
    App_PropertyNo              TEXT,
    App_WifeName                TEXT,
    App_Bhogwatdar              TEXT,
    App_PloatSide1              TEXT,
    App_PloatSide2              TEXT,
    App_PloatSide3              TEXT,
    App_PloatSide4              TEXT,
    App_PlotTotalCountSide1     TEXT,
    App_PlotTotalCountSide2     TEXT,
    App_PlotTotalCountSide3     TEXT,
    App_PlotTotalCountSide4     TEXT,
    App_Sun1                    TEXT,
    App_Sun2                    TEXT,
    App_ConstructionType1       TEXT,
    App_ConstructionType2       TEXT,
    App_ConstructionType3       TEXT,
    App_ConstructionTypeSide1_1 TEXT,
    App_ConstructionTypeSide1_2 TEXT,
    App_ConstructionTypeSide1_3 TEXT,
    App_ConstructionTypeSide2_1 TEXT,
    App_ConstructionTypeSide2_2 TEXT,
    App_ConstructionTypeSide2_3 TEXT,
    App_txtFirstFloorSide1      TEXT,
    App_txtFirstFloorSide2      TEXT,
    App_txtSecondFloorSide1     TEXT,
    App_txtSecondFloorSide2     TEXT,
    App_WaterConnection         TEXT,
    App_Latrin                  TEXT,
    App_Udyog                   YESNO NOT NULL DEFAULT 0,
    App_Vyavsay                 YESNO NOT NULL DEFAULT 0,
    App_NoTax                   YESNO NOT NULL DEFAULT 0,
    App_Gharkul                 YESNO NOT NULL DEFAULT 0,
    App_Gotha                   YESNO NOT NULL DEFAULT 0,
    App_District                TEXT,
    App_Taluka                  TEXT,
    App_Gram                    TEXT,
    App_Village                 TEXT,
    App_IsDeleted               YESNO NOT NULL DEFAULT 0   -- compared with Yes/No literals
);

-- Main Namuna-8 (property / assessment) table. Column order follows the typed DataSet
-- dsIndex.tblApplicationNew (dsIndex.tblApplicationNewInitClass.Designer.vb), which matches every column the code uses.
-- Amount/area columns are TEXT: the code writes them as quoted strings, compares them with
-- '0', and wraps them in Val() (frmModifyNamuna8.vb:480) - i.e. they were Text in Access.
CREATE TABLE tblApplicationNew (
    id                          INTEGER PRIMARY KEY AUTOINCREMENT, -- never inserted; read back after INSERT
    App_SRID                    TEXT,      -- quoted copy of App_SrNo
    App_ID                      TEXT,      -- quoted copy of App_SrNo
    App_Date                    DATETIME,  -- #date# literal / dt1 picker
    App_Sun1                    TEXT,      -- year range "from"
    App_Sun2                    TEXT,      -- year range "to"
    App_District                TEXT,
    App_Taluka                  TEXT,
    App_Gram                    TEXT,
    App_Village                 TEXT,      -- main filter (village name, plain text)
    App_SrNo                    INTEGER,   -- spliced unquoted, ORDER BY; some code binds CDbl()
    App_PropertyNo              TEXT,
    App_Name                    TEXT,
    App_RoadName                TEXT,
    App_BhogwatdarName          TEXT,
    App_CTSurveyNo              TEXT,
    App_ConstructionYear        TEXT,
    App_ConstructionTotalYear   TEXT,
    App_ConstructionArea1       TEXT,
    App_ConstructionArea2       TEXT,
    App_ConstructionType1       TEXT,
    App_ConstructionType1Side1  TEXT,
    App_ConstructionType1Side2  TEXT,
    App_ConstructionType1Type   TEXT,
    App_ConstructionType2       TEXT,
    App_ConstructionType2Side1  TEXT,
    App_ConstructionType2Side2  TEXT,
    App_ConstructionType2Type   TEXT,
    App_txtFirstFloorSide1      TEXT,
    App_txtFirstFloorSide2      TEXT,
    App_txtSecondFloorSide1     TEXT,
    App_txtSecondFloorSide2     TEXT,
    App_WaterConnection         TEXT,
    App_Latrin                  TEXT,
    App_Udyog                   YESNO NOT NULL DEFAULT 0,
    App_Vyavsay                 YESNO NOT NULL DEFAULT 0,
    App_NoTax                   YESNO NOT NULL DEFAULT 0,
    App_Gharkul                 YESNO NOT NULL DEFAULT 0,
    App_Gotha                   YESNO NOT NULL DEFAULT 0,
    App_LastUpdateDate          DATETIME,
    App_1                       TEXT,
    App_2                       TEXT,
    App_3                       TEXT,
    App_4                       TEXT,
    App_5                       TEXT,
    App_6                       TEXT,
    App_7                       TEXT,      -- property description (MEMO-sized)
    App_8                       TEXT,
    App_9                       TEXT,
    App_9_Total                 TEXT,
    App_10                      TEXT,
    App_10_total1               TEXT,
    App_10_total2               TEXT,
    App_11                      TEXT,
    App_11_total1               TEXT,
    App_11_total2               TEXT,
    App_12                      TEXT,
    App_12_total1               TEXT,
    App_12_total2               TEXT,
    App_13                      TEXT,
    App_14                      TEXT,
    App_15                      TEXT,
    App_15_Total1               TEXT,
    App_15_Total2               TEXT,
    App_16                      TEXT,
    App_16_total1               TEXT,      -- ComboBox1.SelectedIndex, quoted
    App_16_total2               TEXT,
    App_17                      TEXT,
    App_17_Total1               TEXT,      -- house tax (Val() in SQL)
    App_17_Total2               TEXT,
    App_18                      TEXT,
    App_18_Total1               TEXT,
    App_18_Total2               TEXT,
    App_19                      TEXT,
    App_19_total1               TEXT,
    App_19_total2               TEXT,
    App_20                      TEXT,
    App_20_total1               TEXT,      -- compared with '0'
    App_20_total2               TEXT,
    App_21                      TEXT,
    App_21_Total1               TEXT,
    App_21_Total2               TEXT,
    App_IsDeleted               YESNO NOT NULL DEFAULT 0,  -- "App_IsDeleted=No" (FrmApplicationFormNew.SaveAndSearch.vb:145)
    App_ConstructionYear1       TEXT,
    App_ConstructionTotalYear1  TEXT,
    App_WifeName                TEXT,
    App_PendingTax              TEXT,      -- typed DataSet only
    App_PendingGharpatti        TEXT,
    App_TotalGharpatti          TEXT,
    App_PendingDiwabatti        TEXT,
    App_TotalDiwabatti          TEXT,
    App_PendingHelthTax         TEXT,
    App_TotalHelthTax           TEXT,
    App_PendingPanipatti        TEXT,
    App_TotalPanipatti          TEXT,
    App_TotalGrossTax           TEXT,      -- quoted on INSERT; SET from IIf/Val expression
    App_Chatrusima1             TEXT,
    App_Chatrusima2             TEXT,
    App_Chatrusima3             TEXT,
    App_Chatrusima4             TEXT,
    App_shera                   TEXT,
    App_Nivasi                  YESNO NOT NULL DEFAULT 0,
    App_Vanijya                 YESNO NOT NULL DEFAULT 0,
    App_Audyogik                YESNO NOT NULL DEFAULT 0,
    App_WaterConnectionIndex    TEXT,      -- '<SelectedIndex>' quoted, compared as text
    App_NoticeFees              TEXT,
    App_WarrantFees             TEXT,
    App_TotalArea               TEXT,
    App_TaxTotalWoPani          TEXT,
    App_KhaliJagaRate           DOUBLE,    -- typed DataSet only
    App_Dand                    TEXT,
    App_MobileNumber            TEXT,
    App_MalakID                 INTEGER,   -- owner number, ORDER BY; -> tblMalakMaster.Malak_ID
    App_FerSR                   TEXT,
    App_FerBandhkamPrakar       TEXT,
    App_FerBandhkamLambiRundi   TEXT,
    App_FerBandhkamLambiRundiSqMtr TEXT,
    App_FerBandhkamKshetrafal   TEXT,
    App_BandhkamKshetrafalSqmtr TEXT,
    App_BandhkamYear            TEXT,
    AppFerfarID                 TEXT,      -- typed DataSet only
    AppFerName                  TEXT,      -- typed DataSet only
    AppFerWifeName              TEXT,      -- typed DataSet only
    App_SafaiKarPending         DOUBLE,    -- bound CDbl()
    App_SafaiKarChalu           DOUBLE,    -- SET =0 unquoted, IIF(.. IS NULL,0,..)
    App_SafaiKarEkun            DOUBLE,    -- used in "+" without Val()
    App_LatrinKarPending        DOUBLE,    -- typed DataSet only
    App_LatrinKarChalu          DOUBLE,
    App_LatrinKarEkun           DOUBLE,
    App_IsSafaiKar              YESNO NOT NULL DEFAULT 0,
    App_IsLatrinKar             YESNO NOT NULL DEFAULT 0,
    App_AdharNumber             TEXT,
    App_MalakImage              TEXT,      -- MEMO: image file name (ALTERed to Memo in MDI.SchemaUpdateMenus.vb:452)
    App_MapImage                BLOB,      -- OLE Object: QR-code PNG bytes (@ImgDataQR)
    App_KhaliJagaDarIndex       INTEGER,   -- SelectedIndex spliced unquoted
    App_WaterConnection1        TEXT,
    App_20_1                    TEXT,
    App_20_total1_1             TEXT,      -- Val() in SQL
    App_WaterConnectionIndex1   TEXT,      -- unquoted on INSERT, quoted on UPDATE
    App_UpdatedOnline           YESNO NOT NULL DEFAULT 0,  -- frmUpdateOnlineDB.PaymentDownload.vb adds both in one ALTER
    App_UpdatedOnlineDate       DATETIME,
    App_IsDiwakar               YESNO NOT NULL DEFAULT 0,
    idNew                       INTEGER    -- only MDI.SchemaUpdateMenus.vb:570 "Set ID" utility menu writes it
    -- App_MalakImageCad, App_FixTax, App_FixTaxAmt: added at start-up (MDI.StartupColumns.vb)
);

CREATE TABLE tblConfig (
    id                          INTEGER,   -- frmRateMaster.vb:120 uses "where id=1"
    Setting_ID                  INTEGER PRIMARY KEY, -- single row, Setting_ID = 1
    setting_Tip                 YESNO NOT NULL DEFAULT 0,
    setting_Date                YESNO NOT NULL DEFAULT 0,
    setting_GPStamp             YESNO NOT NULL DEFAULT 0,
    Setting_SachivSarpanch      YESNO NOT NULL DEFAULT 0,
    setting_GhardiwaIndex       TEXT,      -- '<SelectedIndex>'
    Setting_GharDiwaOnKhaliJagaIndex TEXT,
    Setting_GharDiwaOnManoraIndex    TEXT,
    Setting_Namuna8Tip          TEXT,
    Setting_ChatursimaShow      YESNO NOT NULL DEFAULT 0,  -- written as CheckState (0/1)
    Setting_LangSupport         TEXT,      -- '<SelectedIndex>'; upgrade path sets '1'
    Setting_StartingNumber      INTEGER,
    Setting_Namuna9kDate        YESNO NOT NULL DEFAULT 0,
    Setting_MagniNoticeDAte     YESNO NOT NULL DEFAULT 0,
    Setting_AutoCalcTotal       YESNO NOT NULL DEFAULT 0,
    Setting_MalmattaVarnanTIP   YESNO NOT NULL DEFAULT 0,
    Setting_FormulaNumber       INTEGER,
    Setting_LangSupportMalmattaVarnan TEXT
    -- Setting_RoundNumber: added at start-up (MDI.SchemaUpdateMenus.vb AddFieldAndSetting_RoundNumber)
);

-- Namuna-8 construction detail lines (one row per construction item of an application).
CREATE TABLE tblConstDetails (
    ID                          INTEGER PRIMARY KEY AUTOINCREMENT, -- "order by ID"
    Const_Type                  TEXT,
    Const_Side1                 TEXT,
    Const_Side2                 TEXT,
    Const_ConstYear             TEXT,
    Const_Majla                 TEXT,
    Const_Bharank               TEXT,
    Const_AppID                 TEXT,      -- App_SrNo as text; UPDATE sets it quoted
    Const_AppName               TEXT,
    Const_TempConstTotalYEar    TEXT,
    Const_KaracheDar            TEXT,
    Const_Rate                  TEXT,
    Const_GhasaraRate           TEXT,
    Const_MajlaType             TEXT,
    Const_ConstID               TEXT,      -- combo SelectedIndex
    Const_TmpConstType          TEXT,
    Const_MajlaIndex            TEXT,      -- combo SelectedIndex
    Const_BhMulya               TEXT,
    Const_BhMulyaAfterGhasara   TEXT,
    Const_ConstTypeCatagery     TEXT,      -- compared with "10" / "13"
    Const_BharankRate           TEXT,      -- "set Const_BharankRate='0'"
    C_ID                        DOUBLE,    -- = tblApplicationNew.id; "ADD COLUMN C_ID Number" (MDI.vb:383)
    Const_MalmattaVarnanTIP     TEXT       -- tip text
);

CREATE TABLE tblConstructionRate (
    id                          INTEGER PRIMARY KEY AUTOINCREMENT, -- "order by id"
    Rate_ID                     INTEGER,   -- app-assigned row number (1..n); looked up by value
    Rate_PropertyDescription    TEXT,      -- legacy-font Marathi text, used as lookup key
    Rate_ConstructionRate       DOUBLE,    -- written quoted
    Rate_ExtraSpaceRate         DOUBLE,
    Rate_Kimat                  DOUBLE,    -- written quoted
    Rate_Type                   INTEGER,   -- category; 10 = open land ("Rate_Type=10")
    Rate_GhasaraRateCol         INTEGER
);

-- One-row GP identity for birth/death certificates.
CREATE TABLE tblDakhlaGP (
    DakhlaGP                    TEXT,
    DakhlaTaluka                TEXT,
    DakhlaDistrict              TEXT
);

-- Certificate register: one row per AddDakhlaRegister(kind, name, date, number, fee,
-- village, English village) call (frmJanmachaDakhla.vb:42, frmMrutyuchaDakhla.vb:35);
-- read with "Select * ... where RegDate between" and copied BY POSITION into
-- dsIndex.tblDakhlaRegistar (frmReport.CertificateFills.vb FillDakhlaRegistar), so the order counts.
CREATE TABLE tblDakhlaRegister (
    ID                          INTEGER PRIMARY KEY AUTOINCREMENT,
    RegDakhla                   TEXT,      -- certificate kind, e.g. "जन्माचा दाखला"
    RegName                     TEXT,
    RegDate                     DATETIME,
    RegDakhlaNo                 TEXT,      -- txtID.Text
    RegFee                      DOUBLE,
    RegVillage1                 TEXT,
    RegVillage2                 TEXT
);

CREATE TABLE tblDistrictMaster (
    District_ID                 INTEGER,   -- app-assigned
    District_Name               TEXT
);

CREATE TABLE tblElectricityAndHealthTax (
    id                          INTEGER,   -- "where id=1" (FrmApplicationFormNew.13/14/16)
    EH_ID                       INTEGER PRIMARY KEY, -- "where EH_ID=1"
    EH_1TO300_Elect             DOUBLE,
    EH_1TO300_Health            DOUBLE,
    EH_301TO700_Elect           DOUBLE,
    EH_301TO700_Health          DOUBLE,
    EH_ABOVE700_Elect           DOUBLE,
    EH_ABOVE700_Health          DOUBLE,
    EH_1TO300_Safai             DOUBLE,
    EH_301TO700_Safai           DOUBLE,
    EH_ABOVE700_Safai           DOUBLE,
    EH_1TO300_Latrin            DOUBLE,
    EH_301TO700_Latrin          DOUBLE,
    EH_ABOVE700_Latrin          DOUBLE
);

-- Depreciation table, only displayed (frmRateMaster.vb:109).
CREATE TABLE tblGhasaraMaster (
    Ghasara_DurationID          INTEGER,
    Ghasara_Duration            TEXT,
    Ghasara_Value1              DOUBLE,
    Ghasara_Value2              DOUBLE
);

-- The certificate forms' tables (frmWidow, frmVivah, FrmLatrinDakhla, ... frmJanmAnu).
-- frmWidow (विधवा असल्याचा दाखला)
CREATE TABLE tblWidow (
    ID                          INTEGER PRIMARY KEY AUTOINCREMENT,
    WidID                       INTEGER,  -- app-assigned certificate number
    WidRegDAte                  DATETIME,
    WidAppName1                 TEXT,
    WidAppName2                 TEXT,
    WidPatiName1                TEXT,
    WidPatiName2                TEXT,
    WidAppAdhar1                TEXT,
    WidAppAdhar2                TEXT,
    WidVillage1                 TEXT,
    WidVillage2                 TEXT,
    WidGram1                    TEXT,
    WidGram2                    TEXT,
    WidTaluka1                  TEXT,
    WidTaluka2                  TEXT,
    WidDist1                    TEXT,
    WidDist2                    TEXT,
    WidIsDeleted                YESNO NOT NULL DEFAULT 0  -- typed DataSet only
);

-- FrmLatrinDakhla (शौचालय दाखला)
CREATE TABLE tblToilet (
    ID                          INTEGER PRIMARY KEY AUTOINCREMENT,
    ToiletID                    INTEGER,  -- app-assigned certificate number
    ToiletRegDAte               DATETIME,
    ToiletAppName1              TEXT,
    ToiletAppName2              TEXT,
    ToiletAppAdhar1             TEXT,
    ToiletAppAdhar2             TEXT,
    ToiletVillage1              TEXT,
    ToiletVillage2              TEXT
);

-- frmNoDues (थकबाकी नसल्याचा दाखला)
CREATE TABLE tblNoDues (
    ID                          INTEGER PRIMARY KEY AUTOINCREMENT,
    NoDuesID                    INTEGER,  -- app-assigned certificate number
    NoDuesRegDAte               DATETIME,
    NoDuesAppName1              TEXT,
    NoDuesAppName2              TEXT,
    NoDuesAppAdhar1             TEXT,
    NoDuesAppAdhar2             TEXT,
    NoDuesVillage1              TEXT,
    NoDuesVillage2              TEXT
);

-- frmNiradhar (निराधार दाखला)
CREATE TABLE tblNiradhar (
    ID                          INTEGER PRIMARY KEY AUTOINCREMENT,
    NiradharID                  INTEGER,  -- app-assigned certificate number
    NiradharRegDAte             DATETIME,
    NiradharAppName1            TEXT,
    NiradharAppName2            TEXT,
    NiradharAppAdhar1           TEXT,
    NiradharAppAdhar2           TEXT,
    NiradharVillage1            TEXT,
    NiradharVillage2            TEXT
);

-- frmVartnuk (चांगल्या वर्तणुकीचा दाखला)
CREATE TABLE tblVartnuk (
    ID                          INTEGER PRIMARY KEY AUTOINCREMENT,
    VartnukID                   INTEGER,  -- app-assigned certificate number
    VartnukRegDAte              DATETIME,
    VartnukAppName1             TEXT,
    VartnukAppName2             TEXT,
    VartnukAppAdhar1            TEXT,
    VartnukAppAdhar2            TEXT,
    VartnukVillage1             TEXT,
    VartnukVillage2             TEXT
);

-- frmLivingCert (हयातीचा दाखला)
CREATE TABLE tblLivingCert (
    ID                          INTEGER PRIMARY KEY AUTOINCREMENT,
    LivingID                    INTEGER,  -- app-assigned certificate number
    LivingRegDAte               DATETIME,
    LivingAppName1              TEXT,
    LivingAppName2              TEXT,
    LivingAppAdhar1             TEXT,
    LivingAppAdhar2             TEXT,
    LivingVillage1              TEXT,
    LivingVillage2              TEXT
);

-- frmBerojgar (बेरोजगाराचा दाखला)
CREATE TABLE tblBerojgar (
    ID                          INTEGER PRIMARY KEY AUTOINCREMENT,
    BerojgarID                  INTEGER,  -- app-assigned certificate number
    BerojgarRegDAte             DATETIME,
    BerojgarAppName1            TEXT,
    BerojgarAppName2            TEXT,
    BerojgarAppAdhar1           TEXT,
    BerojgarAppAdhar2           TEXT,
    BerojgarVillage1            TEXT,
    BerojgarVillage2            TEXT
);

-- frmDaridryaDakhla (दारिद्र्य रेषेखालील दाखला)
CREATE TABLE tblDaridrya (
    ID                          INTEGER PRIMARY KEY AUTOINCREMENT,
    DaridryaID                  INTEGER,  -- app-assigned certificate number
    DaridryaRegDAte             DATETIME,
    DaridryaAppName1            TEXT,
    DaridryaAppName2            TEXT,
    DaridryaAppAdhar1           TEXT,
    DaridryaAppAdhar2           TEXT,
    DaridryaVillage1            TEXT,
    DaridryaVillage2            TEXT
);

-- frmRahiwashiDakhala (रहिवासी दाखला)
CREATE TABLE tblRahiwashi (
    ID                          INTEGER PRIMARY KEY AUTOINCREMENT,
    RahiwashiID                 INTEGER,  -- app-assigned certificate number
    RahiwashiRegDAte            DATETIME,
    RahiwashiAppName1           TEXT,
    RahiwashiAppName2           TEXT,
    RahiwashiAddress1           TEXT,
    RahiwashiAddress2           TEXT,
    RahiwashiAppAdhar1          TEXT,
    RahiwashiAppAdhar2          TEXT,
    RahiwashiVillage1           TEXT,
    RahiwashiVillage2           TEXT
);

-- frmElectrictMeter (ना हरकत प्रमाणपत्र)
CREATE TABLE tblElectrict (
    ID                          INTEGER PRIMARY KEY AUTOINCREMENT,
    ElectrictID                 INTEGER,  -- app-assigned certificate number
    ElectrictRegDAte            DATETIME,
    ElectrictAppName1           TEXT,
    ElectrictAppName2           TEXT,
    ElectrictPropertyNo         TEXT,
    ElectrictAppAdhar1          TEXT,
    ElectrictAppAdhar2          TEXT,
    ElectrictVillage1           TEXT,
    ElectrictVillage2           TEXT
);

-- frmNoLabh (लाभ न घेतल्याचे प्रमाणपत्र)
CREATE TABLE tblLabh (
    ID                          INTEGER PRIMARY KEY AUTOINCREMENT,
    LabhID                      INTEGER,  -- app-assigned certificate number
    LabhRegDAte                 DATETIME,
    LabhAppName1                TEXT,
    LabhAppName2                TEXT,
    LabhYojana1                 TEXT,
    LabhYojana2                 TEXT,
    LabhAppAdhar1               TEXT,
    LabhAppAdhar2               TEXT,
    LabhVillage1                TEXT,
    LabhVillage2                TEXT
);

-- frmJanmAnu (जन्म/मृत्यू अनुपलब्धता)
CREATE TABLE tblJanmAnu (
    ID                          INTEGER PRIMARY KEY AUTOINCREMENT,
    JanmAnuID                   INTEGER,  -- app-assigned certificate number
    JanmAnuRegDAte              DATETIME,
    JanmAnuAppName1             TEXT,
    JanmAnuAppName2             TEXT,
    JanmAnuGhatana1             TEXT,
    JanmAnuGhatana2             TEXT,
    JanmAnuGhatanaDate          DATETIME,
    JanmAnuAppAdhar1            TEXT,
    JanmAnuAppAdhar2            TEXT,
    JanmAnuVillage1             TEXT,
    JanmAnuVillage2             TEXT
);

-- frmVivah (विवाहाचा दाखला)
CREATE TABLE tblVivahNondani (
    ID                          INTEGER PRIMARY KEY AUTOINCREMENT,
    VivahID                     INTEGER,  -- app-assigned certificate number
    VivahRegDate                DATETIME,
    VivahGao1                   TEXT,
    VivahGao2                   TEXT,
    VivahPatiName1              TEXT,
    VivahPatiName2              TEXT,
    VivahPatiAdhar1             TEXT,
    VivahPatiAdhar2             TEXT,
    VivahPatiAddress1           TEXT,
    VivahPatiAddress2           TEXT,
    VivahPAtniName1             TEXT,
    VivahPAtniName2             TEXT,
    VivahPatniAdhar1            TEXT,
    VivahPatniAdhar2            TEXT,
    VivahPatniAddress1          TEXT,
    VivahPatniAddress2          TEXT,
    VivahDate                   DATETIME,
    VivahKhandNo                TEXT,
    VivahSrNo                   TEXT,
    VivahPlace1                 TEXT,
    VivahPlace2                 TEXT,
    VivahShera1                 TEXT,
    VivahShera2                 TEXT,
    VivahGram                   TEXT,
    VivahGramEng                TEXT,
    VivahTaluka                 TEXT,
    VivahTalukaEng              TEXT,
    VivahDistrict               TEXT,
    VivahDistrictEng            TEXT,
    VivahIsDeleted              YESNO NOT NULL DEFAULT 0  -- typed DataSet only
);

-- Ownership transfers (frmFerfar), listed by frmFerfarRegister.
CREATE TABLE tblFerfar (
    Ferfar_ID                   INTEGER,   -- app-assigned: row count + 1
    Ferfar_Date                 DATETIME,
    Ferfar_AppID                INTEGER,   -- tblApplicationNew.id
    Ferfar_Village              TEXT,
    Ferfar_SrNo                 TEXT,
    Ferfar_PropertyNo           TEXT,
    Ferfar_OldName              TEXT,
    Ferfar_OldWifeName          TEXT,
    Ferfar_NewName              TEXT,
    Ferfar_NewWifeName          TEXT,
    Ferfar_Reason               TEXT
);

-- The panchayat's identity that frmSplash shows and frmUpdateGPSetting edits (single row, ID = 1).
CREATE TABLE tblGPSetting (
    ID                          INTEGER PRIMARY KEY,
    GP_ID                       TEXT,      -- GP registration id (online tblGPMaster)
    GP_Gram                     TEXT,
    GP_Taluka                   TEXT,
    GP_District                 TEXT,
    GP_Sun1                     TEXT,      -- assessment period "yyyy-yyyy"
    GP_Sun2                     TEXT,
    GP_Mobile                   TEXT,      -- GPMobile: SMS and OTP target
    GP_OTPLogin                 YESNO NOT NULL DEFAULT 0,
    GP_Password                 TEXT DEFAULT ''  -- asked at the start (frmResetPWD sets it); '' = none
);

CREATE TABLE tblGram (
    Gram_ID                     INTEGER,   -- app-assigned
    Gram_Name                   TEXT,
    Gram_Taluka                 TEXT,
    Gram_District               TEXT
);

-- Scanned documents per application (created by CreateTBLImages, missing module, menu only).
CREATE TABLE tblImages (
    Img_ID                      INTEGER,   -- app-assigned
    Img_VillageName             TEXT,
    Img_SrNo                    TEXT,      -- txtSrNo.Text
    img_TblSrID                 INTEGER,   -- grid row index
    Img_OwnerName               TEXT,
    IMG_Name                    TEXT,
    Img_Path                    TEXT
);

-- Birth register. Column order follows dsIndex.tblJanmDakhla.
CREATE TABLE tblJanmDakhla (
    ID                          INTEGER PRIMARY KEY AUTOINCREMENT,
    JanmID                      INTEGER,   -- app-assigned certificate number
    JanmDate                    DATETIME,
    JanmChildNAme1              TEXT,
    JanmChildNAme2              TEXT,
    JanmSex1                    TEXT,
    JanmSex2                    TEXT,
    JanmDOB1                    DATETIME,
    JanmDOB2                    DATETIME,
    JanmPlace1                  TEXT,
    JanmPlace2                  TEXT,
    JanmMotherName1             TEXT,
    JanmMotherName2             TEXT,
    JanmFatherName1             TEXT,
    JanmFatherName2             TEXT,
    JanmBirthParentAddress1     TEXT,
    JanmBirthParentAddress2     TEXT,
    JanmPerAddress1             TEXT,
    JanmPerAddress2             TEXT,
    JanmRegDate                 DATETIME,
    JanmShera1                  TEXT,
    JanmShera2                  TEXT,
    JanmISDeleted               YESNO NOT NULL DEFAULT 0,  -- typed DataSet only
    JanmGP                      TEXT,
    JanmTaluka                  TEXT,
    JanmDistrict                TEXT,
    JanmVillage                 TEXT,
    JanmVillage1                TEXT
);

-- Owner master. FrmMalakMaster.vb:139 creates it itself, but its CREATE lacks
-- Malak_VillageName which both INSERTs use, and FrmApplicationFormNew.17 uses the table
-- without creating it -> keep it in the base schema.
CREATE TABLE tblMalakMaster (
    id                          INTEGER PRIMARY KEY AUTOINCREMENT, -- Access "id counter"
    Malak_ID                    DOUBLE,    -- Access "Number"; owner number
    Malak_Name                  TEXT,      -- varchar(250)
    Malak_WifeName              TEXT,      -- varchar(250)
    Malak_MobileNumber          TEXT,      -- varchar(250)
    Malak_UpdateDate            DATETIME,
    Malak_VillageName           TEXT       -- not in the code's CREATE TABLE
);

-- Death register.
CREATE TABLE tblMrutyuDakhla (
    ID                          INTEGER PRIMARY KEY AUTOINCREMENT,
    MrutyuID                    INTEGER,   -- app-assigned certificate number
    MrutyuDate                  DATETIME,
    MrutyuNAme1                 TEXT,
    MrutyuNAme2                 TEXT,
    MrutyuSex1                  TEXT,
    MrutyuSex2                  TEXT,
    MrutyuDOd1                  DATETIME,
    MrutyuDOd2                  DATETIME,
    MrutyuPlace1                TEXT,
    MrutyuPlace2                TEXT,
    MrutyuMotherName1           TEXT,
    MrutyuMotherName2           TEXT,
    MrutyuFatherName1           TEXT,
    MrutyuFatherName2           TEXT,
    MrutyuDeathAddress1         TEXT,
    MrutyuDeathAddress2         TEXT,
    MrutyuPerAddress1           TEXT,
    MrutyuPerAddress2           TEXT,
    MrutyuRegDate               DATETIME,
    MrutyuShera1                TEXT,
    MrutyuShera2                TEXT,
    MrutyuISDeleted             YESNO NOT NULL DEFAULT 0,  -- typed DataSet only
    MrutyuGP                    TEXT,
    MrutyuTaluka                TEXT,
    MrutyuDistrict              TEXT,
    MrutyuVillage1              TEXT,
    MrutyuVillage2              TEXT
);

-- Namuna-7 receipts (created by CreatetblN7Receipt, missing module, menu only).
CREATE TABLE tblN7Receipt (
    N7_ID                       INTEGER PRIMARY KEY AUTOINCREMENT, -- not inserted
    N7_DATE                     DATETIME,
    N7_NO                       INTEGER,   -- receipt no = COUNT(*)+1
    N7_BOOKNO                   TEXT,
    N7_VILLAGE                  TEXT,
    N7_N8DBID                   INTEGER,   -- -> tblApplicationNew.id
    N7_SRNO                     INTEGER,
    N7_PROPNO                   TEXT,
    N7_NAME                     TEXT,
    N7_BHOGVATDAR               TEXT,
    N7_REASON                   TEXT,
    N7_AMT                      DOUBLE,
    N7_ISDELETED                YESNO NOT NULL DEFAULT 0,
    N7_LASTUPDATED              DATETIME
);

-- Namuna-10 receipts (house/light/health) and water receipts.
CREATE TABLE tblNamuna10Receipt (
    Receipt_ID                  INTEGER,   -- app-assigned
    Receipt_Date                DATETIME,
    Receipt_VillageName         TEXT,
    Receipt_FinYear             TEXT,
    Receipt_Name                TEXT,
    Receipt_SrNo                TEXT,
    Receipt_PropNo              TEXT,
    Receipt_PendingGhar         DOUBLE,
    Receipt_ChaluGhar           DOUBLE,
    Receipt_TotalGhar           DOUBLE,
    Receipt_PendingDiwa         DOUBLE,
    Receipt_ChaluDiwa           DOUBLE,
    Receipt_TotalDiwa           DOUBLE,
    Receipt_PendingArogya       DOUBLE,
    Receipt_ChaluArogya         DOUBLE,
    Receipt_TotalArogya         DOUBLE
);

CREATE TABLE tblNamuna10WaterReceipt (
    Receipt_ID                  INTEGER,   -- app-assigned
    Receipt_Date                DATETIME,
    Receipt_VillageName         TEXT,
    Receipt_FinYear             TEXT,
    Receipt_Name                TEXT,
    Receipt_SrNo                TEXT,
    Receipt_PropNo              TEXT,
    Receipt_PendingPani         DOUBLE,    -- bound as text, SUM()ed
    Receipt_ChaluPani           DOUBLE,
    Receipt_TotalPani           DOUBLE,
    Receipt_PaniType            TEXT
);

-- Namuna-9 demand register, one row per property per financial year
-- (created by CreateTBLNamuna9Yr, missing module, menu only).
-- DEFAULT 0 on the amounts is what frmNamuna9.RefreshDeleteDefaults.vb SetDefaultValueZero sets.
CREATE TABLE tblNamuna9YrWise (
    id                          INTEGER PRIMARY KEY AUTOINCREMENT, -- "order by id", -> Vasuli_N9DBID
    N9_ID                       INTEGER,   -- app-assigned (count / row-number subquery), NOT unique across years
    N9_VILLAGEID                INTEGER,   -- tblVillageMaster.Village_ID
    N9_VILLAGENAME              TEXT,
    N9_FYR                      TEXT,      -- financial year text, e.g. '2023-24'
    N9_N8ID                     INTEGER,   -- -> tblApplicationNew.id
    N9_WATERCON                 TEXT,      -- copy of App_WaterConnection
    N9_WATERCON1                TEXT,      -- copy of App_WaterConnection1
    N9_PENDINGGHAR              DOUBLE DEFAULT 0,
    N9_DANDGHAR                 DOUBLE DEFAULT 0,
    N9_CHALUGHAR                DOUBLE DEFAULT 0,
    N9_TOTALGHAR                DOUBLE DEFAULT 0,
    N9_PENDINGDIWA              DOUBLE DEFAULT 0,
    N9_CHALUDIWA                DOUBLE DEFAULT 0,
    N9_TOTALDIWA                DOUBLE DEFAULT 0,
    N9_PENDINGHELTH             DOUBLE DEFAULT 0,
    N9_CHALUHELTH               DOUBLE DEFAULT 0,
    N9_TOTALHELTH               DOUBLE DEFAULT 0,
    N9_PENDINGWater             DOUBLE DEFAULT 0,
    N9_CHALUWater               DOUBLE DEFAULT 0,
    N9_TOTALWater               DOUBLE DEFAULT 0,
    N9_PENDINGWaterVishesh      DOUBLE DEFAULT 0,
    N9_CHALUWaterVishesh        DOUBLE DEFAULT 0,
    N9_TOTALWaterVishesh        DOUBLE DEFAULT 0,
    N9_PENDINGSafai             DOUBLE DEFAULT 0,
    N9_CHALUSafail              DOUBLE DEFAULT 0,  -- sic: "Safail"
    N9_TOTALSafai               DOUBLE DEFAULT 0,
    N9_PENDINGToilet            DOUBLE DEFAULT 0,
    N9_CHALUToilet              DOUBLE DEFAULT 0,
    N9_TOTALToilet              DOUBLE DEFAULT 0,
    N9_WarantFee                DOUBLE DEFAULT 0,
    N9_NoticeFee                DOUBLE DEFAULT 0,
    N9_AllTotal                 DOUBLE DEFAULT 0,
    N9_Sut                      DOUBLE DEFAULT 0,  -- discount; "N9_Sut=N9_Sut+@x" needs non-NULL
    N9_SchemeID                 INTEGER DEFAULT 0, -- -> tblSchemeMaster.SCHEME_ID
    N9_ISLastUpdated            DATETIME,
    N9_UpdatedOnline            YESNO NOT NULL DEFAULT 0,  -- read without DBNull guard
    N9_UpdatedOnlineDate        DATETIME
);

CREATE TABLE tblOpenPlotRate (
    OpenPlot_ID                 INTEGER PRIMARY KEY, -- single row, = 1
    OpenPlot_1To500SqftRate     DOUBLE,    -- written quoted
    OpenPlot_501To1000SqftRate  DOUBLE,
    OpenPlot_1001To1500SqftRate DOUBLE,
    OpenPlot_Above1500Rate      DOUBLE
);

-- Only "Select * from tblPrintLog" (frmoutwordRegister.vb:12); columns unknown.
CREATE TABLE tblPrintLog (
    ID                          INTEGER PRIMARY KEY AUTOINCREMENT
);

-- Report margins (created by CheckMarjinTableAndAdd, missing module; menu or on read error).
CREATE TABLE tblPrintMarjinSetting (
    ID                          INTEGER PRIMARY KEY AUTOINCREMENT, -- not referenced; assumed
    PRINT_PAGENAME              TEXT,
    PRINT_LEFT                  DOUBLE,
    PRINT_RIGHT                 DOUBLE,
    PRINT_TOP                   DOUBLE,
    PRINT_BOTTOM                DOUBLE,
    PRINT_LASTUPDATED           DATETIME
);

CREATE TABLE tblRate (
    id                          INTEGER PRIMARY KEY, -- single row, id = 1
    Rate_Jamin                  DOUBLE,    -- SET unquoted
    Rate_JaminKaracheDar        DOUBLE,
    Rate_Penalty                DOUBLE,
    Rate_NoticeFees             DOUBLE,
    Rate_WarrantFees            DOUBLE
);

-- Discount schemes (ChecktblSchemeMasterExists, missing module, runs at start-up).
CREATE TABLE tblSchemeMaster (
    SCHEME_ID                   INTEGER,   -- app-assigned COUNT(*)+1
    SCHEME_NAME                 TEXT,
    SCHEME_DESCRIPTION          TEXT,
    SCHEME_DISCOUNT             DOUBLE,    -- percent
    SCHEME_ISDELETED            YESNO NOT NULL DEFAULT 0,
    SCHEME_LASTUPDATED          DATETIME
);

CREATE TABLE tblSetting (
    ID                          INTEGER PRIMARY KEY, -- single row, ID = 1
    Setting_FerkarAkarniYR      TEXT
);

CREATE TABLE tblTalukaMaster (
    Taluka_ID                   INTEGER,   -- app-assigned
    Taluka_Name                 TEXT,
    Taluka_District             TEXT
);

-- Namuna-10 collection receipts (Vasuli). Amounts are CURRENCY (DataTransfer binds OleDbType.Currency).
CREATE TABLE tblVasuliReceipt (
    Id                          INTEGER PRIMARY KEY AUTOINCREMENT,
    Vasuli_ID                   INTEGER,   -- receipt number, app-assigned (COUNT(*)+1)
    Vasuli_Date                 DATETIME,
    Vasuli_FYR                  TEXT,
    Vasuli_N8DBID               INTEGER,   -- -> tblApplicationNew.id
    Vasuli_N9DBID               INTEGER,   -- -> tblNamuna9YrWise.id
    Vasuli_AppSRNo              TEXT,
    Vasuli_ThakitGhar           CURRENCY,
    Vasuli_DandGhar             CURRENCY,
    Vasuli_ChaluGhar            CURRENCY,
    Vasuli_EkunGhar             CURRENCY,
    Vasuli_ThakitDiwa           CURRENCY,
    Vasuli_ChaluDiwa            CURRENCY,
    Vasuli_EkunDiwa             CURRENCY,
    Vasuli_ThakitArogy          CURRENCY,
    Vasuli_ChaluArogy           CURRENCY,
    Vasuli_EkunArogy            CURRENCY,
    Vasuli_ThakitPani           CURRENCY,
    Vasuli_ChaluPani            CURRENCY,
    Vasuli_EkunPani             CURRENCY,
    Vasuli_ThakitSafai          CURRENCY,
    Vasuli_ChaluSafai           CURRENCY,
    Vasuli_EkunSafai            CURRENCY,
    Vasuli_ThakitToilet         CURRENCY,
    Vasuli_ChaluToilet          CURRENCY,
    Vasuli_EkunToilet           CURRENCY,
    Vasuli_AllTotal             CURRENCY,
    Vasuli_IsDeleted            YESNO NOT NULL DEFAULT 0,
    Vasuli_ThakitPaniVishesh    CURRENCY,
    Vasuli_ChaluPaniVishesh     CURRENCY,
    Vasuli_EkunPaniVishesh      CURRENCY,
    Vasuli_PavtiBookNumber      TEXT,
    Vasuli_Discount             CURRENCY,  -- bound Double (frmNamuna9.20) and VarChar(50) (DataTransfer)
    Vasuli_PaymentMode          TEXT,
    Vasuli_PavtiTRID            TEXT,
    Vasuli_PAYMENTDETAILSID     TEXT,      -- VarChar(250)
    Vasuli_ISONLINE             YESNO NOT NULL DEFAULT 0,
    Vasuli_OnlineTblID          INTEGER,   -- online PAYMENT_ID
    Vasuli_IS_SHRINKED          YESNO NOT NULL DEFAULT 0
);

-- English village names for certificates; looked up by combo index (VillageNo = SelectedIndex).
CREATE TABLE tblVillageEnglish (
    VillageNo                   INTEGER,
    VillageName                 TEXT
);

CREATE TABLE tblVillageMaster (
    Village_ID                  INTEGER,   -- app-assigned; frmAddVillages always inserts 1
    Village_Name                TEXT,      -- stored through EncodeString()
    Village_Gram                TEXT,
    Village_Taluka              TEXT,
    Village_District            TEXT
);

CREATE TABLE tblWaterTax (
    Water_ID                    INTEGER PRIMARY KEY, -- single row, = 1
    Water_NormalTax             DOUBLE,    -- written quoted
    Water_SpecialTax            DOUBLE,
    Water_VyavsayikTax          DOUBLE,
    Water_KarasPatrNasleliImaratTax DOUBLE,
    Water_NormalTax1            DOUBLE,
    Water_NormalTax2            DOUBLE,
    Water_NormalTax3            DOUBLE
);

-- Rows the program expects to find. Neutral values: rates 0, depreciation 100 (the value
-- kept, so none is taken off), flags off, names empty. No GP identity is stored here.

-- Single settings rows (read and updated with WHERE id=1 / Setting_ID=1 / EH_ID=1 ...).
INSERT INTO tblConfig (id, Setting_ID, setting_Tip, setting_Date, setting_GPStamp,
    Setting_SachivSarpanch, setting_GhardiwaIndex, Setting_GharDiwaOnKhaliJagaIndex,
    Setting_GharDiwaOnManoraIndex, Setting_Namuna8Tip, Setting_ChatursimaShow,
    Setting_LangSupport, Setting_StartingNumber, Setting_Namuna9kDate, Setting_MagniNoticeDAte,
    Setting_AutoCalcTotal, Setting_MalmattaVarnanTIP, Setting_FormulaNumber,
    Setting_LangSupportMalmattaVarnan)
VALUES (1, 1, 0, 0, 0, 0, '0', '0', '0', '', 0, '1', 0, 0, 0, 0, 0, 0, '0');

INSERT INTO tblRate (id, Rate_Jamin, Rate_JaminKaracheDar, Rate_Penalty, Rate_NoticeFees, Rate_WarrantFees)
VALUES (1, 0, 0, 0, 0, 0);

INSERT INTO tblSetting (ID, Setting_FerkarAkarniYR) VALUES (1, '');

INSERT INTO tblWaterTax (Water_ID, Water_NormalTax, Water_SpecialTax, Water_VyavsayikTax,
    Water_KarasPatrNasleliImaratTax, Water_NormalTax1, Water_NormalTax2, Water_NormalTax3)
VALUES (1, 0, 0, 0, 0, 0, 0, 0);

INSERT INTO tblElectricityAndHealthTax (id, EH_ID, EH_1TO300_Elect, EH_1TO300_Health,
    EH_301TO700_Elect, EH_301TO700_Health, EH_ABOVE700_Elect, EH_ABOVE700_Health,
    EH_1TO300_Safai, EH_301TO700_Safai, EH_ABOVE700_Safai,
    EH_1TO300_Latrin, EH_301TO700_Latrin, EH_ABOVE700_Latrin)
VALUES (1, 1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0);

INSERT INTO tblOpenPlotRate (OpenPlot_ID, OpenPlot_1To500SqftRate, OpenPlot_501To1000SqftRate,
    OpenPlot_1001To1500SqftRate, OpenPlot_Above1500Rate)
VALUES (1, 0, 0, 0, 0);

-- English GP, taluka and district for certificates (one row, set from the menu).
INSERT INTO tblDakhlaGP (DakhlaGP, DakhlaTaluka, DakhlaDistrict) VALUES ('', '', '');
INSERT INTO tblGPSetting (ID, GP_ID, GP_Gram, GP_Taluka, GP_District, GP_Sun1, GP_Sun2, GP_Mobile, GP_OTPLogin)
VALUES (1, '101145', '', '', '', '', '', '', 0);

-- Construction kinds, Rate_ID 1..9 in list order (Rate_ID = combo index + 1). Descriptions are
-- Kruti Dev text like the two the code looks up by name: '[kkyh tkxk' (open land, Rate_ID 5,
-- "Rate_id=5") and 'euksjsph [kqyh tkxk' (tower's open land). Rate_Type: 10 open land,
-- 11 building, 12 house, 13 tower. Rate_GhasaraRateCol picks Ghasara_Value1 (1) or _Value2 (2).
INSERT INTO tblConstructionRate (Rate_ID, Rate_PropertyDescription, Rate_ConstructionRate,
    Rate_ExtraSpaceRate, Rate_Kimat, Rate_Type, Rate_GhasaraRateCol) VALUES
    (1, 'dPps ?kj', 0, 0, 0, 12, 1),
    (2, 'nxM ekrh cka/kdke', 0, 0, 0, 12, 1),
    (3, 'nxM flesaV cka/kdke', 0, 0, 0, 12, 1),
    (4, 'vkjlhlh cka/kdke', 0, 0, 0, 12, 1),
    (5, '[kkyh tkxk', 0, 0, 0, 10, 1),
    (6, 'bekjr', 0, 0, 0, 11, 1),
    (7, 'euksjk', 0, 0, 0, 13, 1),
    (8, 'euksjsph [kqyh tkxk', 0, 0, 0, 10, 1),
    (9, 'O;kolkf;d bekjr', 0, 0, 0, 11, 1);

-- Depreciation by building age: Ghasara_Duration is the age band in years, "from-to";
-- the values are the percentage of value kept.
INSERT INTO tblGhasaraMaster (Ghasara_DurationID, Ghasara_Duration, Ghasara_Value1, Ghasara_Value2) VALUES
    (1, '0-2', 100, 100),
    (2, '2-5', 100, 100),
    (3, '5-10', 100, 100),
    (4, '10-20', 100, 100),
    (5, '20-30', 100, 100),
    (6, '30-40', 100, 100),
    (7, '40-50', 100, 100),
    (8, '50-60', 100, 100),
    (9, '60-100', 100, 100);

-- tblVillageEnglish has one row per village (VillageNo = place in the village list); a new
-- install has no villages, so it starts empty, as do tblVillageMaster, tblGram,
-- tblTalukaMaster and tblDistrictMaster.
