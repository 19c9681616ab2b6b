' Adds the category NAME [DESCRIPTION], then prints every category and every product, a line a row.
Module Program
    Sub Main(ByVal args() As String)
        Dim categories As New categoriesTableAdapter()
        categories.Insert(args(0), If(args.Length > 1, args(1), Nothing), Nothing)
        For Each table As System.Data.DataTable In {categories.GetData(), New productsTableAdapter().GetData()}
            For Each row As System.Data.DataRow In table.Rows
                Console.WriteLine(String.Join(vbTab, row.ItemArray))
            Next
        Next
    End Sub
End Module
