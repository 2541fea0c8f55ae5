-- Stand-in for CallSearch's FCCdata.db: the three tables that frmFccDisplay joins and reads,
-- with a few made-up licences. The start command builds the database with sqlite3.
CREATE TABLE fcc_en (unique_system_identifier INTEGER, call_sign TEXT, service TEXT, entity_name TEXT, first_name TEXT, mi TEXT, last_name TEXT, street_address TEXT, po_box TEXT, city TEXT, state TEXT, zip_code TEXT);
CREATE TABLE fcc_am (unique_system_identifier INTEGER, operator_class TEXT, previous_callsign TEXT);
CREATE TABLE fcc_hd (unique_system_identifier INTEGER, license_status TEXT, grant_date TEXT, expired_date TEXT);
INSERT INTO fcc_en VALUES (1, 'W1AW', 'AMAT', 'SMITH, JOHN A', 'John', 'A', 'Smith', '12 Elm St', '', 'Hartford', 'CT', '06101');
INSERT INTO fcc_am VALUES (1, 'E', 'WA1OLD');
INSERT INTO fcc_hd VALUES (1, 'A', '01/02/2020', '01/02/2030');
INSERT INTO fcc_en VALUES (2, 'K1ABC', 'AMAT', 'SMITH, MARY', 'Mary', '', 'Smith', '', '77', 'Hartford', 'CT', '06101');
INSERT INTO fcc_am VALUES (2, 'G', '');
INSERT INTO fcc_hd VALUES (2, 'A', '05/05/2021', '05/05/2031');
INSERT INTO fcc_en VALUES (3, 'N2XYZ', 'AMAT', 'JONES, ROBERT', 'Robert', '', 'Jones', '5 Oak Ave', '', 'Albany', 'NY', '12201');
INSERT INTO fcc_am VALUES (3, 'T', '');
INSERT INTO fcc_hd VALUES (3, 'E', '07/07/2001', '07/07/2011');
