Option Strict Off
Option Explicit On


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class northwindDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.DataSetName = "northwindDataSet"
        Me.Tables.Add(New categoriesDataTable)
        Me.Tables.Add(New productsDataTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Shared Sub InitKey(ByVal table As Global.System.Data.DataTable, ByVal columnName As String)
        Dim column As Global.System.Data.DataColumn = table.Columns.Add(columnName, GetType(Integer))
        column.AutoIncrement = true
        column.AutoIncrementSeed = -1
        column.AutoIncrementStep = -1
        table.PrimaryKey = New Global.System.Data.DataColumn() {column}
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class categoriesDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("categories")
            InitKey(Me, "CategoryID")
            Me.Columns.Add("CategoryName", GetType(String))
            Me.Columns.Add("Description", GetType(String))
            Me.Columns.Add("Picture", GetType(Byte()))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class productsDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("products")
            InitKey(Me, "ProductID")
            Me.Columns.Add("ProductName", GetType(String))
            Me.Columns.Add("SupplierID", GetType(Integer))
            Me.Columns.Add("CategoryID", GetType(Integer))
            Me.Columns.Add("QuantityPerUnit", GetType(String))
            Me.Columns.Add("UnitPrice", GetType(String))
            Me.Columns.Add("UnitsInStock", GetType(Integer))
            Me.Columns.Add("UnitsOnOrder", GetType(Integer))
            Me.Columns.Add("ReorderLevel", GetType(Integer))
            Me.Columns.Add("Discontinued", GetType(Byte))
        End Sub
    End Class
End Class
