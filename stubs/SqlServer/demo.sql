-- Demo data for the SQL Server stand-in (stubs/SqlServer), loaded with --data after the schema
-- 001_CALDATOR/src/Schema/CALDATOR.sql when the start command creates a fresh database.
-- The start script replaces two placeholders before loading this file:
--   {{USER}}  the OS user who starts the program ($USER): an admin in TBPM_USER, assigned to the profile
--   {{DOCS}}  the folder the start script fills with the DMS stand-in's documents (no trailing slash)
-- The input form is bound to the DMS stand-in's object type "Dokument" and its indices
-- Titel (text), Betrag (number), Belegdatum (date), Erledigt (boolean), Stichworte (vector of text)
-- and Kategorie (text, choice list "Kategorien").

INSERT INTO TBPM_TYPE (BEZEICHNUNG, ADDED_WHO) VALUES ('Standard', 'SETUP');

INSERT INTO TBPM_USER (PRENAME, NAME, USERNAME, EMAIL, ADMIN, RIGHT_FILE_DELETE, ADDED_WHO)
VALUES ('Demo', 'Benutzer', '{{USER}}', '{{USER}}@localhost', 1, 1, 'SETUP');

INSERT INTO TBPM_PROFILE (NAME, TITLE, PRIORITY, DESCRIPTION, ACTIVE, WD_SEARCH, NO_OF_DOCUMENTS, ADDED_WHO,
                          FINAL_PROFILE, FINAL_TEXT, TYPE, WD_OBJECTTYPE, SORT_BY_LATEST, PM_VEKTOR_INDEX, LOG_INDEX)
VALUES ('Belegeingang', 'Belege prüfen und indexieren', 1, 'Eingegangene Belege mit Titel, Betrag, Datum und Kategorie versehen',
        1, '{{DOCS}}/Belegeingang.wdf', 3, 'SETUP', 0, NULL, 1, 'Dokument', 0, '', '');

INSERT INTO TBPROFILE_USER (PROFIL_ID, USER_ID, ADDED_WHO)
SELECT P.GUID, U.GUID, 'SETUP' FROM TBPM_PROFILE P, TBPM_USER U WHERE P.NAME = 'Belegeingang' AND U.USERNAME = '{{USER}}';

-- The input form: a label above each input control.
INSERT INTO TBPM_PROFILE_CONTROLS (PROFIL_ID, NAME, CTRL_TYPE, CTRL_TEXT, X_LOC, Y_LOC, ADDED_WHO, INDEX_NAME, TYP, VALIDATION, CHOICE_LIST, HEIGHT, WIDTH)
SELECT GUID, 'lbl1', 'LBL', 'Titel', 10, 10, 'SETUP', NULL, NULL, 0, NULL, 20, 200 FROM TBPM_PROFILE WHERE NAME = 'Belegeingang'
UNION ALL SELECT GUID, 'txt1', 'TXT', '', 10, 32, 'SETUP', 'Titel', 'VARCHAR', 1, NULL, 20, 300 FROM TBPM_PROFILE WHERE NAME = 'Belegeingang'
UNION ALL SELECT GUID, 'lbl2', 'LBL', 'Betrag', 10, 62, 'SETUP', NULL, NULL, 0, NULL, 20, 200 FROM TBPM_PROFILE WHERE NAME = 'Belegeingang'
UNION ALL SELECT GUID, 'txt2', 'TXT', '', 10, 84, 'SETUP', 'Betrag', 'INTEGER', 1, NULL, 20, 120 FROM TBPM_PROFILE WHERE NAME = 'Belegeingang'
UNION ALL SELECT GUID, 'lbl3', 'LBL', 'Kategorie', 10, 114, 'SETUP', NULL, NULL, 0, NULL, 20, 200 FROM TBPM_PROFILE WHERE NAME = 'Belegeingang'
UNION ALL SELECT GUID, 'cmb1', 'CMB', '', 10, 136, 'SETUP', 'Kategorie', 'VARCHAR', 1, 'Kategorien', 21, 200 FROM TBPM_PROFILE WHERE NAME = 'Belegeingang'
UNION ALL SELECT GUID, 'lbl4', 'LBL', 'Belegdatum', 10, 166, 'SETUP', NULL, NULL, 0, NULL, 20, 200 FROM TBPM_PROFILE WHERE NAME = 'Belegeingang'
UNION ALL SELECT GUID, 'dtp1', 'DTP', '', 10, 188, 'SETUP', 'Belegdatum', 'DATE', 1, NULL, 20, 150 FROM TBPM_PROFILE WHERE NAME = 'Belegeingang'
UNION ALL SELECT GUID, 'chk1', 'CHK', 'Erledigt', 10, 218, 'SETUP', 'Erledigt', 'BOOLEAN', 0, NULL, 20, 150 FROM TBPM_PROFILE WHERE NAME = 'Belegeingang'
UNION ALL SELECT GUID, 'lbl5', 'LBL', 'Stichworte', 10, 248, 'SETUP', NULL, NULL, 0, NULL, 20, 200 FROM TBPM_PROFILE WHERE NAME = 'Belegeingang'
UNION ALL SELECT GUID, 'dgv1', 'DGV', '', 10, 270, 'SETUP', 'Stichworte', 'VEKTOR', 0, NULL, 120, 300 FROM TBPM_PROFILE WHERE NAME = 'Belegeingang';

-- Documents of the DMS stand-in queued for the profile.
INSERT INTO TBPM_PROFILE_FILES (PROFIL_ID, FILE_PATH, DMS_ERSTELLT_DATE)
SELECT GUID, '{{DOCS}}/Rechnung_001.pdf', '2026-11-02' FROM TBPM_PROFILE WHERE NAME = 'Belegeingang'
UNION ALL SELECT GUID, '{{DOCS}}/Rechnung_002.pdf', '2026-11-09' FROM TBPM_PROFILE WHERE NAME = 'Belegeingang'
UNION ALL SELECT GUID, '{{DOCS}}/Lieferschein_003.pdf', '2026-11-16' FROM TBPM_PROFILE WHERE NAME = 'Belegeingang';
