''' <summary>The order dialog: jobs 6 to 10, and the rules that saving and cancelling rest on.</summary>
Public Class OrderDetailTests
    <Fact>
    Public Sub LinesTypedIntoTheGridTakeTheKeyOfTheEditedOrderAndTheProductsPicked()
        Using list As frmOrderList = OpenList()
            SelectOrder(list, 10249)
            WithDialog(list, "mnuEdit",
                Sub(dialog)
                    Dim grid As DataGridView = dialog.grdDetail
                    ToNewRowLine(grid)
                    TypeCell(grid, "Queso Cabrales")
                    ' Two Tabs go from the product cell to the quantity cell of the same line; the
                    ' 4 landing in the fourth field below bears this out.
                    Press(grid, Keys.Tab, Keys.Tab)
                    TypeCell(grid, "4")
                    ' Off the line's last cell onto the new-row line, whose quantity is typed first.
                    Press(grid, Keys.Tab, Keys.Tab, Keys.Right, Keys.Right)
                    TypeCell(grid, "2")
                    ' Two Lefts go back from the quantity cell to the product cell, so the second
                    ' line's product is picked after its quantity.
                    Press(grid, Keys.Left, Keys.Left)
                    TypeCell(grid, "Singaporean Hokkien Fried Mee")
                    Press(grid, Keys.Enter)
                    ' Only rows added in this dialog are read, sorted by ProductID, so the
                    ' expected order is 11 then 42 whatever order the lines were typed in. Each
                    ' string joins a line's first four fields: the order key, the product, a 0,
                    ' and the quantity typed.
                    Dim lines As IEnumerable(Of String) = CType(dialog.bsOrderDetail.DataSource, DataSetNorthWind).Order_Details.
                        Select("", "ProductID", DataViewRowState.Added).Select(Function(line) String.Join(" ", line.ItemArray.Take(4)))
                    Assert.Equal({"10249 11 0 4", "10249 42 0 2"}, lines)
                End Sub)
            ' A line of a new order takes that order's key.
            WithDialog(list, "mnuNew",
                Sub(dialog)
                    Dim grid As DataGridView = dialog.grdDetail
                    ToNewRowLine(grid)
                    TypeCell(grid, "Tofu")
                    Press(grid, Keys.Enter)
                    ' The dialog's table holds only the lines of the order it shows, so for a new
                    ' order Single finds just the one line typed.
                    Dim line As DataRow = CType(dialog.bsOrderDetail.DataSource, DataSetNorthWind).Order_Details.Rows.Cast(Of DataRow)().Single()
                    Assert.Equal(CurrentOrder(list)("OrderID"), line("OrderID"))
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ALineLeftUntouchedOrRefusedByTheDataIsDroppedAndOneNotParsedIsKept()
        Using list As frmOrderList = OpenList()
            SelectOrder(list, 10249)
            WithDialog(list, "mnuEdit",
                Sub(dialog)
                    Dim grid As DataGridView = dialog.grdDetail
                    Dim lines As DataTable = CType(dialog.bsOrderDetail.DataSource, DataSetNorthWind).Order_Details
                    ToNewRowLine(grid)
                    ' F2 opens the new-row line for editing and Up leaves it with nothing typed.
                    ' The table keeps its 2 lines and the grid shows 3 rows, those 2 plus the
                    ' new-row line.
                    Press(grid, Keys.F2, Keys.Up)
                    Assert.Equal({2, 3}, {lines.Rows.Count, grid.Rows.Count})
                    Press(grid, Keys.Down)
                    TypeCell(grid, "Tofu")
                    ' The data refuses Tofu on a fresh line, so a message box is expected while
                    ' Enter is handled. Afterwards the table still has 2 lines, the grid has 3
                    ' rows, and the current row is index 2, the new-row line.
                    Assert.True(WhileModal(Sub() Press(grid, Keys.Enter), AddressOf IsMessageBox))
                    Assert.Equal({2, 3, 2}, {lines.Rows.Count, grid.Rows.Count, grid.CurrentCellAddress.Y})
                    ' A price that does not parse keeps the line and its cell in edit, not added.
                    Press(grid, Keys.Right)
                    TypeCell(grid, "abc")
                    Press(grid, Keys.Tab)
                    ' The unparsed line stays in the grid above the new-row line, making 4 rows,
                    ' while the table still holds 2.
                    Assert.Equal({2, 4}, {lines.Rows.Count, grid.Rows.Count})
                    Assert.True(grid.IsCurrentCellInEditMode)
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub SavingANewOrderWritesItAndItsLinesUnderTheDatabaseKey()
        Using list As frmOrderList = OpenList()
            WithDialog(list, "mnuNew",
                Sub(dialog)
                    Dim order As DataRow = CurrentOrder(list)
                    ' A customer and an employee are set so that the saved order can be found by
                    ' them in the MAX query below.
                    order("CustomerID") = "VINET"
                    order("EmployeeID") = 2
                    ' The line is added under the key the new row holds before the save.
                    AddLine(dialog, CInt(order("OrderID")), 14)
                    ClickTool(dialog, "mnuSave")
                    Assert.Equal(EditMode.None, dialog.EditMode)
                    ' This key is read after the save, so it is the one the database assigned. It
                    ' must be the largest Orders key for this customer and employee, and the key
                    ' its one line was written under.
                    Dim orderID As Integer = CInt(order("OrderID"))
                    Assert.Equal(orderID, Count("SELECT MAX(OrderID) FROM Orders WHERE CustomerID = 'VINET' AND EmployeeID = 2"))
                    Assert.Equal(1, Count("SELECT COUNT(*) FROM [Order Details] WHERE ProductID = 14 AND OrderID = " & orderID))
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub SavingAnEditedOrderUpdatesItAndItsLines()
        Using list As frmOrderList = OpenList()
            SelectOrder(list, 10250)
            WithDialog(list, "mnuEdit",
                Sub(dialog)
                    CurrentOrder(list)("Freight") = 70.5D
                    AddLine(dialog, 10250, 11)
                    ClickTool(dialog, "mnuSave")
                    Assert.Equal(EditMode.None, dialog.EditMode)
                End Sub)
        End Using
        ' These values are read straight from the database after the list is disposed, so the
        ' Freight of 70.5 and the line with product 11 must have been written, not only held in
        ' the dataset.
        Assert.Equal(70.5D, CDec(Scalar("SELECT Freight FROM Orders WHERE OrderID = 10250")))
        Assert.Equal(1, Count("SELECT COUNT(*) FROM [Order Details] WHERE OrderID = 10250 AND ProductID = 11"))
    End Sub

    <Fact>
    Public Sub AFailingLineRollsTheWholeSaveBackAndKeepsTheMode()
        ' This count is taken before the list opens, so comparing it with the count after the list
        ' closes shows that no order row survived the failed save.
        Dim orders As Integer = Count("SELECT COUNT(*) FROM Orders")
        Using list As frmOrderList = OpenList()
            WithDialog(list, "mnuNew",
                Sub(dialog)
                    CurrentOrder(list)("CustomerID") = "HANAR"
                    ' A line with product 9999 fails on save. The test expects a message box, the
                    ' mode left at AddNew, and neither the order nor the line in the database.
                    AddLine(dialog, CInt(CurrentOrder(list)("OrderID")), 9999)
                    Assert.True(WhileModal(Sub() ClickTool(dialog, "mnuSave"), AddressOf IsMessageBox))
                    Assert.Equal(EditMode.AddNew, dialog.EditMode)
                End Sub)
        End Using
        Assert.Equal(orders, Count("SELECT COUNT(*) FROM Orders"))
        Assert.Equal(0, Count("SELECT COUNT(*) FROM [Order Details] WHERE ProductID = 9999"))
        ' The rolled-back insert used up a number; the next order takes it, so the orders the tests
        ' leave are numbered with no gap, whatever order the tests ran in (../shared/ui-runs edit 10251).
        Scalar("ALTER TABLE Orders AUTO_INCREMENT = 1")
    End Sub

    <Fact>
    Public Sub CancelUndoesTheChangesAndReturnsToBrowsing()
        Using list As frmOrderList = OpenList()
            SelectOrder(list, 10248)
            WithDialog(list, "mnuEdit",
                Sub(dialog)
                    Dim shown As String = dialog.txtFreight.Text
                    dialog.txtFreight.Focus()
                    dialog.txtFreight.Text = "1"
                    ' The typed text already reaches the order row, so the Cancel below has a
                    ' change in the row to undo, not only in the text box.
                    Assert.Equal(1D, CDec(CurrentOrder(list)("Freight")))
                    ClickTool(dialog, "mnuCancel")
                    ' 32.38 is the Freight that order 10248 holds before the edit. The text box
                    ' must show its earlier text again as well, which needs the bindings to be
                    ' read again after the tool click, as the toolbars manager's click handler
                    ' does.
                    Assert.Equal(32.38D, CDec(CurrentOrder(list)("Freight")))
                    Assert.Equal(shown, dialog.txtFreight.Text)
                    Assert.Equal(EditMode.None, dialog.EditMode)
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub CancelAfterASaveKeepsTheOrderAsItWasSaved()
        Using list As frmOrderList = OpenList()
            WithDialog(list, "mnuNew",
                Sub(dialog)
                    CurrentOrder(list)("CustomerID") = "HANAR"
                    ClickTool(dialog, "mnuSave")
                    ' The saved row is kept so that after the Cancel it can be checked as the very
                    ' same object.
                    Dim saved As DataRow = CurrentOrder(list)
                    ClickTool(dialog, "mnuEdit")
                    saved("CustomerID") = "VINET"
                    ClickTool(dialog, "mnuCancel")
                    ' Cancel undoes only the change made since the save. The same row stays
                    ' current, HANAR comes back, and the state is Unchanged, so the save left no
                    ' pending change behind.
                    Assert.Same(saved, CurrentOrder(list))
                    ' Both values are compared as strings so that one array assertion can hold the
                    ' customer and the row state.
                    Assert.Equal({"HANAR", DataRowState.Unchanged.ToString()}, {CStr(saved("CustomerID")), saved.RowState.ToString()})
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub CancelOfANewOrderRemovesItsRow()
        Using list As frmOrderList = OpenList()
            Dim key As Object = Nothing
            WithDialog(list, "mnuNew",
                Sub(dialog)
                    ' The key is read before Cancel, because after Cancel there is no row left to
                    ' read it from.
                    key = CurrentOrder(list)("OrderID")
                    ClickTool(dialog, "mnuCancel")
                End Sub)
            ' Null here means the cancelled new order left no row with its key in the list's
            ' table.
            Assert.Null(list.dsNorthWind.Orders.Rows.Find(key))
        End Using
    End Sub

    <Fact>
    Public Sub DialogEditNewAndCloseSwitchModeAddAnOrderAndClose()
        Using list As frmOrderList = OpenList()
            ' The dialog opens editing, and while an order is edited New and Edit are disabled
            ' (see TheToolbarFollowsTheMode). So each Cancel first returns it to browsing before
            ' the next tool is clicked.
            WithDialog(list, "mnuEdit",
                Sub(dialog)
                    ClickTool(dialog, "mnuCancel")
                    ClickTool(dialog, "mnuEdit")
                    Assert.Equal(EditMode.Edit, dialog.EditMode)
                    ClickTool(dialog, "mnuCancel")
                    ClickTool(dialog, "mnuNew")
                    Assert.Equal(EditMode.AddNew, dialog.EditMode)
                    ' New puts an added row at the list's current position at once, before
                    ' anything is saved.
                    Assert.Equal(DataRowState.Added, CurrentOrder(list).RowState)
                    ClickTool(dialog, "mnuClose")
                    Assert.False(dialog.Visible)
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub TheToolbarFollowsTheMode()
        Using list As frmOrderList = OpenList()
            WithDialog(list, "mnuEdit",
                Sub(dialog)
                    AssertEnabled(dialog, True, "mnuSave", "mnuCancel")
                    ' While an order is edited, only Save and Cancel are enabled among these
                    ' tools; New, Edit, Refresh and both moves are off.
                    AssertEnabled(dialog, False, "mnuNew", "mnuEdit", "mnuRefresh", "mnuMoveNext", "popMovePrev")
                    ClickTool(dialog, "mnuCancel")
                    ' On the first of several orders: Next, not Previous.
                    AssertEnabled(dialog, True, "mnuNew", "mnuEdit", "mnuDelete", "popPrint", "mnuRefresh", "mnuMoveNext")
                    ' Once browsing again, Save and Cancel go off, and Previous stays off because
                    ' the current order is the first.
                    AssertEnabled(dialog, False, "mnuSave", "mnuCancel", "mnuMovePrev")
                End Sub)
        End Using
    End Sub

    Private Shared Sub AssertEnabled(ByVal dialog As frmOrderDetail, ByVal enabled As Boolean, ByVal ParamArray keys() As String)
        For Each key As String In keys
            ' The key is the assertion's message, so a failure names the tool whose Enabled is
            ' wrong.
            Assert.True(Tool(dialog, key).Enabled = enabled, key)
        Next
    End Sub
End Class
