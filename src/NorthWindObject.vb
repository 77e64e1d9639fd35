' Wraps the database configured under "NorthwindConnectionString" and moves Northwind data between
' it and a typed data set. Lists are loaded through stored procedures. New orders are added
' locally with temporary keys, then saved by stored procedures whose parameters are discovered at
' run time and filled from the row's columns. Order details are saved by a data adapter whose
' commands come from a command builder. Every write runs on a transaction the caller supplies, so
' the caller opens its connection and commits or rolls back.
Imports Microsoft.Practices.EnterpriseLibrary.Data
Imports System.Data.Common

Public Class NorthWindObject
    Private db As Database

    ''' <summary>
    ''' Each read returns a new connection object from the database, for example for beginning the
    ''' transaction passed to the write methods.
    ''' </summary>
    Public ReadOnly Property Connection() As DbConnection
        Get
            Return db.CreateConnection
        End Get
    End Property

    Public Sub New()
        db = DatabaseFactory.CreateDatabase("NorthwindConnectionString")
    End Sub

    Public Sub LoadOrderList(ByVal ds As DataSetNorthWind)
        db.LoadDataSet("Proc_SelectAllOrderList", ds, New String() {"Orders"})
    End Sub

    Public Sub LoadCustomerList(ByVal ds As DataSetNorthWind)
        db.LoadDataSet("Proc_SelectAllCustomers", ds, New String() {"Customers"})
    End Sub

    Public Sub LoadProductList(ByVal ds As DataSetNorthWind)
        db.LoadDataSet("Proc_SelectAllProducts", ds, New String() {"Products"})
    End Sub

    Public Sub LoadEmployeeList(ByVal ds As DataSetNorthWind)
        db.LoadDataSet("Proc_SelectAllEmployees", ds, New String() {"Employees"})
    End Sub

    Public Sub LoadShipperList(ByVal ds As DataSetNorthWind)
        db.LoadDataSet("Proc_SelectAllShippers", ds, New String() {"Shippers"})
    End Sub

    Public Sub LoadOrderDetail(ByVal ds As DataSetNorthWind, ByVal orderID As Integer)
        ' Clearing first keeps details of a previously loaded order from staying beside the new
        ' order's rows.
        ds.Order_Details.Clear()
        db.LoadDataSet("Proc_SelectOrderDetail", ds, New String() {"Order Details"}, orderID)
    End Sub

    Public Function AddNewItem(ByVal ds As DataSetNorthWind) As DataSetNorthWind.OrdersRow
        Dim newRow As DataSetNorthWind.OrdersRow = ds.Orders.NewOrdersRow
        ' Until the database gives its key, a new order takes a key below zero and below every
        ' order the data set holds, so it clashes with none of them.
        Dim lowest As Object = ds.Orders.Compute("MIN(OrderID)", "")
        With newRow
            ' Example: with orders 10 and -2 present, MIN is -2, Math.Min(0, -2) is -2, and the
            ' new key is -3. An empty table gives DBNull, so the key is -1.
            .OrderID = If(IsDBNull(lowest), 0, Math.Min(0, CInt(lowest))) - 1
        End With
        ds.Orders.Rows.Add(newRow)
        Return newRow
    End Function

    Public Function InsertData(ByRef row As DataRow, ByVal ts As DbTransaction) As Integer
        ' Whatever first value the insert procedure returns is converted with CInt.
        Return CInt(ExecuteScalarTypedParam("Proc_InsertOrder", row, ts))
    End Function

    Public Function UpdateData(ByRef row As DataRow, ByVal ts As DbTransaction) As Boolean
        ' True only when the procedure reports at least one affected row.
        Return ExecuteNoneQueryTypedParam("Proc_UpdateOrder", row, ts) > 0
    End Function

    Protected Function ExecuteNoneQueryTypedParam(ByVal storeName As String, ByVal row As DataRow, ByVal ts As DbTransaction) As Integer
        Dim dbCmd As DbCommand = db.GetStoredProcCommand(storeName)
        db.DiscoverParameters(dbCmd)
        Dim p As DbParameter
        For Each p In dbCmd.Parameters
            If p.Direction <> ParameterDirection.ReturnValue Then
                ' Each parameter except the return value reads the row column named without "@":
                ' @OrderID reads row("OrderID"). A parameter with no matching column makes
                ' row.Item throw.
                p.Value = row.Item(p.ParameterName.Replace("@", ""))
            End If
        Next
        Return db.ExecuteNonQuery(dbCmd, ts)
    End Function

    Protected Function ExecuteScalarTypedParam(ByVal storeName As String, ByVal row As DataRow, ByVal ts As DbTransaction) As Object
        Dim dbCmd As DbCommand = db.GetStoredProcCommand(storeName)
        db.DiscoverParameters(dbCmd)
        Dim p As DbParameter
        For Each p In dbCmd.Parameters
            If p.Direction <> ParameterDirection.ReturnValue Then
                p.Value = row.Item(p.ParameterName.Replace("@", ""))
            End If
        Next
        Return db.ExecuteScalar(dbCmd, ts)
    End Function

    Public Function UpdateOrderDetailTable(ByVal table As DataTable, ByVal ts As DbTransaction) As Boolean
        Dim sqlSelect As String = "SELECT * FROM [Order Details]"
        With db
            'Tạo mới một sqlcommand để lấy dữ liệu
            Dim dbSelectCmd As DbCommand = .GetSqlStringCommand(sqlSelect)
            'Tạo mới một Dataadapter bắt buộc
            Dim da As DbDataAdapter = .GetDataAdapter
            'Gán command select vào trong dataadapte
            da.SelectCommand = dbSelectCmd
            'tạo ra commandBuilder
            Dim dbCmdBuilder As DbCommandBuilder = .DbProviderFactory.CreateCommandBuilder
            'update Conflict Option to overwrite original values when update
            dbCmdBuilder.ConflictOption = ConflictOption.OverwriteChanges
            'Gán dataadapter source vào trong commandbuilder
            dbCmdBuilder.DataAdapter = da
            ' The select command uses the transaction's connection, so the adapter's update runs
            ' inside the caller's transaction.
            dbSelectCmd.Connection = ts.Connection
            dbSelectCmd.Transaction = ts
            ' A table with no pending changes writes nothing, so this returns False.
            Return da.Update(table) > 0
        End With
    End Function

End Class
