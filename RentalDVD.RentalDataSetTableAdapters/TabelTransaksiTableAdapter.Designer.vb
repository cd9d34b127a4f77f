
'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public Class TabelTransaksiTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    Private WithEvents _adapter As Global.System.Data.SQLite.SQLiteDataAdapter
    
    Private _connection As Global.System.Data.SQLite.SQLiteConnection
    
    Private _transaction As Global.System.Data.SQLite.SQLiteTransaction
    
    Private _commandCollection() As Global.System.Data.SQLite.SQLiteCommand
    
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.ClearBeforeFill = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Friend ReadOnly Property Adapter() As Global.System.Data.SQLite.SQLiteDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Property Connection() As Global.System.Data.SQLite.SQLiteConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            Me._connection = value
            If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                Me.Adapter.InsertCommand.Connection = value
            End If
            If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                Me.Adapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                Me.Adapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    CType(Me.CommandCollection(i),Global.System.Data.SQLite.SQLiteCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Property Transaction() As Global.System.Data.SQLite.SQLiteTransaction
        Get
            Return Me._transaction
        End Get
        Set
            Me._transaction = value
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                Me.CommandCollection(i).Transaction = Me._transaction
                i = (i + 1)
            Loop
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                Me.Adapter.DeleteCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                Me.Adapter.InsertCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing)  _
                        AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                Me.Adapter.UpdateCommand.Transaction = Me._transaction
            End If
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected ReadOnly Property CommandCollection() As Global.System.Data.SQLite.SQLiteCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitAdapter()
        Me._adapter = New Global.System.Data.SQLite.SQLiteDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "TabelTransaksi"
        tableMapping.ColumnMappings.Add("KodeTransaksi", "KodeTransaksi")
        tableMapping.ColumnMappings.Add("KodeMember", "KodeMember")
        tableMapping.ColumnMappings.Add("KodeDVD", "KodeDVD")
        tableMapping.ColumnMappings.Add("HargaPinjam", "HargaPinjam")
        tableMapping.ColumnMappings.Add("TanggalPinjam", "TanggalPinjam")
        tableMapping.ColumnMappings.Add("JumlahPinjam", "JumlahPinjam")
        tableMapping.ColumnMappings.Add("LamaPinjam", "LamaPinjam")
        tableMapping.ColumnMappings.Add("TanggalKembali", "TanggalKembali")
        tableMapping.ColumnMappings.Add("Denda", "Denda")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [TabelTransaksi] ([KodeTransaksi], [KodeMember], [KodeDVD], [HargaPin"& _ 
            "jam], [TanggalPinjam], [JumlahPinjam], [LamaPinjam], [TanggalKembali], [Denda]) V"& _ 
            "ALUES (@KodeTransaksi, @KodeMember, @KodeDVD, @HargaPinjam, @TanggalPinjam, @Jum"& _ 
            "lahPinjam, @LamaPinjam, @TanggalKembali, @Denda)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@KodeTransaksi"
        param.DbType = Global.System.Data.DbType.[String]
        param.SourceColumn = "KodeTransaksi"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@KodeMember"
        param.DbType = Global.System.Data.DbType.[String]
        param.SourceColumn = "KodeMember"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@KodeDVD"
        param.DbType = Global.System.Data.DbType.[String]
        param.SourceColumn = "KodeDVD"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@HargaPinjam"
        param.DbType = Global.System.Data.DbType.Int64
        param.DbType = Global.System.Data.DbType.Int64
        param.SourceColumn = "HargaPinjam"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@TanggalPinjam"
        param.DbType = Global.System.Data.DbType.[String]
        param.SourceColumn = "TanggalPinjam"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@JumlahPinjam"
        param.DbType = Global.System.Data.DbType.Int64
        param.DbType = Global.System.Data.DbType.Int64
        param.SourceColumn = "JumlahPinjam"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@LamaPinjam"
        param.DbType = Global.System.Data.DbType.[String]
        param.SourceColumn = "LamaPinjam"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@TanggalKembali"
        param.DbType = Global.System.Data.DbType.[String]
        param.SourceColumn = "TanggalKembali"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.System.Data.SQLite.SQLiteParameter()
        param.ParameterName = "@Denda"
        param.DbType = Global.System.Data.DbType.Int64
        param.DbType = Global.System.Data.DbType.Int64
        param.SourceColumn = "Denda"
        Me._adapter.InsertCommand.Parameters.Add(param)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
        Me._connection.ConnectionString = My.MySettings.Default.DatabaseRentalConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "SELECT [KodeTransaksi], [KodeMember], [KodeDVD], [HargaPinjam], [TanggalPinjam], "& _ 
            "[JumlahPinjam], [LamaPinjam], [TanggalKembali], [Denda] FROM [TabelTransaksi]"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Overridable Function Fill(ByVal dataTable As RentalDataSet.TabelTransaksiDataTable) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Overloads Overridable Function GetData() As RentalDataSet.TabelTransaksiDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As RentalDataSet.TabelTransaksiDataTable = New RentalDataSet.TabelTransaksiDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataTable As RentalDataSet.TabelTransaksiDataTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataSet As RentalDataSet) As Integer
        Return Me.Adapter.Update(dataSet, "TabelTransaksi")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overloads Overridable Function Insert(ByVal KodeTransaksi As String, ByVal KodeMember As String, ByVal KodeDVD As String, ByVal HargaPinjam As Global.System.Nullable(Of Long), ByVal TanggalPinjam As String, ByVal JumlahPinjam As Global.System.Nullable(Of Long), ByVal LamaPinjam As String, ByVal TanggalKembali As String, ByVal Denda As Global.System.Nullable(Of Long)) As Integer
        If (KodeTransaksi Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(KodeTransaksi,String)
        End If
        If (KodeMember Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(KodeMember,String)
        End If
        If (KodeDVD Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(KodeDVD,String)
        End If
        If (HargaPinjam.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(HargaPinjam.Value,Long)
        Else
            Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        End If
        If (TanggalPinjam Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(TanggalPinjam,String)
        End If
        If (JumlahPinjam.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(JumlahPinjam.Value,Long)
        Else
            Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        End If
        If (LamaPinjam Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(LamaPinjam,String)
        End If
        If (TanggalKembali Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(TanggalKembali,String)
        End If
        If (Denda.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Denda.Value,Long)
        Else
            Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
        If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
End Class
