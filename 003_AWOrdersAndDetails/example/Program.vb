''' <summary>
''' Fills orders and their lines into one data set with the top-1000 fill queries, then prints each
''' order with its lines beneath it; the lines come through the data set's relation from header to
''' detail, so each line prints under its own order.
''' </summary>
Module Program
    ' Fills the newest orders and their lines, and prints them.
    Sub Main()
        Dim ds As New AdventureWorksDataSet()
        Call New SalesOrderHeaderTableAdapter().FillTop1000Headers(ds.SalesOrderHeader)
        Call New SalesOrderDetailTableAdapter().FillTop1000Details(ds.SalesOrderDetail)
        For Each order As AdventureWorksDataSet.SalesOrderHeaderRow In ds.SalesOrderHeader
            Console.WriteLine("Order {0} of {1:d}: total due {2:N2}", order.SalesOrderID, order.OrderDate, order.TotalDue)
            For Each line As AdventureWorksDataSet.SalesOrderDetailRow In order.GetSalesOrderDetailRows()
                Console.WriteLine("  line {0}: {1} x product {2} at {3:N2} = {4:N2}", line.LineNumber, line.OrderQty, line.ProductID, line.UnitPrice, line.LineTotal)
            Next
        Next
    End Sub
End Module
