' Holds one SQLite connection, command, reader and adapter shared across the program. Koneksi
' points the connection at the bundled database file or at a path taken from settings.
Imports System.Data.SQLite
Module ModuleSQLite
#Region "Deklarasi SQLite"
    Public Conn As New SQLite.SQLiteConnection
    Public Query As New SQLite.SQLiteCommand
    Public DR As SQLite.SQLiteDataReader
    Public DA As New SQLite.SQLiteDataAdapter
#End Region

#Region "Koneksi Database"
    Public Sub Koneksi()
        If My.Settings.LokasiDatabase = "Default Database" Then Conn.ConnectionString = "Data Source =" & Application.StartupPath & "\Database\DatabaseRental.db" Else Conn.ConnectionString = "Data Source =" & My.Settings.LokasiDatabase
        ' If Open fails, the error only appears in a message box and Conn stays closed.
        Try
            Conn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
#End Region
End Module
