''' <summary>The order list window: jobs 1 to 5.</summary>
Public Class OrderListTests
    <Fact>
    Public Sub OpeningTheListShowsTheOrdersOfTheDatabase()
        Using list As frmOrderList = OpenList()
            Assert.Equal(Count("SELECT COUNT(*) FROM Orders"), list.grdList.Rows.Count)
            Assert.Equal(10248, list.grdList.Rows(0).Cells("OrderID").Value)
        End Using
    End Sub

    <Fact>
    Public Sub AFailedLoadIsShownAndTheWindowStillOpens()
        ' Dropping the procedure that the list loads from makes the load fail; the Finally
        ' recreates it so that later tests can load again, since the tests run one at a time.
        Scalar("DROP PROCEDURE Proc_SelectAllOrderList")
        Try
            Using list As New frmOrderList()
                ' WhileModal closes the message box once it appears, so Show can return, and it
                ' returns True only if a message box opened.
                Assert.True(WhileModal(Sub() list.Show(), AddressOf IsMessageBox))
                Assert.True(list.Visible)
                Assert.Equal(0, list.grdList.Rows.Count)
            End Using
        Finally
            Scalar("CREATE PROCEDURE Proc_SelectAllOrderList() BEGIN SELECT * FROM Orders; END")
        End Try
    End Sub

    <Fact>
    Public Sub SelectingAnOrderShowsJustItsLines()
        Using list As frmOrderList = OpenList()
            SelectOrder(list, 10249)
            ' The new-row line counts in Rows but holds no order line, so it is left out.
            Dim lines As DataGridViewRow() = list.grdDetail.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).ToArray()
            Assert.Equal(Count("SELECT COUNT(*) FROM [Order Details] WHERE OrderID = 10249"), lines.Length)
            Assert.All(lines, Sub(r) Assert.Equal(10249, r.Cells("OrderID").Value))
        End Using
    End Sub

    <Fact>
    Public Sub RefreshReloadsTheListFromTheDatabase()
        Using list As frmOrderList = OpenList()
            ' The row is added after the list has loaded, so the count matches only if Refresh
            ' queries again; other tests read their counts live, so the leftover row does not skew
            ' them.
            Scalar("INSERT INTO Orders (CustomerID, EmployeeID, ShipVia) VALUES ('ALFKI', 1, 1)")
            ClickTool(list, "mnuRefresh")
            Assert.Equal(Count("SELECT COUNT(*) FROM Orders"), list.grdList.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub NewAddsAndSelectsAnOrderAndOpensTheDialogWithItsLists()
        Using list As frmOrderList = OpenList()
            WithDialog(list, "mnuNew",
                Sub(dialog)
                    Assert.Equal(EditMode.AddNew, dialog.EditMode)
                    ' Added means the new order is in the list's dataset but not yet saved.
                    Assert.Equal(RowState(list), DataRowState.Added)
                    Assert.Equal(Count("SELECT COUNT(*) FROM Customers"), dialog.cboCustomer.Items.Count)
                    Assert.Equal(Count("SELECT COUNT(*) FROM Employees"), dialog.cboEmployee.Items.Count)
                    Assert.Equal(Count("SELECT COUNT(*) FROM Shippers"), dialog.cboShipVia.Items.Count)
                    Assert.Equal(Count("SELECT COUNT(*) FROM Products"), dialog.dsNorthWind.Tables("Products").Rows.Count)
                End Sub)
            ' Another new order, the first one still unsaved, takes a key of its own.
            WithDialog(list, "mnuNew", Sub(dialog) Assert.Equal(2, list.dsNorthWind.Orders.GetChanges(DataRowState.Added).Rows.Count))
        End Using
    End Sub

    <Fact>
    Public Sub EditOpensTheDialogOnTheCurrentOrder()
        Using list As frmOrderList = OpenList()
            SelectOrder(list, 10249)
            WithDialog(list, "mnuEdit",
                Sub(dialog)
                    Assert.Equal(EditMode.Edit, dialog.EditMode)
                    Assert.Equal("ALFKI", dialog.cboCustomer.Value)
                    ' A VB date literal is month/day/year, so this is 5 July 1996.
                    Assert.Equal(#7/5/1996#, dialog.dteOrderDate.Value)
                    ' Minus one for the dialog grid's new-row line.
                    Assert.Equal(Count("SELECT COUNT(*) FROM [Order Details] WHERE OrderID = 10249"), dialog.grdDetail.Rows.Count - 1)
                End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' Reads the row behind the binding source's current item, which is the order selected in the
    ''' list.
    ''' </summary>
    Private Shared Function RowState(ByVal list As frmOrderList) As DataRowState
        Return CurrentOrder(list).RowState
    End Function
End Class
