-- The licence file 30days_Neptunus.mdb as SQLite, as it ships: a trial copy. Register holds no key,
-- so its row differs from register_up's, and the trial ended on register_up's CountD.
CREATE TABLE Register (
    Serie TEXT,
    Ver TEXT,
    Cou INTEGER,
    Lö INTEGER
);
CREATE TABLE register_up (
    Serie TEXT,
    Ver TEXT,
    Cou INTEGER,
    Lö INTEGER,
    CountD DATETIME
);
INSERT INTO Register (Serie, Ver, Cou, Lö) VALUES ('', '1.0', 0, 0);
INSERT INTO register_up (Serie, Ver, Cou, Lö, CountD) VALUES ('TRIAL', '1.0', 30, 0, '2005-01-31');
