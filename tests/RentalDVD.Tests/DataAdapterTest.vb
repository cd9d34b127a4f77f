' Each test builds its database file from a shipped SQL schema and then drives a generated table
' adapter through three steps. First it inserts one row with Insert and reads it back with
' GetData. Then it adds a row to a DataTable and writes it with Update, expecting one affected
' row. Last it checks that GetData returns both keys in insertion order.
Imports Rental_DVD.RentalDataSetTableAdapters
Imports PKL_SQLite.Net_2._0
Imports PKL_SQLite.Net_2._0.DataSetSiswaTableAdapters

''' <summary>
''' Classes in the same xUnit collection run one after another, so these tests never run in parallel
''' with the other "Layar" tests.
''' </summary>
<Collection("Layar")>
Public Class DataAdapterTest
    ''' <summary>A fresh database file made from a schema at the path the adapter's connection string names.</summary>
    Private Shared Sub BuatDatabase(ByVal Lokasi As String, ByVal Skema As String)
        ' "DataSiswa.db" has no directory part, so GetDirectoryName gives "" and CreateDirectory
        ' is skipped.
        If IO.Path.GetDirectoryName(Lokasi) <> "" Then IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(Lokasi))
        ' Deleting the old file means the schema runs on an empty database, so rows left by an
        ' earlier run cannot change the counts or order asserted below.
        If IO.File.Exists(Lokasi) Then IO.File.Delete(Lokasi)
        Using Koneksi As New SQLiteConnection("Data Source=" & Lokasi)
            Koneksi.Open()
            Call New SQLiteCommand(IO.File.ReadAllText(Skema), Koneksi).ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub TabelDVD_InsertGetDataUpdate_DiDatabaseProgram()
        BuatDatabase("Database/DatabaseRental.db", "DatabaseRental.sql")
        Dim Adapter As New TabelDVDTableAdapter
        Assert.Equal(1, Adapter.Insert("KD-DVD-1", "Matrix", "Aksi", 3, Nothing, Nothing, 5000))
        Dim Tabel = Adapter.GetData()
        Assert.Equal("Matrix", Tabel.Rows(0)("NamaDVD"))

        ' The row loaded by GetData is Unchanged and this one is Added, so Update inserts only
        ' this row and returns 1.
        Tabel.Rows.Add("KD-DVD-2", "Titanic", "Drama", 1, Nothing, Nothing, 4000)
        Assert.Equal(1, Adapter.Update(Tabel))
        Assert.Equal({"KD-DVD-1", "KD-DVD-2"}, Adapter.GetData().Rows.Cast(Of DataRow)().Select(Function(b) CStr(b("KodeDVD"))).ToArray())
    End Sub

    <Fact>
    Public Sub Nilai_InsertGetDataUpdate()
        BuatDatabase("DataSiswa.db", "DataSiswa.sql")
        Dim Adapter As New NilaiTableAdapter
        Assert.Equal(1, Adapter.Insert(85, "1001"))
        ' The value comes back as a Long, so it is compared with 85L, because a boxed Integer 85
        ' would not equal it.
        Assert.Equal(85L, Adapter.GetData().Rows(0)("Nilai"))

        ' A new, empty typed table holds only the added row, so Update again inserts exactly one
        ' row.
        Dim Tabel As New DataSetSiswa.NilaiDataTable
        Tabel.Rows.Add(78, "1003")
        Assert.Equal(1, Adapter.Update(Tabel))
        Assert.Equal({"1001", "1003"}, Adapter.GetData().Rows.Cast(Of DataRow)().Select(Function(b) CStr(b("Nis"))).ToArray())
    End Sub
End Class
