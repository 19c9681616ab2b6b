Option Strict Off
Option Explicit On


'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public Class categoriesTableAdapter
    Inherits Global.System.ComponentModel.Component

    Private WithEvents _adapter As Global.MySql.Data.MySqlClient.MySqlDataAdapter

    Private _connection As Global.MySql.Data.MySqlClient.MySqlConnection

    Private _transaction As Global.MySql.Data.MySqlClient.MySqlTransaction

    Private _commandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand

    Private _clearBeforeFill As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New
        Me.ClearBeforeFill = true
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Friend ReadOnly Property Adapter() As Global.MySql.Data.MySqlClient.MySqlDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Property Connection() As Global.MySql.Data.MySqlClient.MySqlConnection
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
                    CType(Me.CommandCollection(i),Global.MySql.Data.MySqlClient.MySqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Property Transaction() As Global.MySql.Data.MySqlClient.MySqlTransaction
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

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected ReadOnly Property CommandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitAdapter()
        Me._adapter = New Global.MySql.Data.MySqlClient.MySqlDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "categories"
        tableMapping.ColumnMappings.Add("CategoryID", "CategoryID")
        tableMapping.ColumnMappings.Add("CategoryName", "CategoryName")
        tableMapping.ColumnMappings.Add("Description", "Description")
        tableMapping.ColumnMappings.Add("Picture", "Picture")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.Connection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM `northwind`.`categories` WHERE ((`CategoryID` = @Original_CategoryID"& _ 
            ") AND (`CategoryName` = @Original_CategoryName) AND ((@IsNull_Picture = 1 AND `P"& _ 
            "icture` IS NULL) OR (`Picture` = @Original_Picture)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Dim param As Global.MySql.Data.MySqlClient.MySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_CategoryID"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "CategoryID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_CategoryName"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "CategoryName"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_Picture"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Picture"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_Picture"
        param.DbType = Global.System.Data.DbType.[Object]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Blob
        param.IsNullable = true
        param.SourceColumn = "Picture"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        Me._adapter.InsertCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO `northwind`.`categories` (`CategoryName`, `Description`, `Picture`) VA"& _ 
            "LUES (@CategoryName, @Description, @Picture)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@CategoryName"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "CategoryName"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Description"
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Text
        param.IsNullable = true
        param.SourceColumn = "Description"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Picture"
        param.DbType = Global.System.Data.DbType.[Object]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Blob
        param.IsNullable = true
        param.SourceColumn = "Picture"
        Me._adapter.InsertCommand.Parameters.Add(param)
        Me._adapter.UpdateCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.Connection
        Me._adapter.UpdateCommand.CommandText = "UPDATE `northwind`.`categories` SET `CategoryName` = @CategoryName, `Description`"& _ 
            " = @Description, `Picture` = @Picture WHERE ((`CategoryID` = @Original_CategoryI"& _ 
            "D) AND (`CategoryName` = @Original_CategoryName) AND ((@IsNull_Picture = 1 AND `"& _ 
            "Picture` IS NULL) OR (`Picture` = @Original_Picture)))"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@CategoryName"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "CategoryName"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Description"
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Text
        param.IsNullable = true
        param.SourceColumn = "Description"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Picture"
        param.DbType = Global.System.Data.DbType.[Object]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Blob
        param.IsNullable = true
        param.SourceColumn = "Picture"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_CategoryID"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "CategoryID"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_CategoryName"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "CategoryName"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_Picture"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "Picture"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_Picture"
        param.DbType = Global.System.Data.DbType.[Object]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Blob
        param.IsNullable = true
        param.SourceColumn = "Picture"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitConnection()
        Me._connection = New Global.MySql.Data.MySqlClient.MySqlConnection()
        Me._connection.ConnectionString = Global.MySQL_RAD.northwindDataSetTableAdapters.My.MySettings.Default.northwindConnectionString
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.MySql.Data.MySqlClient.MySqlCommand(0) {}
        Me._commandCollection(0) = New Global.MySql.Data.MySqlClient.MySqlCommand()
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "SELECT `CategoryID`, `CategoryName`, `Description`, `Picture` FROM `northwind`.`ca"& _ 
            "tegories`"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Overridable Function Fill(ByVal dataTable As northwindDataSet.categoriesDataTable) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Overloads Overridable Function GetData() As northwindDataSet.categoriesDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As northwindDataSet.categoriesDataTable = New northwindDataSet.categoriesDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataTable As northwindDataSet.categoriesDataTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataSet As northwindDataSet) As Integer
        Return Me.Adapter.Update(dataSet, "categories")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(dataRows)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Overloads Overridable Function Delete(ByVal Original_CategoryID As Integer, ByVal Original_CategoryName As String, ByVal Original_Picture As Object) As Integer
        Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_CategoryID,Integer)
        If (Original_CategoryName Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_CategoryName")
        Else
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_CategoryName,String)
        End If
        If (Original_Picture Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Picture,Object)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
        If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overloads Overridable Function Insert(ByVal CategoryName As String, ByVal Description As String, ByVal Picture As Object) As Integer
        If (CategoryName Is Nothing) Then
            Throw New Global.System.ArgumentNullException("CategoryName")
        Else
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(CategoryName,String)
        End If
        If (Description Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Description,String)
        End If
        If (Picture Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Picture,Object)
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

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Overridable Function Update(ByVal CategoryName As String, ByVal Description As String, ByVal Picture As Object, ByVal Original_CategoryID As Integer, ByVal Original_CategoryName As String, ByVal Original_Picture As Object) As Integer
        If (CategoryName Is Nothing) Then
            Throw New Global.System.ArgumentNullException("CategoryName")
        Else
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CategoryName,String)
        End If
        If (Description Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Description,String)
        End If
        If (Picture Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Picture,Object)
        End If
        Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Original_CategoryID,Integer)
        If (Original_CategoryName Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_CategoryName")
        Else
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Original_CategoryName,String)
        End If
        If (Original_Picture Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_Picture,Object)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
        If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.UpdateCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function

    '''<summary>
    '''Gives a row that was inserted the CategoryID that the database generated for it.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub _adapter_RowUpdated(ByVal sender As Object, ByVal e As Global.MySql.Data.MySqlClient.MySqlRowUpdatedEventArgs) Handles _adapter.RowUpdated
        If ((e.StatementType = Global.System.Data.StatementType.Insert) AndAlso (e.RecordsAffected = 1)) Then
            e.Row("CategoryID") = e.Command.LastInsertedId
        End If
    End Sub
End Class
