Option Strict Off
Option Explicit On

Namespace Global.PKL_SQLite.Net_2._0

    '''<summary>
    '''The grades DataSet: one table, Nilai (Nilai, Nis).
    '''</summary>
    Partial Public Class DataSetSiswa
        Inherits Global.System.Data.DataSet

        Public Sub New()
            MyBase.New()
            Me.DataSetName = "DataSetSiswa"
            Me.Tables.Add(New NilaiDataTable())
        End Sub

        Partial Public Class NilaiDataTable
            Inherits Global.System.Data.DataTable

            Public Sub New()
                MyBase.New("Nilai")
                Me.Columns.Add("Nilai", GetType(Long))
                Me.Columns.Add("Nis", GetType(String))
            End Sub
        End Class
    End Class
End Namespace
