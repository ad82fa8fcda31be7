-- Stand-in for the clinical system's SQL Server reporting database: the views the program reads,
-- as PostgreSQL tables (and one view), in schema dbo. Loaded by start.sh with psql.
-- Names are spelled in double quotes as SQL Server keeps them; the OLE DB stand-in
-- (stubs/OleDb) finds them whatever case a query writes them in, as SQL Server does.
-- Keys are text, as the program reads them; events get a new encounter key when none is given.

CREATE SCHEMA dbo;
SET search_path = dbo;
-- SQL Server's default schema: "xv_Patients" and "dbo.xv_Patients" are the same view.
ALTER DATABASE :"DBNAME" SET search_path = dbo;

-- T-SQL's ISNULL(value, replacement).
CREATE FUNCTION isnull(anyelement, anyelement) RETURNS anyelement
    LANGUAGE sql IMMUTABLE AS 'SELECT coalesce($1, $2)';
-- SQL Server's bit columns are booleans here; T-SQL writes them with 0 and 1.
CREATE FUNCTION isnull(boolean, integer) RETURNS boolean
    LANGUAGE sql IMMUTABLE AS 'SELECT coalesce($1, $2 <> 0)';
CREATE FUNCTION bit_equals(boolean, integer) RETURNS boolean
    LANGUAGE sql IMMUTABLE AS 'SELECT $1 = ($2 <> 0)';
CREATE FUNCTION bit_differs(boolean, integer) RETURNS boolean
    LANGUAGE sql IMMUTABLE AS 'SELECT $1 <> ($2 <> 0)';
CREATE OPERATOR = (LEFTARG = boolean, RIGHTARG = integer, FUNCTION = bit_equals, NEGATOR = <>);
CREATE OPERATOR <> (LEFTARG = boolean, RIGHTARG = integer, FUNCTION = bit_differs, NEGATOR = =);

-- Every patient the practice has had, deducted ones too.
CREATE TABLE "xv_PatientsPlusDeducted" (
    "PatientKey" text PRIMARY KEY,
    "CHINumber" text,
    "Surname" text NOT NULL,
    "Forename" text NOT NULL,
    "DateOfBirth" timestamp NOT NULL,
    "Sex" text,
    "RegisteredClinicianCode" text,
    "RegDate" timestamp,
    "IsDeducted" boolean NOT NULL DEFAULT false,
    "DeductionDate" timestamp,
    "IsPrivate" boolean NOT NULL DEFAULT false
);

-- The patients registered now.
CREATE VIEW "xv_Patients" AS
    SELECT * FROM "xv_PatientsPlusDeducted" WHERE NOT "IsDeducted";

CREATE TABLE "xv_Clinician" (
    "ClinicianCode" text PRIMARY KEY,
    "ClinicianName" text NOT NULL
);

CREATE SEQUENCE encounter_keys START 1000;

CREATE TABLE "xv_ReadCodeEvent" (
    "ReadCodeEventKey" serial PRIMARY KEY,
    "PatientKey" text NOT NULL,
    "EncounterKey" text NOT NULL DEFAULT 'E' || nextval('encounter_keys'),
    "ReadCode" text NOT NULL,
    "Extension" text,
    "StartDate" timestamp,
    "DateRecorded" timestamp,
    "SeenByClinicianCode" text
);

-- Care values ("Low INR", "High INR", ...); Value is text, as it is entered.
CREATE TABLE "xv_CRValuesEvent" (
    "PatientKey" text NOT NULL,
    "EncounterKey" text NOT NULL DEFAULT 'E' || nextval('encounter_keys'),
    "ValueLabel" text NOT NULL,
    "Value" text,
    "MeasureDate" timestamp
);

CREATE TABLE "xv_ScreeningEvent" (
    "PatientKey" text NOT NULL,
    "EncounterKey" text NOT NULL DEFAULT 'E' || nextval('encounter_keys'),
    "ProtocolName" text,
    "ScreeningDate" timestamp,
    "Systolic" integer,
    "Diastolic" integer,
    "Height" numeric,
    "Weight" numeric
);

-- A repeat prescription's drug; each issue of it is a row of xv_RepeatDates.
CREATE TABLE "xv_PrescribedDrug" (
    "PrescriptionKey" text PRIMARY KEY,
    "BNFCode" text,
    "DrugName" text
);

CREATE TABLE "xv_RepeatDates" (
    "PatientKey" text NOT NULL,
    "PrescriptionKey" text NOT NULL,
    "DateIssued" timestamp NOT NULL
);

-- One row per run of the data pump that fills this database.
CREATE TABLE "DataPumpRunLog" (
    "LogID" serial PRIMARY KEY,
    "EventDate" timestamp NOT NULL,
    "ClinicalSystem" text,
    "Result" text,
    "Version" text
);
