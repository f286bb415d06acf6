''' <summary>
''' Shows order 10643's lines, inserts product 77 into it, shows them, deletes that line by order
''' and product, and shows the lines once more.
''' </summary>
Module Program
    ' Lists the lines of order 10643, inserts a line and deletes it again.
    Sub Main()
        Dim adapter As Object = New SQLExpress.NorthwindDataSetTableAdapters.Order_DetailsTableAdapter()
        PrintLines(adapter)
        ' Insert's arguments are order, product, unit price, quantity and discount, in that order;
        ' the row count it returns fills the message.
        Console.WriteLine("Inserted {0} line: product 77, 3 at 13.00, no discount", adapter.Insert(10643, 77, 13D, CShort(3), 0.0F))
        PrintLines(adapter)
        Console.WriteLine("Deleted {0} line: product 77", adapter.Delete(10643, 77))
        PrintLines(adapter)
    End Sub

    Sub PrintLines(ByVal adapter As Object)
        Dim lines As DataTable = adapter.GetData()
        Console.WriteLine("Order 10643:")
        ' Select filters the table that GetData returned, in memory, down to the lines of order
        ' 10643.
        For Each line As DataRow In lines.Select("OrderID = 10643")
            Console.WriteLine("  product {0}: {1} at {2:N2}, discount {3:P0}", line("ProductID"), line("Quantity"), line("UnitPrice"), line("Discount"))
        Next
    End Sub
End Module
