-- data.mdb: the student's exams. Column order matters: ModificaCdL inserts by position.
CREATE TABLE Personal (ID INTEGER PRIMARY KEY, Esame TEXT, Voto INTEGER, Crediti INTEGER, Anno INTEGER);
