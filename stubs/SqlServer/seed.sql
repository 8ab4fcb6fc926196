-- Demo data for the stand-in for Microsoft SQL Server (runs the program's T-SQL on SQLite).
-- Loaded once, right after db/schema.sql, when the database file does not exist yet.
-- Log in with branch 'Main Branch', user name admin, password admin.

INSERT INTO BRANCHMAST (BRID, BRNAME, BRSHORTNAME) VALUES ('BR01', 'Main Branch', 'MB');
INSERT INTO BRANCHMAST (BRID, BRNAME, BRSHORTNAME) VALUES ('BR02', 'Town Branch', 'TB');

INSERT INTO USERMAST (AGID, AGNAME, USERNAME, PASSWORD, BRID, HOAPPROVAL)
VALUES ('1', 'Administrator', 'admin', 'admin', 'BR01', 'Y');

INSERT INTO branchdetails (BRID, ENTRYDT) VALUES ('BR01', '2026-12-01');

INSERT INTO Settings (BRID, ACCNO) VALUES ('BR01', '100100001');

INSERT INTO CB_ENTRYTOTAL (BRID, CBDATE) VALUES ('BR01', '2026-12-01');
GO
