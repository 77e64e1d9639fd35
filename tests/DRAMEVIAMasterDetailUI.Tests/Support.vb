Imports System.Data.Common

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the forms as a user would: through the tools the toolbars manager built.</summary>
Friend Module Ui
    Friend Function Tool(ByVal form As Control, ByVal key As String) As ToolStripItem
        For Each control As Control In form.Controls
            Dim found As ToolStripItem = If(TypeOf control Is ToolStrip, FindItem(CType(control, ToolStrip).Items, key), Tool(control, key))
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Private Function FindItem(ByVal items As ToolStripItemCollection, ByVal key As String) As ToolStripItem
        For Each item As ToolStripItem In items
            If item.Name = key Then Return item
            If TypeOf item Is ToolStripDropDownItem Then
                Dim found As ToolStripItem = FindItem(CType(item, ToolStripDropDownItem).DropDownItems, key)
                If found IsNot Nothing Then Return found
            End If
        Next
        Return Nothing
    End Function

    Friend Sub ClickTool(ByVal form As Control, ByVal key As String)
        Tool(form, key).PerformClick()
        Application.DoEvents()
    End Sub

    Private m_nesting As Integer

    ''' <summary>
    ''' Runs trigger, which opens a modal form that match picks; inside runs on it, then it is closed.
    ''' Returns whether such a form opened.
    ''' </summary>
    Friend Function WhileModal(ByVal trigger As Action, ByVal match As Func(Of Form, Boolean), Optional ByVal inside As Action(Of Form) = Nothing) As Boolean
        Dim failure As Exception = Nothing
        Dim opened As Boolean = False
        Dim timer As New Timer With {.Interval = 50}
        ' A second timer, as Mono does not tick a timer again while its own Tick runs; messages
        ' are left to the innermost WhileModal.
        Dim watcher As New Timer With {.Interval = 50}
        m_nesting += 1
        Dim nesting As Integer = m_nesting
        AddHandler watcher.Tick, Sub(sender, e)
                                     If nesting <> m_nesting Then Return
                                     Dim unexpected As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso IsMessageBox(f) AndAlso Not match(f))
                                     If unexpected Is Nothing Then Return
                                     failure = New Exception("Unexpected message: " & MessageText(unexpected))
                                     unexpected.Close()
                                 End Sub
        AddHandler timer.Tick, Sub(sender, e)
                                   Dim form As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso match(f))
                                   If form Is Nothing Then Return
                                   timer.Stop()
                                   opened = True
                                   Try
                                       If inside IsNot Nothing Then inside(form)
                                   Catch ex As Exception
                                       failure = If(failure, ex)
                                   End Try
                                   If Not form.IsDisposed AndAlso form.Visible Then form.Close()
                               End Sub
        timer.Start()
        watcher.Start()
        trigger()
        m_nesting -= 1
        timer.Dispose()
        watcher.Dispose()
        If failure IsNot Nothing Then Throw New Exception("Failed inside the modal form", failure)
        Return opened
    End Function

    Friend Function MessageText(ByVal form As Form) As String
        Return CStr(form.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(form))
    End Function

    Friend Function IsMessageBox(ByVal form As Form) As Boolean
        Return form.GetType().Name = "MessageBoxForm"
    End Function

    ''' <summary>Clicks the tool on the list, which opens the order dialog; inside runs on it.</summary>
    Friend Sub WithDialog(ByVal list As frmOrderList, ByVal key As String, ByVal inside As Action(Of frmOrderDetail))
        Assert.True(WhileModal(Sub() ClickTool(list, key), Function(f) TypeOf f Is frmOrderDetail,
                               Sub(f) inside(CType(f, frmOrderDetail))))
    End Sub

    Friend Function OpenList() As frmOrderList
        Dim list As New frmOrderList()
        list.Show()
        Application.DoEvents()
        Return list
    End Function

    ''' <summary>Clicks the order's row in the list.</summary>
    Friend Sub SelectOrder(ByVal list As frmOrderList, ByVal orderID As Integer)
        list.grdList.CurrentCell = list.grdList.Rows(list.bsList.Find("OrderID", orderID)).Cells("OrderID")
        Application.DoEvents()
    End Sub

    Friend Function CurrentOrder(ByVal list As frmOrderList) As DataRow
        Return CType(list.bsList.Current, DataRowView).Row
    End Function

    ''' <summary>Presses the keys in the grid, which handles them as it does those of the keyboard.</summary>
    Friend Sub Press(ByVal grid As DataGridView, ByVal ParamArray keys() As Keys)
        For Each key As Keys In keys
            GetType(DataGridView).GetMethod("ProcessDataGridViewKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                Invoke(grid, {New KeyEventArgs(key)})
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>Makes the product cell of the grid's new-row line current, as a click there does.</summary>
    Friend Sub ToNewRowLine(ByVal grid As DataGridView)
        grid.Focus()
        grid.CurrentCell = grid.Rows(grid.NewRowIndex).Cells(grid.Columns.OfType(Of DataGridViewComboBoxColumn)().Single().Index)
    End Sub

    ''' <summary>Types the text into the current cell (F2, then the text or the list item of that text).</summary>
    Friend Sub TypeCell(ByVal grid As DataGridView, ByVal text As String)
        Press(grid, Keys.F2)
        If TypeOf grid.EditingControl Is ComboBox Then
            Dim list As ComboBox = CType(grid.EditingControl, ComboBox)
            list.SelectedIndex = list.FindStringExact(text)
        Else
            grid.EditingControl.Text = text
        End If
        grid.NotifyCurrentCellDirty(True)
    End Sub

    ''' <summary>Adds a line to the lines that the dialog saves.</summary>
    Friend Sub AddLine(ByVal dialog As frmOrderDetail, ByVal orderID As Integer, ByVal productID As Integer)
        CType(dialog.bsOrderDetail.DataSource, DataSetNorthWind).Order_Details.Rows.Add(orderID, productID)
    End Sub
End Module

''' <summary>The database, through the program's own configuration.</summary>
Friend Module Db
    Friend Function Scalar(ByVal sql As String) As Object
        Using connection As DbConnection = New NorthWindObject().Connection
            connection.Open()
            Using command As DbCommand = connection.CreateCommand()
                command.CommandText = sql
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    Friend Function Count(ByVal sql As String) As Integer
        Return CInt(Scalar(sql))
    End Function
End Module
