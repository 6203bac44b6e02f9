-- The day's tank levels that frmTank saves: one row a save.
CREATE TABLE Niveles (
    Dia DATE,
    "V-150A" DOUBLE,
    "V-150B" DOUBLE,
    "V-150C" DOUBLE,
    "V-150D" DOUBLE,
    "V-150E" DOUBLE,
    "V-150F" DOUBLE,
    "V-150G" DOUBLE,
    "V-150H" DOUBLE,
    "V-150I" DOUBLE
);
