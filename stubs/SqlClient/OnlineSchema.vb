' Stand-in for the online SQL Server's storage: the tables a stand-in catalog file (SqlConnection)
' is made with when it does not exist yet. Reconstructed from the statements the program sends
' (shared/notes/schema.md, online section); SQL Server type names, which Mono.Data.Sqlite reads as
' SqlClient would (INT Int32, MONEY Decimal, BIT Boolean, FLOAT Double, DATETIME DateTime). Text
' compares without regard to case, as with SQL Server's default collation.

Namespace Global.System.Data.SqlClient

    ''' <summary>
    ''' The script runs once, from SqlConnection.Open, into a new catalog file before that file is
    ''' moved into place. In SQLite, COLLATE NOCASE folds only the ASCII letters A to Z. Accented
    ''' and other non-ASCII letters therefore still compare with regard to case here, unlike SQL
    ''' Server's case-insensitive default collations.
    ''' </summary>
    Friend Module OnlineSchema

        Public Const Script As String = "
-- Payments made online that the desktop copies into tblVasuliReceipt (DataTransfer.vb).
CREATE TABLE tblDebitedPaymentDetails (
    PAYMENT_ID                   INTEGER PRIMARY KEY,
    PAYMENT_GPID                 NVARCHAR(50) COLLATE NOCASE,
    PAYMENT_IS_SHRINKED          BIT NOT NULL DEFAULT 0,
    PAYMENT_RECEIPTNO            INT,
    PAYMENT_DATE                 DATETIME,
    PAYMENT_FYR                  NVARCHAR(50) COLLATE NOCASE,
    PAYMENT_LOCALDBID            INT,
    PAYMENT_PAYMENTDETAILSID     NVARCHAR(250) COLLATE NOCASE,
    PAYMENT_PENDINGGHAR          MONEY,
    PAYMENT_DAND                 MONEY,
    PAYMENT_CHALUGHAR            MONEY,
    PAYMENT_TOTAL                MONEY,
    PAYMENT_PENDINGDIWA          MONEY,
    PAYMENT_CHALUDIWA            MONEY,
    PAYMENT_TOTALDIWA            MONEY,
    PAYMENT_PENDINGHEALTH        MONEY,
    PAYMENT_CHALUHEALTH          MONEY,
    PAYMENT_TOTALHEALTH          MONEY,
    PAYMENT_PENDINGWATER         MONEY,
    PAYMENT_CHALUWATER           MONEY,
    PAYMENT_TOTALWATER           MONEY,
    PAYMENT_PENDINGWATERVISHESH  MONEY,
    PAYMENT_CHALUWATERVISHESH    MONEY,
    PAYMENT_TOTALWATERVISHESH    MONEY,
    PAYMENT_PENDINGSAFAIKAR      MONEY,
    PAYMENT_CHALUSAFAIKAR        MONEY,
    PAYMENT_TOTALSAFAIKAR        MONEY,
    PAYMENT_PENDINGTOILETKAR     MONEY,
    PAYMENT_CHALUTOILETKAR       MONEY,
    PAYMENT_TOTALTOILETKAR       MONEY,
    PAYMENT_ALLTOTAL             MONEY,
    PAYMENT_ISDELETED            BIT,
    PAYMENT_RECEIPTBOOKNO        NVARCHAR(50) COLLATE NOCASE,
    PAYMENT_DISCOUNT             NVARCHAR(50) COLLATE NOCASE,
    PAYMENT_ISONLINE             BIT
);

-- GP contact and payment settings (frmUpdateOnlineDB.GPDetails.vb), one row per GP_REGISTRATIONID.
CREATE TABLE tblGPMaster (
    GP_REGISTRATIONID            NVARCHAR(50) COLLATE NOCASE NOT NULL,
    GP_NAME                      NVARCHAR(200) COLLATE NOCASE,
    GP_TALUKA                    NVARCHAR(200) COLLATE NOCASE,
    GP_DISTRICT                  NVARCHAR(200) COLLATE NOCASE,
    GP_CONTACTPERSON             NVARCHAR(200) COLLATE NOCASE,
    GP_CONTACTNO                 NVARCHAR(50) COLLATE NOCASE,
    GP_SMSAUTHKEY                NVARCHAR(200) COLLATE NOCASE,
    GP_QRCODEIMAGE               NVARCHAR(500) COLLATE NOCASE,
    GP_UPIID                     NVARCHAR(200) COLLATE NOCASE,
    GP_ACNUMBER                  NVARCHAR(500) COLLATE NOCASE,
    GP_LASTUPDATED               DATETIME,
    GP_ISDELETED                 BIT
);

-- Registration data kept by the server; the desktop only reads it.
CREATE TABLE tblGPRegistrationDetails (
    Reg_GPID                     NVARCHAR(50) COLLATE NOCASE,
    Reg_SMSAcUserID              NVARCHAR(200) COLLATE NOCASE,
    Reg_GPContactName            NVARCHAR(200) COLLATE NOCASE,
    Reg_GPContactNumber          NVARCHAR(50) COLLATE NOCASE
);

-- Payments entered online, confirmed or rejected from the desktop (frmUpdateOnlineDB.PaymentDownload.vb).
CREATE TABLE tblPaymentTransactionDetails (
    ID                           INTEGER PRIMARY KEY AUTOINCREMENT,
    PAYMENT_RECEIPTNO            NVARCHAR(50) COLLATE NOCASE,
    PAYMENT_GPREGID              NVARCHAR(50) COLLATE NOCASE,
    PAYMENT_PROPID               INT,
    PAYMENT_TOTALAMTPAYBLE       DECIMAL(18,2),
    PAYMENT_AMOUNTPAID           DECIMAL(18,2),
    PAYMENT_BALANCEAMT           DECIMAL(18,2),
    PAYMENT_NARRATION            NVARCHAR(500) COLLATE NOCASE,
    PAYMENT_MODE                 NVARCHAR(50) COLLATE NOCASE,
    PAYMENT_SCREENSHORT          NVARCHAR(500) COLLATE NOCASE,
    PAYMENT_TRID                 NVARCHAR(100) COLLATE NOCASE,
    PAYMENT_DATE                 DATETIME,
    PAYMENT_ISCONFIRMED          BIT,
    PAYMENT_CONARRATION          NVARCHAR(500) COLLATE NOCASE,
    PAYMENT_ISDELETED            BIT,
    PAYMENT_YEAR                 NVARCHAR(20) COLLATE NOCASE
);

-- One row per uploaded local property (frmUpdateOnlineDB.PropertyUpload.vb).
CREATE TABLE TblPropertyMaster (
    ID                           INTEGER PRIMARY KEY AUTOINCREMENT,
    PROP_GPREGID                 NVARCHAR(50) COLLATE NOCASE,
    PROP_LOCALDBID               INT,
    PROP_LOCALDBSRNO             INT,
    PROP_VILLAGEID               INT,
    PROP_PROPNO                  NVARCHAR(100) COLLATE NOCASE,
    PROP_OWNERNAME               NVARCHAR(500) COLLATE NOCASE,
    PROP_MOBNO                   NVARCHAR(50) COLLATE NOCASE,
    PROP_EMAILID                 NVARCHAR(200) COLLATE NOCASE,
    PROP_PHOTO                   NVARCHAR(500) COLLATE NOCASE,
    PROP_ADHARNUMBER             NVARCHAR(50) COLLATE NOCASE,
    PROP_WIFENAME                NVARCHAR(500) COLLATE NOCASE,
    PROP_BHOGWATDARNAME          NVARCHAR(500) COLLATE NOCASE,
    PROP_LASTUPDATED             DATETIME,
    PROP_ISDELETED               BIT
);

-- One row per uploaded property-year (frmUpdateOnlineDB.PropertyUpload.vb).
CREATE TABLE tblTaxInformationDetails (
    ID                           INTEGER PRIMARY KEY AUTOINCREMENT,
    TAX_GPREGID                  NVARCHAR(50) COLLATE NOCASE,
    TAX_LOCALDBID                INT,
    TAX_PROPERTYID               INT,
    TAX_YEAR                     NVARCHAR(20) COLLATE NOCASE,
    TAX_THAKITGHAR               FLOAT,
    TAX_DANDGHAR                 FLOAT,
    TAX_CHALUGHAR                FLOAT,
    TAX_EKUNGHAR                 FLOAT,
    TAX_THAKITDIWA               FLOAT,
    TAX_CHALUDIWA                FLOAT,
    TAX_EKUNDIWA                 FLOAT,
    TAX_THAKITAROGY              FLOAT,
    TAX_CHALUAROGY               FLOAT,
    TAX_EKUNAROGY                FLOAT,
    TAX_THAKITSAFAI              FLOAT,
    TAX_CHALUSAFAI               FLOAT,
    TAX_EKUNSAFAI                FLOAT,
    TAX_THAKIWATER               FLOAT,
    TAX_CHALUWATER               FLOAT,
    TAX_EKUNWATER                FLOAT,
    TAX_THAKISPWATER             FLOAT,
    TAX_CHALUSPWATER             FLOAT,
    TAX_EKUNSPWATER              FLOAT,
    TAX_NOTICEFEE                FLOAT,
    TAX_WARANTFEE                FLOAT,
    TAX_ALLTAXTOTAL              FLOAT,
    TAX_LASTUPDATED              DATETIME,
    TAX_ISDELETED                BIT,
    TAX_SUT                      FLOAT,
    TAX_SCHEMEID                 INT
);
"
    End Module

End Namespace
