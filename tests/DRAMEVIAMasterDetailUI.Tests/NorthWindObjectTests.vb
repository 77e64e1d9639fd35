Imports System.Data.Common

''' <summary>The data layer's rules that saving rests on.</summary>
Public Class NorthWindObjectTests
    <Fact>
    Public Sub UpdatingAMissingOrderReturnsFalseAndWritesNothing()
        Dim data As New NorthWindObject()
        Dim ds As New DataSetNorthWind()
        data.LoadOrderList(ds)
        Dim row As DataRow = ds.Orders.Rows.Find(10248)
        ' The row's key can be changed only once the column's ReadOnly flag is cleared, and 999999
        ' points the update at an order the database does not hold.
        ds.Orders.OrderIDColumn.ReadOnly = False
        row("OrderID") = 999999
        Using connection As DbConnection = data.Connection
            connection.Open()
            Using transaction As DbTransaction = connection.BeginTransaction()
                Assert.False(data.UpdateData(row, transaction))
                ' The transaction is committed after the False return, so the count below shows
                ' that nothing written under the missing key was kept.
                transaction.Commit()
            End Using
        End Using
        Assert.Equal(0, Count("SELECT COUNT(*) FROM Orders WHERE OrderID = 999999"))
    End Sub

    <Fact>
    Public Sub AParameterWithNoColumnOfItsNameThrows()
        Dim data As New NorthWindObject()
        Dim ds As New DataSetNorthWind()
        data.LoadOrderList(ds)
        Dim row As DataRow = ds.Orders.Rows.Find(10248)
        ' With ShipCountry gone, UpdateData meets a parameter that no column of the row can fill.
        ' The transaction is never committed, so disposing it rolls back anything written.
        ds.Orders.Columns.Remove("ShipCountry")
        Using connection As DbConnection = data.Connection
            connection.Open()
            Using transaction As DbTransaction = connection.BeginTransaction()
                Assert.Throws(Of ArgumentException)(Function() data.UpdateData(row, transaction))
            End Using
        End Using
    End Sub
End Class
