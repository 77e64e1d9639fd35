''' <summary>
''' The typed dataset of the Northwind tables that the order list and the order detail dialog
''' show: orders, their lines, and the customer, employee, shipper and product lists.
''' </summary>
Public Class DataSetNorthWind
    Inherits DataSet

    ''' <summary>
    ''' The orders table is created once in the constructor and handed out through Orders; the
    ''' relation at the end of the constructor reads its OrderID column, so it must exist before
    ''' that.
    ''' </summary>
    Private ReadOnly m_tableOrders As OrdersDataTable
    Private ReadOnly m_tableOrder_Details As Order_DetailsDataTable

    ''' <summary>
    ''' Builds the tables in a fixed order: first the two typed tables, whose columns the closing
    ''' relation needs, then the four plain lookup tables through AddTable, each keyed on its own
    ''' ID.
    ''' </summary>
    Public Sub New()
        DataSetName = "DataSetNorthWind"
        m_tableOrders = New OrdersDataTable()
        m_tableOrder_Details = New Order_DetailsDataTable()
        Tables.Add(m_tableOrders)
        Tables.Add(m_tableOrder_Details)
        AddTable("Customers", "CustomerID", GetType(String), "CompanyName", "ContactName", "ContactTitle", "Address", "City", _
                 "Region", "PostalCode", "Country", "Phone", "Fax")
        ' AddTable types every column after the key as String, so the employees' dates, photo
        ' bytes and ReportsTo number are added here with their own types, keeping the column order
        ' as listed.
        With AddTable("Employees", "EmployeeID", GetType(Integer), "LastName", "FirstName", "Title", "TitleOfCourtesy")
            .Columns.Add("BirthDate", GetType(Date))
            .Columns.Add("HireDate", GetType(Date))
            For Each name As String In New String() {"Address", "City", "Region", "PostalCode", "Country", "HomePhone", "Extension"}
                .Columns.Add(name, GetType(String))
            Next
            .Columns.Add("Photo", GetType(Byte()))
            .Columns.Add("Notes", GetType(String))
            .Columns.Add("ReportsTo", GetType(Integer))
            .Columns.Add("PhotoPath", GetType(String))
        End With
        AddTable("Shippers", "ShipperID", GetType(Integer), "CompanyName", "Phone")
        With AddTable("Products", "ProductID", GetType(Integer), "ProductName")
            .Columns.Add("SupplierID", GetType(Integer))
            .Columns.Add("CategoryID", GetType(Integer))
            .Columns.Add("QuantityPerUnit", GetType(String))
            .Columns.Add("UnitPrice", GetType(Decimal))
            .Columns.Add("UnitsInStock", GetType(Short))
            .Columns.Add("UnitsOnOrder", GetType(Short))
            .Columns.Add("ReorderLevel", GetType(Short))
            .Columns.Add("Discontinued", GetType(Boolean))
        End With
        ' A relation only: a new order's lines carry a placeholder key until the order is saved.
        Relations.Add(New DataRelation("FK_Order_Details_Orders", m_tableOrders.OrderIDColumn, _
                                       m_tableOrder_Details.Columns("OrderID"), False))
    End Sub

    ''' <summary>
    ''' Adds a table with a one-column primary key of keyType, then one String column per name; with
    ''' no names the table holds only its key. The key lets DataTable.LoadDataRow find a row with
    ''' the same key and overwrite it instead of adding a second one. A table name already present
    ''' makes Tables.Add throw.
    ''' </summary>
    Private Function AddTable(ByVal tableName As String, ByVal keyName As String, ByVal keyType As Type, _
                              ByVal ParamArray textColumns() As String) As DataTable
        Dim table As DataTable = Tables.Add(tableName)
        table.PrimaryKey = New DataColumn() {table.Columns.Add(keyName, keyType)}
        For Each name As String In textColumns
            table.Columns.Add(name, GetType(String))
        Next
        Return table
    End Function

    Public ReadOnly Property Orders() As OrdersDataTable
        Get
            Return m_tableOrders
        End Get
    End Property

    Public ReadOnly Property Order_Details() As Order_DetailsDataTable
        Get
            Return m_tableOrder_Details
        End Get
    End Property

    ''' <summary>
    ''' The typed orders table; its two row-building overrides make every row it creates an
    ''' OrdersRow.
    ''' </summary>
    Public Class OrdersDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Orders")
            Dim key As DataColumn = Columns.Add("OrderID", GetType(Integer))
            key.ReadOnly = True
            PrimaryKey = New DataColumn() {key}
            Columns.Add("CustomerID", GetType(String))
            Columns.Add("EmployeeID", GetType(Integer))
            Columns.Add("OrderDate", GetType(Date))
            Columns.Add("RequiredDate", GetType(Date))
            Columns.Add("ShippedDate", GetType(Date))
            Columns.Add("ShipVia", GetType(Integer))
            Columns.Add("Freight", GetType(Decimal))
            For Each name As String In New String() {"ShipName", "ShipAddress", "ShipCity", "ShipRegion", "ShipPostalCode", "ShipCountry"}
                Columns.Add(name, GetType(String))
            Next
        End Sub

        Public ReadOnly Property OrderIDColumn() As DataColumn
            Get
                Return Columns("OrderID")
            End Get
        End Property

        ''' <summary>
        ''' The cast holds only because NewRowFromBuilder returns an OrdersRow; NewRow leaves the
        ''' row detached, so the caller still adds it to Rows.
        ''' </summary>
        Public Function NewOrdersRow() As OrdersRow
            Return CType(NewRow(), OrdersRow)
        End Function

        ''' <summary>
        ''' DataTable calls this for every row it creates, through NewRow or a load, so no plain
        ''' DataRow enters this table.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New OrdersRow(builder)
        End Function

        ''' <summary>
        ''' DataTable uses this type where it builds arrays of its rows, such as the result of
        ''' Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(OrdersRow)
        End Function
    End Class

    Public Class OrdersRow
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property OrderID() As Integer
            Get
                ' CInt of a DBNull value throws InvalidCastException, so read this only on a row
                ' whose OrderID is set.
                Return CInt(Me("OrderID"))
            End Get
            Set(ByVal value As Integer)
                Me("OrderID") = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The lines are keyed on order and product together, so one order holds each product at most
    ''' once; a second line with the same pair is refused when it is added to Rows.
    ''' </summary>
    Public Class Order_DetailsDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Order Details")
            Dim orderID As DataColumn = Columns.Add("OrderID", GetType(Integer))
            Dim productID As DataColumn = Columns.Add("ProductID", GetType(Integer))
            PrimaryKey = New DataColumn() {orderID, productID}
            ' The defaults of the database's columns, so a line needs only its product.
            Columns.Add("UnitPrice", GetType(Decimal)).DefaultValue = 0D
            ' Example: a line given only OrderID and ProductID reads UnitPrice 0, Quantity 1 and
            ' Discount 0.
            Columns.Add("Quantity", GetType(Short)).DefaultValue = CShort(1)
            Columns.Add("Discount", GetType(Single)).DefaultValue = 0.0F
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New Order_DetailsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(Order_DetailsRow)
        End Function
    End Class

    Public Class Order_DetailsRow
        Inherits DataRow

        Friend Sub New(ByVal builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        ''' <summary>
        ''' The setter is how a line's OrderID is rewritten. The relation was made without
        ''' constraints, so no cascade carries a change of the order's key to its lines, and a
        ''' line's key need not match any order meanwhile.
        ''' </summary>
        Public Property OrderID() As Integer
            Get
                Return CInt(Me("OrderID"))
            End Get
            Set(ByVal value As Integer)
                Me("OrderID") = value
            End Set
        End Property
    End Class
End Class
