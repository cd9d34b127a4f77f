-- Schema of the grades database read by NilaiTableAdapter.
CREATE TABLE Nilai (Nilai integer, Nis varchar(10));
