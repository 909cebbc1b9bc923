-- The sample __CUSTOM__.mdb, as an SQLite database for the Jet stand-in: the ROUTES table that MapWindow lists.
CREATE TABLE ROUTES (
    [ROUTE SEQ NO] INTEGER,
    [TRIP SEQ NO] INTEGER,
    [LINK SEQ NO] INTEGER,
    [CUSTOMER SEQ] INTEGER,
    [DEPARTURE DAY NAME] TEXT,
    [IDENT OF CALL OR DEPOT] TEXT,
    [TAG FIELD OF CALL OR DEPOT] TEXT,
    [ADDRESS LINE 1] TEXT,
    [ADDRESS LINE 2] TEXT,
    [ADDRESS LINE 3] TEXT,
    [ADDRESS LINE 4] TEXT,
    [ADDRESS LINE 5] TEXT,
    POSTCODE TEXT,
    [COUNTRY CODE] TEXT
);
INSERT INTO ROUTES VALUES (1, 1, 0, 0, 'MON', 'DEPOT', 'D1', 'Unit 4 Riverside', 'Mill Lane', 'Leeds', 'West Yorkshire', NULL, 'LS1 4AB', 'GB');
INSERT INTO ROUTES VALUES (1, 1, 1, 17, 'MON', 'CORNER STORES', 'C17', '12 High Street', 'Headingley', 'Leeds', 'West Yorkshire', NULL, 'LS6 3HN', 'GB');
INSERT INTO ROUTES VALUES (1, 1, 2, 23, 'MON', 'PARK CAFE', 'C23', '3 Park Row', 'Roundhay', 'Leeds', 'West Yorkshire', NULL, NULL, 'GB');
INSERT INTO ROUTES VALUES (2, 1, 1, 31, 'TUE', 'STATION HOTEL', 'C31', '1 Station Road', 'Harrogate', 'North Yorkshire', NULL, NULL, 'HG1 1TE', 'GB');
