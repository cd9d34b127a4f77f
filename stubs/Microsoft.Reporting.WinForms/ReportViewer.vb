' Stand-in for Microsoft.Reporting.WinForms, which no package registry serves. The report renderer
' is not rebuilt: RefreshReport reads the .rdlc at ReportPath and shows in a grid the fields that
' its DataSet declares, taken from the ReportDataSource of the same name.

Public Enum DisplayMode
    Normal
    PrintLayout
End Enum

Public Class ReportDataSource
    Public Sub New(ByVal name As String, ByVal value As Object)
        Me.Name = name
        Me.Value = value
    End Sub
    Public Property Name As String
    Public Property Value As Object
End Class

Public Class LocalReport
    Public Property ReportPath As String
    Public ReadOnly Property DataSources As New System.Collections.ObjectModel.Collection(Of ReportDataSource)
End Class

Public Class ReportViewer
    Inherits UserControl
    Private ReadOnly Grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}
    Public Sub New()
        Controls.Add(Grid)
    End Sub
    Public ReadOnly Property LocalReport As New LocalReport
    Public Property DisplayMode As DisplayMode
    ''' <summary>
    ''' This stub only stores the mode. The real viewer switches to print layout rendering.
    ''' </summary>
    Public Sub SetDisplayMode(ByVal mode As DisplayMode)
        DisplayMode = mode
    End Sub
    Public Sub RefreshReport()
        Dim Laporan As New DataTable
        Dim Rdlc As XDocument = XDocument.Load(LocalReport.ReportPath)
        Dim Ns As XNamespace = Rdlc.Root.Name.Namespace
        For Each DataSet As XElement In Rdlc.Descendants(Ns + "DataSet")
            Dim Nama As String = DataSet.Attribute("Name").Value
            Dim Fields = DataSet.Descendants(Ns + "Field").Select(Function(f) f.Element(Ns + "DataField").Value).ToList()
            For Each Field As String In Fields
                Laporan.Columns.Add(Field)
            Next
            Dim Sumber As ReportDataSource = LocalReport.DataSources.FirstOrDefault(Function(d) d.Name = Nama)
            If Sumber IsNot Nothing Then
                ' The value must be a DataTable here, while the real class also accepts other data
                ' sources.
                For Each Baris As DataRow In CType(Sumber.Value, DataTable).Rows
                    Laporan.Rows.Add(Fields.Select(Function(f) Baris(f)).ToArray())
                Next
            End If
        Next
        Grid.DataSource = Laporan
    End Sub
End Class
