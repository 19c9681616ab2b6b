''' <summary>
''' Tests the products table adapter against the shared database, each test adding a product named
''' "t" plus a whole GUID and finding it again by that name. Insert takes the name and eight
''' optional values, with Nothing stored as NULL. Update and Delete also take the row's original
''' values, and a change happens only when these match the stored row, NULL included. Saving a
''' filled table through a data set writes both edited and new rows.
''' </summary>
Public Class ProductsTests
    Private ReadOnly adapter As New productsTableAdapter()

    ' Adds a product of its own name with every optional value NULL; returns its row as read back.
    Private Function AddProduct() As DataRow
        Dim name As String = "t" & Guid.NewGuid().ToString("N")
        ' Nothing for each of the eight optional values leaves every one of those columns NULL.
        Assert.Equal(1, adapter.Insert(name, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        Return Find(adapter.GetData(), name)
    End Function

    Private Shared Function Find(ByVal table As DataTable, ByVal name As String) As DataRow
        ' Quoting the name into the filter works because test names hold only "t" and hex digits.
        Return table.Select("ProductName = '" & name & "'").SingleOrDefault()
    End Function

    <Fact>
    Public Sub InsertStoresNothingAsNullAndNeedsAName()
        Dim row As DataRow = AddProduct()
        For Each column As String In {"SupplierID", "CategoryID", "QuantityPerUnit", "UnitPrice", "UnitsInStock", "UnitsOnOrder", "ReorderLevel", "Discontinued"}
            Assert.True(row.IsNull(column), column)
        Next
        ' A missing name is refused with an ArgumentNullException even when the other values are
        ' given.
        Assert.Throws(Of ArgumentNullException)(Function() adapter.Insert(Nothing, 1, 1, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
    End Sub

    <Fact>
    Public Sub UpdateMatchesNullOriginalsThroughTheIsNullFlags()
        Dim row As DataRow = AddProduct()
        Dim id As Integer = CInt(row("ProductID"))
        Dim name As String = CStr(row("ProductName"))
        ' The first nine arguments are the new values and the rest are originals; the original
        ' SupplierID 7 does not match the stored NULL, so 0 rows change.
        Assert.Equal(0, adapter.Update(name, 1, 2, "12 boxes", "18.5", 39, 0, 10, 1, id, name, 7, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        Assert.Equal(1, adapter.Update(name, 1, 2, "12 boxes", "18.5", 39, 0, 10, 1, id, name, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        row = Find(adapter.GetData(), name)
        ' Values come back in column order, with the price read as the string "18.5000" and
        ' Discontinued as a Byte.
        Assert.Equal(New Object() {id, name, 1, 2, "12 boxes", "18.5000", 39, 0, 10, CByte(1)}, row.ItemArray)
    End Sub

    <Fact>
    Public Sub DeleteMatchesNullOriginalsThroughTheIsNullFlags()
        Dim row As DataRow = AddProduct()
        Dim id As Integer = CInt(row("ProductID"))
        Dim name As String = CStr(row("ProductName"))
        ' The original UnitPrice "18.5" does not match the stored NULL, so this Delete removes
        ' nothing.
        Assert.Equal(0, adapter.Delete(id, name, Nothing, Nothing, Nothing, "18.5", Nothing, Nothing, Nothing, Nothing))
        Assert.Equal(1, adapter.Delete(id, name, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        Assert.Null(Find(adapter.GetData(), name))
    End Sub

    <Fact>
    Public Sub UpdateDataSetSavesAChangedAndAnAddedRow()
        Dim name As String = CStr(AddProduct()("ProductName"))
        Dim dataSet As New northwindDataSet()
        ' The table is taken from the data set so that Update(dataSet) saves its changes.
        Dim table As northwindDataSet.productsDataTable = CType(dataSet.Tables("products"), northwindDataSet.productsDataTable)
        adapter.Fill(table)
        Find(table, name)("UnitsInStock") = 5
        Dim row As DataRow = table.NewRow()
        row("ProductName") = name & "b"
        table.Rows.Add(row)
        ' The edited row and the added row make two saved rows.
        Assert.Equal(2, adapter.Update(dataSet))
        Dim saved As DataTable = adapter.GetData()
        Assert.Equal(5, Find(saved, name)("UnitsInStock"))
        ' The added row now holds the ProductID that the database gave it.
        Assert.Equal(Find(saved, name & "b")("ProductID"), row("ProductID"))
    End Sub
End Class
