''' <summary>
''' Rebuilds DataSiswa.db from the DataSiswa.sql script, then stores three grades through the table
''' adapter and prints every stored row.
''' </summary>
Module Contoh
    Sub Main()
        ' NilaiTableAdapter reads DataSiswa.db in the current folder (its SqLiteConnectionString).
        If IO.File.Exists("DataSiswa.db") Then IO.File.Delete("DataSiswa.db")
        Using Conn As New SQLiteConnection("Data Source=DataSiswa.db")
            Conn.Open()
            ' The whole script runs as one command, so it may hold several statements that build
            ' the schema.
            Using Cmd As New SQLiteCommand(IO.File.ReadAllText("DataSiswa.sql"), Conn)
                Cmd.ExecuteNonQuery()
            End Using
        End Using

        Dim Adapter As New NilaiTableAdapter
        Adapter.Insert(85, "1001")
        Adapter.Insert(90, "1002")
        Dim Tabel As New DataSetSiswa.NilaiDataTable
        Tabel.Rows.Add(78, "1003")
        ' The row added to Tabel is in the Added state, so Update writes it as an insert.
        Adapter.Update(Tabel)

        For Each Baris As DataRow In Adapter.GetData().Rows
            Console.WriteLine("Nis {0} : Nilai {1}", Baris("Nis"), Baris("Nilai"))
        Next
    End Sub
End Module
