-- The TBFPDB data that FileSetting's lookups read. Off Windows the build turns this file into
-- TBFPDB.mdb, an SQLite database for the OLE DB stand-in in stubs/OleDb.
CREATE TABLE Doc_Type (
    識別碼 INTEGER PRIMARY KEY,
    Doc_Type VARCHAR(2),
    Doc_Type_Name VARCHAR(40),
    Doc_Kind VARCHAR(2),
    Doc_Kind_Name VARCHAR(100)
);
CREATE TABLE File_Setting (
    Setup_Type VARCHAR(1),
    Setup_Value VARCHAR(12),
    Doc_Type VARCHAR(2),
    Doc_Kind VARCHAR(2),
    Case_Type VARCHAR(2),
    File_Type VARCHAR(255),
    識別碼 INTEGER PRIMARY KEY
);
INSERT INTO Doc_Type (Doc_Type, Doc_Type_Name, Doc_Kind, Doc_Kind_Name) VALUES
    ('01', '申請文件', '01', '申請書'),
    ('01', '申請文件', '02', '切結書'),
    ('02', '技術文件', '01', '型式試驗報告'),
    ('02', '技術文件', '02', '產品照片'),
    ('03', '證明文件', '01', '代理授權書');
INSERT INTO File_Setting (Setup_Type, Setup_Value, Doc_Type, Doc_Kind, Case_Type, File_Type) VALUES
    ('0', NULL, '01', '02', '01', '1'),
    ('0', NULL, '01', '01', '01', '0'),
    ('0', NULL, '03', '01', '01', '2'),
    ('0', NULL, '02', '01', '02', '0'),
    ('2', '8471300000', '02', '01', '01', '0'),
    ('2', 'X''1', '02', '02', '01', '1'),
    ('2', '8528590000', '01', '02', '01', '0'),
    ('2', '8528590000', '03', '01', '01', '2'),
    ('2', '9999999999', '03', '01', '01', '0'),
    ('2', '8471300000', '03', '01', '02', '0'),
    ('1', 'A1', '02', '02', '01', '0'),
    ('1', 'B''2', '02', '01', '01', '1'),
    ('1', 'B''2', '03', '01', '01', '2'),
    ('1', 'C3', '01', '01', '01', '0'),
    ('1', 'A1', '01', '01', '02', '1');
