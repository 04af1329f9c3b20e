-- Schema of the quotes database, telbeZa_Calendar_data.mdb: frmAdd inserts into tSoftware and
-- lists the quotes through the view danhngon.
CREATE TABLE tSoftware (
    sID INTEGER PRIMARY KEY,
    sRoot INTEGER,
    sSoftware TEXT,
    sDes TEXT,
    sFolderFile TEXT
);
CREATE VIEW danhngon AS
    SELECT sID, sRoot, sSoftware AS sDanhNgon, sDes, sFolderFile FROM tSoftware;
