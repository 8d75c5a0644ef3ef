-- Stand-in for the Vision GP clinical system's database: the tables and columns that RenneRio's
-- Vision.vLoadHistory reads (through the ADODB stand-in) and that the Vision stand-in reads for
-- its patient and clinician XML, with a small made-up sample. Every name, number and address is
-- invented. stubs/VisionDb builds a SQLite file from this script (stubs/start.sh does it when the
-- file VISION_DB names is absent).
-- Dates are 'yyyy-MM-dd' or 'yyyy-MM-dd HH:mm:ss' text in DATETIME columns, so that
-- Mono.Data.Sqlite hands them back as Date values. auditflag 1 marks a current row.
-- read_code is stored with 7 characters (five-character Read code + term id), e.g. '246..00'.

CREATE TABLE patient (
    patient_id  INTEGER PRIMARY KEY,
    auditflag   INTEGER NOT NULL,
    surname     TEXT,
    forename    TEXT,
    sex         TEXT,      -- 'M' or 'F'
    DOB         DATETIME,
    nhs_no      TEXT,
    chi_no      TEXT,      -- digits only, or '' when none
    usual_gp_id INTEGER,   -- staff.staff_id
    reg_gp_id   INTEGER,   -- staff.staff_id
    reg_status  TEXT       -- 'REG001' ... 'REG019'
);

-- Staff of the practice: the clinicians that ParseClinician describes.
CREATE TABLE staff (
    staff_id INTEGER PRIMARY KEY,
    title    TEXT,
    surname  TEXT,
    forename TEXT
);

CREATE TABLE clinical (
    master_id  INTEGER NOT NULL,   -- patient.patient_id
    auditflag  INTEGER NOT NULL,
    sysdate    DATETIME,           -- date recorded
    Eventdate  DATETIME,
    read_code  TEXT,
    read_term  TEXT,
    text       TEXT,
    UNITS      DOUBLE,             -- alcohol units a week (136..)
    Systolic   DOUBLE,             -- blood pressure (246..)
    Diastolic  DOUBLE,
    WeightKG   DOUBLE,             -- weight and BMI (22A..)
    BMI        DOUBLE,
    WAIST_CM   DOUBLE,             -- waist (22N0.)
    HeightCM   DOUBLE,             -- height (229..), in metres as the templates read it
    Num_Result DOUBLE,             -- laboratory result (44PH., 42W5. ...)
    NUMERIC1   DOUBLE,             -- score (388k. ...)
    QUALIFIER  TEXT                -- 'P/A001', 'P/A002', 'N/A001' ...
);

CREATE TABLE therapy (
    master_id INTEGER NOT NULL,
    auditflag INTEGER NOT NULL,
    Eventdate DATETIME,
    bnf_code  TEXT,
    name      TEXT,
    dosage    TEXT,
    repeat_id INTEGER,    -- 0 for an acute issue
    inactive  BOOLEAN
);

CREATE TABLE repeats (
    master_id  INTEGER NOT NULL,
    auditflag  INTEGER NOT NULL,
    last_issue DATETIME,
    bnf_code   TEXT,
    drugname   TEXT,
    dosage     TEXT,
    inactive   BOOLEAN
);

CREATE TABLE newadd (
    master_id  INTEGER NOT NULL,
    master_ty  INTEGER NOT NULL,   -- 1: a patient
    auditflag  INTEGER NOT NULL,
    category   TEXT NOT NULL,      -- 'ADD001': home address
    house_name TEXT,
    house_no   TEXT,
    road_name  TEXT,
    local_name TEXT,
    town_name  TEXT,
    county_nam TEXT,
    postcode   TEXT
);

CREATE TABLE telephone (
    master_id INTEGER NOT NULL,    -- patient.patient_id or practice.entity_id
    master_ty INTEGER NOT NULL,    -- 1: a patient, 61: a practice
    auditflag INTEGER NOT NULL,
    category  TEXT NOT NULL,       -- 'COM001': patient's home, 'COM003': practice
    number    TEXT
);

CREATE TABLE practice (
    entity_id INTEGER NOT NULL,
    auditflag INTEGER NOT NULL,
    category  TEXT NOT NULL,       -- 'PRA001': the main practice
    name      TEXT
);

-- Sample ---------------------------------------------------------------------------------------

INSERT INTO staff (staff_id, title, surname, forename) VALUES
    (1, 'Dr', 'Morgan', 'Ellen'),
    (2, 'Dr', 'Anand', 'Ravi'),
    (3, 'Nurse', 'Hughes', 'Carys');

INSERT INTO patient (patient_id, auditflag, surname, forename, sex, DOB, nhs_no, chi_no, usual_gp_id, reg_gp_id, reg_status) VALUES
    (1, 1, 'Fenwick', 'Alan', 'M', '1968-04-12', '9990001234', '1204681235', 1, 2, 'REG001'),
    (2, 1, 'Lowry', 'Beth', 'F', '1990-09-30', '9990005678', '', 2, 2, 'REG003');

INSERT INTO practice (entity_id, auditflag, category, name) VALUES
    (501, 1, 'PRA001', 'Riverside Medical Practice');

INSERT INTO telephone (master_id, master_ty, auditflag, category, number) VALUES
    (501, 61, 1, 'COM003', '01632 960000'),
    (1, 1, 1, 'COM001', '01632 960123');

INSERT INTO newadd (master_id, master_ty, auditflag, category, house_name, house_no, road_name, local_name, town_name, county_nam, postcode) VALUES
    (1, 1, 1, 'ADD001', NULL, '12', 'Mill Lane', 'Eastfield', 'Northtown', 'Westshire', 'NT1 2AB');

INSERT INTO clinical (master_id, auditflag, sysdate, Eventdate, read_code, read_term, text, UNITS, Systolic, Diastolic, WeightKG, BMI, WAIST_CM, HeightCM, Num_Result, NUMERIC1, QUALIFIER) VALUES
    (1, 1, '2015-05-07 09:40:00', '2015-05-07', 'C10F.00', 'Type 2 diabetes mellitus', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2019-11-18 11:05:00', '2019-11-18', 'E240.00', 'Opioid type drug dependence', 'heroin, injecting until 2019', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2023-06-01 10:15:00', '2023-06-01', '229..00', 'O/E - height', NULL, NULL, NULL, NULL, NULL, NULL, NULL, 1.78, NULL, NULL, NULL),
    (1, 1, '2024-02-20 08:30:00', '2024-02-20', '42W5.00', 'Haemoglobin A1c level - IFCC standardised', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 58, NULL, NULL),
    (1, 1, '2024-02-20 08:30:00', '2024-02-20', '44PH.00', 'Total cholesterol measurement', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 5.2, NULL, NULL),
    (1, 1, '2024-03-14 10:22:00', '2024-03-14', '246..00', 'O/E - blood pressure reading', NULL, NULL, 142, 86, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2024-03-14 10:24:00', '2024-03-14', '22A..00', 'O/E - weight', NULL, NULL, NULL, NULL, 95.5, 30.1, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2024-03-14 10:26:00', '2024-03-14', '136..00', 'Alcohol consumption', NULL, 28, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2024-03-14 10:27:00', NULL, '137R.00', 'Current smoker', '10 a day', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 0, '2024-03-14 10:28:00', '2024-03-14', '137R.00', 'Current smoker', 'entered in error', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL);

INSERT INTO therapy (master_id, auditflag, Eventdate, bnf_code, name, dosage, repeat_id, inactive) VALUES
    (1, 1, '2024-03-01', '02050501', 'Ramipril 5mg capsules', 'One daily', 11, 0),
    (1, 1, '2024-03-01', '02120000', 'Atorvastatin 20mg tablets', 'One at night', 12, 0),
    (1, 1, '2024-03-11', '04100300', 'Methadone 1mg/ml oral solution', '60ml daily, supervised', 0, 0),
    (1, 1, '2022-01-10', '06010202', 'Metformin 500mg tablets', 'One twice daily', 13, 1);

INSERT INTO repeats (master_id, auditflag, last_issue, bnf_code, drugname, dosage, inactive) VALUES
    (1, 1, '2024-03-01', '02050501', 'Ramipril 5mg capsules', 'One daily', 0),
    (1, 1, '2024-03-01', '02120000', 'Atorvastatin 20mg tablets', 'One at night', 0),
    (1, 1, '2022-01-10', '06010202', 'Metformin 500mg tablets', 'One twice daily', 1);

-- More diabetes history for patient 1 (the diabetes template mirinex): care, foot checks, and
-- readings over time for its trend graphs. Readings are later than the rows above.
INSERT INTO clinical (master_id, auditflag, sysdate, Eventdate, read_code, read_term, text, UNITS, Systolic, Diastolic, WeightKG, BMI, WAIST_CM, HeightCM, Num_Result, NUMERIC1, QUALIFIER) VALUES
    (1, 1, '2015-05-07 09:42:00', '2015-05-07', '9i21.00', 'Scottish - ethn cat 2001census', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-02-10 09:00:00', '2026-02-10', '66AP.00', 'Diabetes: practice programme', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-02-10 09:01:00', '2026-02-10', '66A4.00', 'Diabetic on oral treatment', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-02-10 09:02:00', '2026-02-10', '66AR.00', 'Diabetes management plan given', 'review in 6 months', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-02-10 09:05:00', '2026-02-10', '24FB.00', 'O/E - L dorsalis pedis present', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-02-10 09:05:00', '2026-02-10', '24EB.00', 'O/E - R dorsalis pedis present', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-02-10 09:06:00', '2026-02-10', '29BC.00', 'O/E - L foot sensation normal', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-02-10 09:06:00', '2026-02-10', '29BB.00', 'O/E - R foot sensation normal', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-02-10 09:07:00', '2026-02-10', '2G5J.00', 'O/E - L diab foot at moderate risk', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-02-10 09:07:00', '2026-02-10', '2G5E.00', 'O/E - R diab foot at low risk', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2025-06-20 10:00:00', '2025-06-20', '246..00', 'O/E - blood pressure reading', NULL, NULL, 138, 78, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2025-11-05 10:00:00', '2025-11-05', '246..00', 'O/E - blood pressure reading', NULL, NULL, 146, 84, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-09-15 10:00:00', '2026-09-15', '246..00', 'O/E - blood pressure reading', NULL, NULL, 152, 88, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-09-15 10:02:00', '2026-09-15', '8BL0.00', 'Patient on maximal tolerated antihypertensive therapy', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2025-06-20 08:30:00', '2025-06-20', '42W5.00', 'Haemoglobin A1c level - IFCC standardised', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 62, NULL, NULL),
    (1, 1, '2026-09-15 08:30:00', '2026-09-15', '42W5.00', 'Haemoglobin A1c level - IFCC standardised', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 64, NULL, NULL),
    (1, 1, '2025-06-20 08:30:00', '2025-06-20', '44PH.00', 'Total cholesterol measurement', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 4.8, NULL, NULL),
    (1, 1, '2026-09-15 08:30:00', '2026-09-15', '44PH.00', 'Total cholesterol measurement', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 4.1, NULL, NULL),
    (1, 1, '2026-09-15 08:30:00', '2026-09-15', '451F.00', 'Glomerular filtration rate', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 72, NULL, NULL),
    (1, 1, '2026-09-15 08:31:00', '2026-09-15', '46TC.00', 'Urine albumin:creatinine ratio', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 2.1, NULL, NULL),
    (1, 1, '2026-03-01 14:00:00', '2026-03-01', '68A7.00', 'Diabetic retinopathy screening', 'no retinopathy', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-10-12 09:15:00', '2026-10-12', '65ED.00', 'Seasonal influenza vaccination', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL);

-- More ACE inhibitor / angiotensin II antagonist (BNF 020505..) and statin (0212..) issues.
INSERT INTO therapy (master_id, auditflag, Eventdate, bnf_code, name, dosage, repeat_id, inactive) VALUES
    (1, 1, '2026-09-01', '02050501', 'Ramipril 10mg capsules', 'One daily', 11, 0),
    (1, 1, '2025-05-02', '02050502', 'Losartan 50mg tablets', 'One daily', 14, 1),
    (1, 1, '2026-09-01', '02120000', 'Atorvastatin 40mg tablets', 'One at night', 12, 0);

-- Alcohol history for patient 1 (the alcohol brief intervention template lo_alcbi): units on
-- the heaviest day and a week, a brief intervention, and 5 Shot and FAST scores.
INSERT INTO clinical (master_id, auditflag, sysdate, Eventdate, read_code, read_term, text, UNITS, Systolic, Diastolic, WeightKG, BMI, WAIST_CM, HeightCM, Num_Result, NUMERIC1, QUALIFIER) VALUES
    (1, 1, '2024-03-14 10:26:00', '2024-03-14', '136Z.00', 'Alcohol consumption NOS', NULL, 9, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-06-10 11:00:00', '2026-06-10', '136Z.00', 'Alcohol consumption NOS', NULL, 7.5, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-06-10 11:00:00', '2026-06-10', '136..00', 'Alcohol consumption', NULL, 24, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2024-03-14 10:30:00', '2024-03-14', '9k16.00', 'Alcohol screen - fast alcohol screening test completed', '5', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-06-10 11:02:00', '2026-06-10', '9k16.00', 'Alcohol screen - fast alcohol screening test completed', '4', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-06-10 11:03:00', '2026-06-10', '6892.00', 'Alcohol consumption screen', '3', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-06-10 11:10:00', '2026-06-10', '9k1A.00', 'Brief interv for excessive alc consump completd', 'leaflet given', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL);

-- Drug misuse history for patient 1 (the drug misuse template cyvovo): enhanced service,
-- treatment agreement, SMR, consultations, toxicology, BBV care, and prescribing regimes (8BA9.)
-- written as the template writes them: "<status> <drug>; <dose> Daily; Dispensed <frequency>".
INSERT INTO clinical (master_id, auditflag, sysdate, Eventdate, read_code, read_term, text, UNITS, Systolic, Diastolic, WeightKG, BMI, WAIST_CM, HeightCM, Num_Result, NUMERIC1, QUALIFIER) VALUES
    (1, 1, '2026-01-15 09:00:00', '2026-01-15', '9k5..00', 'Drug misuse - enhan serv admin', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-01-15 09:01:00', '2026-01-15', '8BIu.00', 'Compliance issues discussed with patient', 'Contract agreed with Dr Ellen Morgan & Nurse Carys Hughes', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-01-15 09:02:00', '2026-01-15', '9G2..00', 'Drug addiction notification', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-01-15 09:03:00', '2026-01-15', '13cJ.00', 'Previously injecting drug user', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-01-15 09:04:00', '2026-01-15', '67H3.00', 'Lifestyle advice regarding drug misuse', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-01-15 09:05:00', '2026-01-15', '43X4.00', 'Hep C antibody test negative', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-01-15 09:06:00', '2026-01-15', '43C2.00', 'HIV negative', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-01-15 09:07:00', '2026-01-15', '65F1.00', '1st hepatitis B vaccination', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-01-15 09:08:00', '2026-01-15', '13WZ.00', 'Family circumstance NOS', 'No children living with patient', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-01-15 09:10:00', '2026-01-15', '8BA9.00', 'Detoxification dependence drug', 'Started Methadone; 40ml Daily; Dispensed Daily', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2025-07-01 10:00:00', '2025-07-01', '388k.00', 'Christo inventory for sub-misuse serv score', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 8, NULL),
    (1, 1, '2026-02-16 09:00:00', '2026-02-16', '65F2.00', '2nd hepatitis B vaccination', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-10-05 10:15:00', '2026-10-05', '9No5.00', 'Consultation', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-10-05 10:16:00', '2026-10-05', '44qB.00', 'Toxicology screening test', 'opiates only', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 'N/A001'),
    (1, 1, '2026-10-05 10:20:00', '2026-10-05', '8BA9.00', 'Detoxification dependence drug', 'Adjusted Methadone; 60ml Daily; Dispensed Daily', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-10-05 10:21:00', '2026-10-05', '8BA9.00', 'Detoxification dependence drug', 'Unchanged Diazepam; 10mg Daily; Dispensed Weekly', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
    (1, 1, '2026-10-05 10:22:00', '2026-12-04', '8B3U.00', 'Medication review due', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL);
