-- Schema of the program's database, Database\DatabaseRental.db; columns as RentalDataSet declares them.
CREATE TABLE TabelDVD (KodeDVD varchar(10), NamaDVD varchar(60), KategoriDVD varchar(30), JumlahDVD integer, CoverDVD blob, PreviewDVD blob, HargaDVD integer);
CREATE TABLE TabelKategori (IDKategori varchar(10), NamaKategori varchar(30));
CREATE TABLE TabelMember (KodeMember varchar(10), NamaMember varchar(60), TglDaftar varchar(10), AlamatMember varchar(120), FotoMember blob, NoTelp varchar(15));
CREATE TABLE TabelTransaksi (KodeTransaksi varchar(10), KodeMember varchar(10), KodeDVD varchar(10), HargaPinjam integer, TanggalPinjam varchar(20), JumlahPinjam integer, LamaPinjam text, TanggalKembali varchar(20), Denda integer);
CREATE TABLE TabelUser (IDUser varchar(10), NamaUser varchar(30), Password varchar(20), HakAkses text, FotoUser blob);
CREATE VIEW ViewReportTransaksi AS SELECT TabelTransaksi.KodeTransaksi, TabelMember.KodeMember, TabelMember.NamaMember, TabelTransaksi.TanggalPinjam, TabelTransaksi.LamaPinjam, TabelTransaksi.HargaPinjam, TabelTransaksi.TanggalKembali, TabelTransaksi.Denda, TabelTransaksi.JumlahPinjam, TabelDVD.KodeDVD, TabelDVD.NamaDVD FROM TabelTransaksi INNER JOIN TabelMember ON TabelMember.KodeMember = TabelTransaksi.KodeMember INNER JOIN TabelDVD ON TabelDVD.KodeDVD = TabelTransaksi.KodeDVD;
INSERT INTO TabelUser (IDUser, NamaUser, Password, HakAkses) VALUES ('USR-DVD-1', 'Ixnorio', 'pass', 'Administrator');
