-- Stand-in for the clinical system's SQL Server reporting database: a small sample practice,
-- loaded by start.sh after schema.sql. Everything is dated in the financial year 1 April 2026 -
-- 31 March 2027 (or just before it), so an audit of 1 April 2026 - 30 November 2026 finds it.
-- Alcohol Users (hi_AlcoholUsers) passes a patient with, during the episode that its trigger
-- 9k1.. opens: a diagnosis (E2500, E23.. ...), counselling or detox (9NJ1., 8BA8., 9k10., 8H35.),
-- a consumption code (136%), and 3 management plans (661M.) within 12 months; 9k12. completes it.
-- Anti-Coagulation (hi_AntiCoagulation, trigger 9k2.., stop 9k20.) passes a patient with warfarin
-- started (66Q6.), a warfarin script (BNF 0208%) this year, and since the start a target INR
-- (66Q7., or the care value "Low INR"), a duration (66QZ.) and therapy discussed (67P3.), and a
-- diagnosis (e.g. G573.) at any time; 66P7./66P8. give the locus of care, 8HLT. a domiciliary visit.
SET search_path = dbo;

INSERT INTO "xv_Clinician" ("ClinicianCode", "ClinicianName") VALUES
    ('GP1', 'Dr Anne Brown'),
    ('GP2', 'Dr Colin Reid'),
    ('NU1', 'Nurse Elaine Watt');

INSERT INTO "DataPumpRunLog" ("EventDate", "ClinicalSystem", "Result", "Version") VALUES
    ('2026-12-13 02:00:00', 'GPASS', 'Failed: clinical system not available', '4.2.0'),
    ('2026-12-14 02:00:00', 'GPASS', 'Success', '4.2.0');

INSERT INTO "xv_PatientsPlusDeducted" ("PatientKey", "CHINumber", "Surname", "Forename", "DateOfBirth", "Sex",
        "RegisteredClinicianCode", "RegDate", "IsDeducted", "DeductionDate", "IsPrivate") VALUES
    ('P001', '1503581234', 'MACLEOD', 'JAMES', '1958-03-15', 'M', 'GP1', '1990-06-01', false, NULL, false),
    ('P002', '2207654321', 'CAMPBELL', 'FIONA', '1965-07-22', 'F', 'GP2', '1995-02-10', false, NULL, false),
    ('P003', '1011702468', 'STEWART', 'ROBERT', '1970-11-10', 'M', 'GP1', '2001-09-03', false, NULL, false),
    ('P004', '0405801357', 'MURRAY', 'GAIL', '1980-05-04', 'F', 'GP2', '2010-01-12', false, NULL, false),
    ('P005', '3012623579', 'FRASER', 'DONALD', '1962-12-30', 'M', 'GP1', '1985-04-20', true, '2026-08-31', false),
    ('P006', '1709451122', 'HENDERSON', 'MARGARET', '1945-09-17', 'F', 'GP1', '1970-03-01', false, NULL, false),
    ('P007', '0803523344', 'WILSON', 'THOMAS', '1952-03-08', 'M', 'GP2', '1980-11-11', false, NULL, false),
    ('P008', '2506485566', 'GRANT', 'ISOBEL', '1948-06-25', 'F', 'GP2', '1975-08-15', false, NULL, false),
    ('P009', '1402907788', 'PATERSON', 'EWAN', '1990-02-14', 'M', 'GP1', '2015-05-05', false, NULL, false),
    ('P010', '2911859900', 'ROSS', 'KAREN', '1985-11-29', 'F', 'GP2', '2018-03-19', false, NULL, true);

-- P001 MACLEOD, Alcohol Users, PASS (active, on the register): episode from 20/04/2026 with a
-- diagnosis, in-house counselling, a consumption code and 3 management plans in 12 months.
INSERT INTO "xv_ReadCodeEvent" ("PatientKey", "ReadCode", "Extension", "StartDate", "DateRecorded", "SeenByClinicianCode") VALUES
    ('P001', '9k1..', '00', '2026-04-20 10:15', '2026-04-20 10:40', 'GP1'),
    ('P001', 'E23..', '00', '2026-04-20 10:15', '2026-04-20 10:40', 'GP1'),
    ('P001', '1362.', '00', '2026-04-20 10:15', '2026-04-20 10:40', 'GP1'),
    ('P001', '9NJ1.', '00', '2026-05-11 14:00', '2026-05-11 14:30', 'NU1'),
    ('P001', '661M.', '00', '2026-05-11 14:00', '2026-05-11 14:30', 'NU1'),
    ('P001', '661M.', '00', '2026-07-15 09:30', '2026-07-15 09:45', 'GP1'),
    ('P001', '661M.', '00', '2026-10-01 11:00', '2026-10-01 11:20', 'GP1');

-- P002 CAMPBELL, Alcohol Users, PASS (episode completed with 9k12. on 30/09/2026, so off the
-- register but claimed this year): every criterion met between 08/04/2026 and 30/09/2026.
INSERT INTO "xv_ReadCodeEvent" ("PatientKey", "ReadCode", "Extension", "StartDate", "DateRecorded", "SeenByClinicianCode") VALUES
    ('P002', '9k1..', '00', '2026-04-08 09:00', '2026-04-08 09:20', 'GP2'),
    ('P002', 'E2500', '00', '2026-04-08 09:00', '2026-04-08 09:20', 'GP2'),
    ('P002', '136S.', '00', '2026-04-08 09:00', '2026-04-08 09:20', 'GP2'),
    ('P002', '661M.', '00', '2026-04-20 15:00', '2026-04-20 15:10', 'GP2'),
    ('P002', '8BA8.', '00', '2026-05-04 10:00', '2026-05-04 10:30', 'GP2'),
    ('P002', '661M.', '00', '2026-06-22 15:00', '2026-06-22 15:10', 'NU1'),
    ('P002', '661M.', '00', '2026-09-01 15:00', '2026-09-01 15:10', 'GP2'),
    ('P002', '9k12.', '00', '2026-09-30 16:00', '2026-09-30 16:05', 'GP2');

-- P003 STEWART, Alcohol Users, FAIL (active, on the register): diagnosis and consumption are
-- there, but no counselling or detox in the episode and only 2 management plans. The patient on
-- whom Data Entry can add the completion code 9k12.
INSERT INTO "xv_ReadCodeEvent" ("PatientKey", "ReadCode", "Extension", "StartDate", "DateRecorded", "SeenByClinicianCode") VALUES
    ('P003', '9k1..', '00', '2026-06-01 11:30', '2026-06-01 11:50', 'GP1'),
    ('P003', 'E2500', '00', '2026-06-01 11:30', '2026-06-01 11:50', 'GP1'),
    ('P003', '1363.', '00', '2026-06-01 11:30', '2026-06-01 11:50', 'GP1'),
    ('P003', '661M.', '00', '2026-06-15 10:00', '2026-06-15 10:10', 'GP1'),
    ('P003', '661M.', '00', '2026-09-15 10:00', '2026-09-15 10:10', 'GP1');

-- P004 MURRAY, Alcohol Users, trigger dated 07/12/2026: after an audit ending 30/11/2026 it is a
-- trigger error ("dated after audit end"), not audited; an audit to 31/03/2027 audits it as a
-- FAIL (nothing else recorded). Its old consumption code (10/11/2025) is before the episode.
INSERT INTO "xv_ReadCodeEvent" ("PatientKey", "ReadCode", "Extension", "StartDate", "DateRecorded", "SeenByClinicianCode") VALUES
    ('P004', '1362.', '00', '2025-11-10 09:10', '2025-11-10 09:15', 'GP2'),
    ('P004', '9k1..', '00', '2026-12-07 09:10', '2026-12-07 09:30', 'GP2');

-- P005 FRASER, deducted 31/08/2026: in xv_PatientsPlusDeducted only. Alcohol Users reads
-- xv_Patients, so this otherwise passing episode is NOT AUDITED and the practice count leaves
-- him out.
INSERT INTO "xv_ReadCodeEvent" ("PatientKey", "ReadCode", "Extension", "StartDate", "DateRecorded", "SeenByClinicianCode") VALUES
    ('P005', '9k1..', '00', '2026-04-15 10:00', '2026-04-15 10:20', 'GP1'),
    ('P005', 'E23..', '00', '2026-04-15 10:00', '2026-04-15 10:20', 'GP1'),
    ('P005', '1362.', '00', '2026-04-15 10:00', '2026-04-15 10:20', 'GP1'),
    ('P005', '8BA8.', '00', '2026-05-02 10:00', '2026-05-02 10:20', 'GP1'),
    ('P005', '661M.', '00', '2026-05-02 10:00', '2026-05-02 10:20', 'GP1'),
    ('P005', '661M.', '00', '2026-06-10 10:00', '2026-06-10 10:20', 'GP1'),
    ('P005', '661M.', '00', '2026-08-05 10:00', '2026-08-05 10:20', 'GP1');

-- P006 HENDERSON, Anti-Coagulation, PASS (on the register, full care): started 14/04/2026 with
-- target INR, duration and therapy discussed that day, warfarin issued this year, atrial
-- fibrillation (recorded 03/11/2025 with no start date), 2 domiciliary visits. Her INR results
-- are also care values, and she has a blood pressure screening.
INSERT INTO "xv_ReadCodeEvent" ("PatientKey", "ReadCode", "Extension", "StartDate", "DateRecorded", "SeenByClinicianCode") VALUES
    ('P006', 'G573.', '00', NULL, '2025-11-03 12:00', 'GP1'),
    ('P006', '9k2..', '00', '2026-04-14 09:30', '2026-04-14 09:50', 'GP1'),
    ('P006', '66Q6.', '00', '2026-04-14 09:30', '2026-04-14 09:50', 'GP1'),
    ('P006', '66Q7.', '00', '2026-04-14 09:30', '2026-04-14 09:50', 'GP1'),
    ('P006', '66QZ.', '00', '2026-04-14 09:30', '2026-04-14 09:50', 'GP1'),
    ('P006', '67P3.', '00', '2026-04-14 09:30', '2026-04-14 09:50', 'GP1'),
    ('P006', '66P7.', '00', '2026-04-14 09:30', '2026-04-14 09:50', 'GP1'),
    ('P006', '8HLT.', '00', '2026-06-10 11:00', '2026-06-10 12:00', 'NU1'),
    ('P006', '8HLT.', '00', '2026-09-09 11:00', '2026-09-09 12:00', 'NU1');
INSERT INTO "xv_CRValuesEvent" ("PatientKey", "ValueLabel", "Value", "MeasureDate") VALUES
    ('P006', 'Low INR', '2.0', '2026-04-14 09:30'),
    ('P006', 'High INR', '3.0', '2026-04-14 09:30');
INSERT INTO "xv_ScreeningEvent" ("PatientKey", "ProtocolName", "ScreeningDate", "Systolic", "Diastolic", "Height", "Weight") VALUES
    ('P006', 'B P Screening$$', '2026-06-10 11:00', 142, 88, NULL, NULL);
INSERT INTO "xv_PrescribedDrug" ("PrescriptionKey", "BNFCode", "DrugName") VALUES
    ('RX006', '0208020V0', 'Warfarin 1mg tablets');
INSERT INTO "xv_RepeatDates" ("PatientKey", "PrescriptionKey", "DateIssued") VALUES
    ('P006', 'RX006', '2026-05-01 10:00'),
    ('P006', 'RX006', '2026-07-01 10:00'),
    ('P006', 'RX006', '2026-10-01 10:00');

-- P007 WILSON, Anti-Coagulation, FAIL (on the register, shared care): started 20/05/2026 for a
-- pulmonary embolism with target INR and duration, but his last warfarin issue was in the previous
-- year (10/02/2026) and therapy discussed (67P3.) was never recorded.
INSERT INTO "xv_ReadCodeEvent" ("PatientKey", "ReadCode", "Extension", "StartDate", "DateRecorded", "SeenByClinicianCode") VALUES
    ('P007', 'G401.', '00', '2026-05-18 16:00', '2026-05-18 16:20', 'GP2'),
    ('P007', '9k2..', '00', '2026-05-20 10:00', '2026-05-20 10:15', 'GP2'),
    ('P007', '66Q6.', '00', '2026-05-20 10:00', '2026-05-20 10:15', 'GP2'),
    ('P007', '66Q7.', '00', '2026-05-20 10:00', '2026-05-20 10:15', 'GP2'),
    ('P007', '66QZ.', '00', '2026-05-20 10:00', '2026-05-20 10:15', 'GP2'),
    ('P007', '66P8.', '00', '2026-05-20 10:00', '2026-05-20 10:15', 'GP2');
INSERT INTO "xv_CRValuesEvent" ("PatientKey", "ValueLabel", "Value", "MeasureDate") VALUES
    ('P007', 'Low INR', '2.5', '2026-05-20 10:00');
INSERT INTO "xv_PrescribedDrug" ("PrescriptionKey", "BNFCode", "DrugName") VALUES
    ('RX007', '0208020V0', 'Warfarin 3mg tablets');
INSERT INTO "xv_RepeatDates" ("PatientKey", "PrescriptionKey", "DateIssued") VALUES
    ('P007', 'RX007', '2026-02-10 10:00');

-- P008 GRANT, Anti-Coagulation, stopped with 9k20. on 20/02/2026, before this financial year:
-- EXCLUDED from the audit (not on the register, not included).
INSERT INTO "xv_ReadCodeEvent" ("PatientKey", "ReadCode", "Extension", "StartDate", "DateRecorded", "SeenByClinicianCode") VALUES
    ('P008', '9k2..', '00', '2025-06-02 09:00', '2025-06-02 09:10', 'GP2'),
    ('P008', '66Q6.', '00', '2025-06-02 09:00', '2025-06-02 09:10', 'GP2'),
    ('P008', '9k20.', '00', '2026-02-20 09:00', '2026-02-20 09:10', 'GP2'),
    ('P008', '66Q5.', '00', '2026-02-20 09:00', '2026-02-20 09:10', 'GP2');

-- P009 PATERSON and P010 ROSS (private): on no service; they count in the practice size. Their
-- screening events give a weight and a height (the event with no protocol); the smoking
-- protocol is one that the screening query leaves out.
INSERT INTO "xv_ScreeningEvent" ("PatientKey", "ProtocolName", "ScreeningDate", "Systolic", "Diastolic", "Height", "Weight") VALUES
    ('P009', 'Weight$$', '2026-07-07 10:00', NULL, NULL, NULL, 78.4),
    ('P009', NULL, '2026-07-07 10:00', NULL, NULL, 1.68, NULL),
    ('P010', 'Smoking$$', '2026-08-19 15:00', NULL, NULL, NULL, NULL);
