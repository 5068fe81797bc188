-- The schema of Decisions.mdb: one row an appointment, as frmAppointments saves it.
CREATE TABLE tblDecisions (
    fldDate TEXT NOT NULL PRIMARY KEY,
    fldTime TEXT,
    fldRealTime TEXT,
    fldOnTime TEXT,
    fldSmallDelay TEXT,
    fldLargeDelay TEXT,
    fldEncouragement TEXT,
    fldCourage TEXT,
    fldSupport TEXT,
    fldAcknowledgement TEXT,
    fldSecurity TEXT,
    fldUnderstanding TEXT,
    fldCaring TEXT,
    fldTrust TEXT,
    fldConfidence TEXT,
    fldAcceptance TEXT,
    fldInvolvement TEXT,
    fldSharing TEXT,
    fldAngry TEXT,
    fldComments TEXT
);
