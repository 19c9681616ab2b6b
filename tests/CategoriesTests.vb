' The tests share one database: they do not run in parallel.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class CategoriesTests
    Private ReadOnly adapter As New categoriesTableAdapter()

    ' A category name of its own for each row a test makes (the column holds 15 characters).
    Private Shared Function NewName() As String
        ' "t" plus the first 12 hex digits of a GUID makes 13 characters, within the 15 the column
        ' holds and unique enough that tests never see each other's rows.
        Return "t" & Guid.NewGuid().ToString("N").Substring(0, 12)
    End Function

    Private Function AddCategory() As String
        Dim name As String = NewName()
        ' Insert returns the count of rows written, so 1 shows that the database took exactly the
        ' one new category.
        Assert.Equal(1, adapter.Insert(name, Nothing, Nothing))
        Return name
    End Function

    Private Shared Function Find(ByVal table As DataTable, ByVal name As String) As DataRow
        ' SingleOrDefault gives Nothing when no row has the name and throws when two do, so the
        ' names from NewName must stay unique.
        Return table.Select("CategoryName = '" & name & "'").SingleOrDefault()
    End Function

    Private Function IdOf(ByVal name As String) As Integer
        ' The whole table is read back to learn the key that the database gave the row; a name
        ' that is not there fails here on indexing Nothing.
        Return CInt(Find(adapter.GetData(), name)("CategoryID"))
    End Function

    <Fact>
    Public Sub InsertedRowIsReadBackByGetData()
        Dim name As String = NewName()
        Assert.Equal(1, adapter.Insert(name, "Sweet things", New Byte() {1, 2, 3}))
        Dim row As DataRow = Find(adapter.GetData(), name)
        Assert.Equal("Sweet things", row("Description"))
        ' Assert.Equal compares the two arrays element by element, so the picture bytes must come
        ' back unchanged.
        Assert.Equal(New Byte() {1, 2, 3}, CType(row("Picture"), Byte()))
    End Sub

    <Fact>
    Public Sub InsertWithoutNameThrows()
        Assert.Throws(Of ArgumentNullException)(Function() adapter.Insert(Nothing, "no name", Nothing))
    End Sub

    <Fact>
    Public Sub UpdateChangesTheRowOnlyWhenTheOriginalsMatch()
        Dim name As String = AddCategory()
        Dim id As Integer = IdOf(name)
        ' The last three arguments are the originals checked against the stored row; "stale" does
        ' not match the real name, so nothing changes and 0 comes back.
        Assert.Equal(0, adapter.Update(name, "changed", Nothing, id, "stale", Nothing))
        Assert.Equal(1, adapter.Update(name, "changed", Nothing, id, name, Nothing))
        Assert.Equal("changed", Find(adapter.GetData(), name)("Description"))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheRowOnlyWhenTheOriginalsMatch()
        Dim name As String = AddCategory()
        Dim id As Integer = IdOf(name)
        ' The original picture {9} does not match the stored NULL picture, while Nothing does, so
        ' only the second Delete removes the row.
        Assert.Equal(0, adapter.Delete(id, name, New Byte() {9}))
        Assert.Equal(1, adapter.Delete(id, name, Nothing))
        Assert.Null(Find(adapter.GetData(), name))
    End Sub

    <Fact>
    Public Sub UpdateTableSavesAddedChangedAndDeletedRows()
        Dim changed As String = AddCategory()
        Dim deleted As String = AddCategory()
        Dim added As String = NewName()
        Dim table As New northwindDataSet.categoriesDataTable()
        adapter.Fill(table)
        Find(table, changed)("Description") = "edited"
        Find(table, deleted).Delete()
        Dim row As DataRow = table.NewRow()
        row("CategoryName") = added
        table.Rows.Add(row)
        ' One edited, one deleted and one added row make three rows saved.
        Assert.Equal(3, adapter.Update(table))
        Dim saved As DataTable = adapter.GetData()
        Assert.Equal("edited", Find(saved, changed)("Description"))
        Assert.Null(Find(saved, deleted))
        ' After saving, the added row holds the key that the database gave it, the same one
        ' GetData reads.
        Assert.Equal(Find(saved, added)("CategoryID"), row("CategoryID"))
        ' Update accepted the earlier changes, so only this edit is pending and exactly one row is
        ' saved.
        row("Description") = "added, then edited"
        Assert.Equal(1, adapter.Update(table))
    End Sub

    <Fact>
    Public Sub UpdateRowSavesThatRow()
        Dim name As String = AddCategory()
        Dim row As DataRow = Find(adapter.GetData(), name)
        row("Description") = "one row"
        Assert.Equal(1, adapter.Update(row))
        Assert.Equal("one row", Find(adapter.GetData(), name)("Description"))
    End Sub

    <Fact>
    Public Sub UpdateTableOfARowChangedMeanwhileThrows()
        Dim name As String = AddCategory()
        Dim table As New northwindDataSet.categoriesDataTable()
        adapter.Fill(table)
        Dim row As DataRow = Find(table, name)
        Dim other As New categoriesTableAdapter()
        ' A second adapter renames the row, so the originals kept in the filled table no longer
        ' match the database.
        Assert.Equal(1, other.Update(name & "2", Nothing, Nothing, CInt(row("CategoryID")), name, Nothing))
        row("Description") = "too late"
        ' When the row's originals match nothing, Update affects no row and reports a
        ' DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(table))
    End Sub

    <Fact>
    Public Sub ClearBeforeFillDecidesWhetherRowsGoneFromTheDatabaseStay()
        Dim name As String = AddCategory()
        Dim table As New northwindDataSet.categoriesDataTable()
        adapter.Fill(table)
        Assert.Equal(1, adapter.Delete(IdOf(name), name, Nothing))
        ' Without clearing, Fill merges into the rows already held, so the row deleted from the
        ' database stays in the table.
        adapter.ClearBeforeFill = False
        adapter.Fill(table)
        Assert.NotNull(Find(table, name))
        adapter.ClearBeforeFill = True
        ' Clearing first leaves only the rows the database still has.
        adapter.Fill(table)
        Assert.Null(Find(table, name))
    End Sub
End Class
