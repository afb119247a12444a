-- dbImportData.accdb: the import database FrmDataImportFromExcel.vb opens (its own connection
-- string, |DataDirectory|\dbImportData.accdb). Run by the sqlite3 CLI at build time when the
-- file is missing. Type names as in AppData.sql (YESNO -> Boolean, DOUBLE -> Double, ...).

-- One row per property item of the imported sheet; rows sharing NewID belong to one owner.
CREATE TABLE tblApplicationDataImport (
    id               INTEGER PRIMARY KEY AUTOINCREMENT, -- "order by id"
    NewID            INTEGER,   -- owner key; "set EntryTransfered=True where NewID in (..)"
    PropNo           TEXT,
    App_Name         TEXT,
    App_Bhogvatdar   TEXT,      -- passed on as the road name (@RastaName)
    Village_WardNo   TEXT,
    Malmatta_Prakar  TEXT,      -- set as the construction kind's text
    Majla            INTEGER,   -- floor, used as cmbMajla.SelectedIndex
    Year             TEXT,
    Lambi            DOUBLE,
    Rundi            DOUBLE,
    TotalSqrft       DOUBLE,
    Shera            TEXT,      -- remark
    EntryTransfered  YESNO NOT NULL DEFAULT 0
);

-- The Access saved queries. The grid reads QueryFinalGroupNames' cells by index:
-- 0 NewID, 1 PropNo, 2 App_Name, 3 Village_WardNo, 4 EntryTransfered, 5 App_Bhogvatdar, 6 Shera.
CREATE VIEW QueryFinalGroupNames AS
    SELECT NewID, PropNo, App_Name, Village_WardNo, EntryTransfered, App_Bhogvatdar, Shera
    FROM tblApplicationDataImport
    GROUP BY NewID, PropNo, App_Name, Village_WardNo, EntryTransfered, App_Bhogvatdar, Shera
    ORDER BY NewID;

CREATE VIEW QueryVillageNames AS
    SELECT Village_WardNo
    FROM tblApplicationDataImport
    GROUP BY Village_WardNo
    ORDER BY Village_WardNo;
