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
    HeightCM   DOUBLE,             -- height (229..)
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
    (1, 1, '2023-06-01 10:15:00', '2023-06-01', '229..00', 'O/E - height', NULL, NULL, NULL, NULL, NULL, NULL, NULL, 178, NULL, NULL, NULL),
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
