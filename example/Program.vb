' Adds the category NAME [DESCRIPTION], then prints every category and every product, a line a row.
Module Program
    Sub Main(ByVal args() As String)
        Dim categories As New categoriesTableAdapter()
        categories.Insert(args(0), If(args.Length > 1, args(1), Nothing), Nothing)
        For Each row As System.Data.DataRow In categories.GetData().Rows
            Console.WriteLine(String.Join(vbTab, row.ItemArray))
        Next
        For Each row As System.Data.DataRow In New productsTableAdapter().GetData().Rows
            Console.WriteLine(String.Join(vbTab, row.ItemArray))
        Next
    End Sub
End Module
