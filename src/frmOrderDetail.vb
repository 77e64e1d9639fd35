''' <summary>
''' Edits one order header and its detail lines, bound to a BindingSource that the owning form
''' passes in. The caller must set OrderBindingSource and NorthWindObject before the form loads,
''' because Load binds the header controls to that source and fills the lookup lists through the
''' object. EditMode is shared state: toolbar clicks change it and then call RefreshToolbar, which
''' turns the toolbar buttons on or off to match it. Save runs SaveData, which writes the header and
''' every detail row inside one database transaction and returns the form to browse mode only after
''' the commit.
''' </summary>
Public Class frmOrderDetail
    ''' <summary>
    ''' Header binding source. RefreshToolbar reads its Count and Position, and SaveData and the
    ''' grid insert handler read its Current row.
    ''' </summary>
    Private m_bsOrder As BindingSource
    Public WriteOnly Property OrderBindingSource() As BindingSource
        Set(ByVal Value As BindingSource)
            m_bsOrder = Value
            ' The detail source is given the same underlying data source, so header and details
            ' share one dataset. SaveData and Cancel cast it to DataSetNorthWind, so the source
            ' passed in must wrap that type. Passing Nothing throws on Value.DataSource.
            bsOrderDetail.DataSource = Value.DataSource
        End Set
    End Property
    Private m_oObject As NorthWindObject
    Public WriteOnly Property NorthWindObject() As NorthWindObject
        Set(ByVal value As NorthWindObject)
            ' SaveData uses this object for the connection and the inserts and updates, and
            ' InitDataCombo uses it for the lookup lists, so it must be set before Load.
            m_oObject = value
        End Set
    End Property

    Private m_eActionMode As EditMode
    ''' <summary>
    ''' Setting the mode does not refresh the toolbar by itself; each caller here calls
    ''' RefreshToolbar right after changing it.
    ''' </summary>
    Public Overridable Property EditMode() As EditMode
        Get
            Return m_eActionMode
        End Get
        Set(ByVal Value As EditMode)
            m_eActionMode = Value
        End Set
    End Property
#Region "Private member should merge to base class"

#Region "Enable/Disable toolbar elements properties"
    ''' <summary>
    ''' A hidden tool stays disabled because value is ANDed with Visible. The Exists check lets
    ''' toolbars without mnuNew skip this silently.
    ''' </summary>
    Friend WriteOnly Property EnableNew() As Boolean
        Set(ByVal value As Boolean)
            If tbrMain.Tools.Exists("mnuNew") Then
                tbrMain.Tools("mnuNew").SharedProps.Enabled = value And tbrMain.Tools("mnuNew").SharedProps.Visible
            End If
        End Set
    End Property

    ''' <summary>
    ''' The key is looked up without an Exists check, so the toolbar must define mnuEdit or this
    ''' throws.
    ''' </summary>
    Friend WriteOnly Property EnableEdit() As Boolean
        Set(ByVal value As Boolean)
            tbrMain.Tools("mnuEdit").SharedProps.Enabled = value And tbrMain.Tools("mnuEdit").SharedProps.Visible
        End Set
    End Property

    ''' <summary>
    ''' Unlike Edit and Save, this ignores Visible and sets Enabled directly.
    ''' </summary>
    Friend WriteOnly Property EnableDelete() As Boolean
        Set(ByVal value As Boolean)
            tbrMain.Tools("mnuDelete").SharedProps.Enabled = value
        End Set
    End Property

    ''' <summary>
    ''' Uses the same guarded, visibility-aware pattern as EnableNew.
    ''' </summary>
    Friend WriteOnly Property EnableDuplicateVoucher() As Boolean
        Set(ByVal value As Boolean)
            If tbrMain.Tools.Exists("mnuUtilityDuplicateVoucher") Then
                tbrMain.Tools("mnuUtilityDuplicateVoucher").SharedProps.Enabled = value And tbrMain.Tools("mnuUtilityDuplicateVoucher").SharedProps.Visible
            End If
        End Set
    End Property

    Friend WriteOnly Property EnableSave() As Boolean
        Set(ByVal value As Boolean)
            tbrMain.Tools("mnuSave").SharedProps.Enabled = value And tbrMain.Tools("mnuSave").SharedProps.Visible
        End Set
    End Property

    Friend WriteOnly Property EnableCancel() As Boolean
        Set(ByVal value As Boolean)
            tbrMain.Tools("mnuCancel").SharedProps.Enabled = value
        End Set
    End Property

    ''' <summary>
    ''' Guarded like EnableNew, but visibility is not taken into account.
    ''' </summary>
    Friend WriteOnly Property EnablePost() As Boolean
        Set(ByVal value As Boolean)
            If Me.tbrMain.Tools.Exists("mnuPost") Then
                Me.tbrMain.Tools("mnuPost").SharedProps.Enabled = value
            End If
        End Set
    End Property

    Friend WriteOnly Property EnablePrint() As Boolean
        Set(ByVal value As Boolean)
            tbrMain.Tools("popPrint").SharedProps.Enabled = value
        End Set
    End Property

    Friend WriteOnly Property EnableRefresh() As Boolean
        Set(ByVal value As Boolean)
            tbrMain.Tools("mnuRefresh").SharedProps.Enabled = value
        End Set
    End Property

    Friend WriteOnly Property EnableViewOpeningEntry() As Boolean
        Set(ByVal value As Boolean)
            With tbrMain
                .Tools("mnuOpeningEntry").SharedProps.Enabled = value
            End With
        End Set
    End Property

    Friend WriteOnly Property EnableNewDetailRow() As Boolean
        Set(ByVal value As Boolean)
            tbrMain.Tools("mnuDetailNew").SharedProps.Enabled = value
        End Set
    End Property

    Friend WriteOnly Property EnableDeleteDetailRow() As Boolean
        Set(ByVal value As Boolean)
            tbrMain.Tools("mnuDetailDelete").SharedProps.Enabled = value
        End Set
    End Property

    ''' <summary>
    ''' Moving forward is offered through three tools (the popup, Next and Last), and all three are
    ''' switched together.
    ''' </summary>
    Friend WriteOnly Property EnableNext() As Boolean
        Set(ByVal value As Boolean)
            With tbrMain
                .Tools("popMoveNext").SharedProps.Enabled = value
                .Tools("mnuMoveNext").SharedProps.Enabled = value
                .Tools("mnuMoveLast").SharedProps.Enabled = value
            End With
        End Set
    End Property

    ''' <summary>
    ''' Switches any tool by key. A missing key throws, because there is no Exists check.
    ''' </summary>
    Friend WriteOnly Property EnableToolbarButton(ByVal KeyName As String) As Boolean
        Set(ByVal value As Boolean)
            tbrMain.Tools(KeyName).SharedProps.Enabled = value
        End Set
    End Property
    ''' <summary>
    ''' Mirrors EnableNext for the popup, Previous and First tools.
    ''' </summary>
    Friend WriteOnly Property EnablePrevious() As Boolean
        Set(ByVal value As Boolean)
            With tbrMain
                .Tools("popMovePrev").SharedProps.Enabled = value
                .Tools("mnuMovePrev").SharedProps.Enabled = value
                .Tools("mnuMoveFirst").SharedProps.Enabled = value
            End With
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Runs after Load and after every mode change. An exception is shown in a message box and not
    ''' passed to the caller, so a failure here leaves the toolbar partly updated.
    ''' </summary>
    Protected Overridable Sub RefreshToolbar()
        Try
            ' Position is zero-based, so the last row is at count - 1.
            Dim iRowCount As Integer = m_bsOrder.Count()
            Dim rowActive As DataRow = Nothing

            'Nếu là trạng thái none thì phải có dữ liệu
            'Nếu là thêm mới hoặc sửa thì phải có dữ liệu
            Select Case m_eActionMode
                ' Browse mode. Example: 5 rows at position 4 gives EnableNext = (4 < 4) = False
                ' and EnablePrevious = (4 > 0) = True.
                Case EditMode.None


                    'Truong hop tra cuu
                    With Me
                        .EnableNext = m_bsOrder.Position < iRowCount - 1
                        .EnablePrevious = m_bsOrder.Position > 0
                        .EnableNew = True
                        .EnableEdit = iRowCount > 0
                        .EnableSave = False
                        .EnableDelete = iRowCount > 0
                        .EnableCancel = False
                        ' In browse mode, Post, Print, Refresh and Duplicate are offered whatever
                        ' the row count.
                        .EnablePost = True
                        .EnablePrint = True
                        .EnableRefresh = True
                        .EnableDuplicateVoucher = True
                        .EnableDeleteDetailRow = False
                        .EnableNewDetailRow = False

                        ' The optional tools are checked with Exists first, so a toolbar without
                        ' them is fine.
                        If tbrMain.Tools.Exists("popBusiness") Then tbrMain.Tools("popBusiness").SharedProps.Enabled = False
                        If tbrMain.Tools.Exists("popNew") Then tbrMain.Tools("popNew").SharedProps.Enabled = True
                        ' True only when another row exists to move to. One row at position 0, or
                        ' no rows at position -1, both give False.
                        If tbrMain.Tools.Exists("mnuBrowse") Then tbrMain.Tools("mnuBrowse").SharedProps.Enabled = m_bsOrder.Position < iRowCount - 1 OrElse m_bsOrder.Position > 0
                    End With
                    If Not IsNothing(rowActive) AndAlso rowActive.Table.Columns.Contains("Posted") Then
                        Dim bPosted As Boolean
                        If rowActive("Posted") Is DBNull.Value Then
                            bPosted = False
                        Else
                            bPosted = rowActive("Posted")
                        End If
                    End If

                ' While data is being entered, navigation, New and Delete are off so the current
                ' row cannot change; only Save, Cancel and row deletion stay available.
                Case EditMode.Edit, EditMode.AddNew
                    'Truong hop nhap lieu thi khong cho xem tiep theo va nhap moi du lieu
                    With Me
                        .EnableNext = False
                        .EnablePrevious = False
                        .EnableNew = False
                        .EnableEdit = False
                        .EnableSave = True
                        .EnableDelete = False
                        .EnableCancel = True
                        .EnablePost = False
                        .EnablePrint = False
                        .EnableRefresh = False
                        .EnableDuplicateVoucher = False
                        .EnableDeleteDetailRow = True
                        If tbrMain.Tools.Exists("popBusiness") Then tbrMain.Tools("popBusiness").SharedProps.Enabled = True
                        If tbrMain.Tools.Exists("popNew") Then tbrMain.Tools("popNew").SharedProps.Enabled = False
                        If tbrMain.Tools.Exists("mnuBrowse") Then tbrMain.Tools("mnuBrowse").SharedProps.Enabled = False
                    End With

            End Select
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' EndEdit first pushes pending control edits into the current row, so the values written are
    ''' the ones shown. Each branch opens the connection and runs the header and detail writes in
    ''' one transaction. Any exception rolls back and is rethrown to ToolClick, which shows it.
    ''' </summary>
    Private Sub SaveData()
        Me.m_bsOrder.EndEdit()
        Select Case m_eActionMode
            Case DRAMEVIA.MasterDetail.UI.EditMode.AddNew
                Using oConnection As System.Data.Common.DbConnection = m_oObject.Connection
                    oConnection.Open()
                    Dim oTransaction As System.Data.Common.DbTransaction = oConnection.BeginTransaction
                    Try
                        ' The current item must be a DataRowView over an OrdersRow, or the cast
                        ' throws and the transaction is rolled back.
                        Dim row As DataSetNorthWind.OrdersRow = CType(Me.m_bsOrder.Current, DataRowView).Row
                        Dim ds As DataSetNorthWind = Me.bsOrderDetail.DataSource
                        ' InsertData returns the new key. A value of 0 or less is treated as
                        ' failure: the transaction rolls back and the form stays in AddNew.
                        Dim orderID As Integer = m_oObject.InsertData(row, oTransaction)
                        If orderID > 0 Then
                            ' OrderID is read-only in the dataset, so it is unlocked just long
                            ' enough to store the database key. Example: a returned 10300 becomes
                            ' row.OrderID, and the same value is then written to the detail rows.
                            ds.Orders.OrderIDColumn.ReadOnly = False
                            row.OrderID = orderID
                            ds.Orders.OrderIDColumn.ReadOnly = True
                            ' Every row in Order_Details receives the new key, whatever OrderID it
                            ' held before.
                            For Each detailRow As DataSetNorthWind.Order_DetailsRow In ds.Order_Details.Rows
                                detailRow.OrderID = orderID
                            Next
                            Me.m_oObject.UpdateOrderDetailTable(ds.Order_Details, oTransaction)
                            ' The mode is reset and the toolbar refreshed only once Commit has
                            ' run, so a failed commit leaves the form in AddNew to retry.
                            oTransaction.Commit()
                            Me.EditMode = DRAMEVIA.MasterDetail.UI.EditMode.None
                            RefreshToolbar()
                            ' Only the header row is accepted. This clears its Added state, so a
                            ' later Edit saves it as an update.
                            row.AcceptChanges()
                        Else
                            oTransaction.Rollback()
                        End If
                    Catch ex As Exception
                        oTransaction.Rollback()
                        Throw
                    End Try
                End Using
            Case DRAMEVIA.MasterDetail.UI.EditMode.Edit
                Using oConnection As System.Data.Common.DbConnection = m_oObject.Connection
                    oConnection.Open()
                    Dim oTransaction As System.Data.Common.DbTransaction = oConnection.BeginTransaction
                    Try
                        ' UpdateData reports failure by returning False. The transaction then
                        ' rolls back and the form stays in Edit mode.
                        If Me.m_oObject.UpdateData(CType(Me.m_bsOrder.Current, DataRowView).Row, oTransaction) Then
                            Me.m_oObject.UpdateOrderDetailTable(CType(Me.bsOrderDetail.DataSource, DataSetNorthWind).Order_Details, oTransaction)
                            oTransaction.Commit()
                            Me.EditMode = DRAMEVIA.MasterDetail.UI.EditMode.None
                            RefreshToolbar()
                            CType(Me.m_bsOrder.Current, DataRowView).Row.AcceptChanges()
                        Else
                            oTransaction.Rollback()
                        End If
                    Catch ex As Exception
                        oTransaction.Rollback()
                        Throw
                    End Try
                End Using
        End Select
    End Sub

    ''' <summary>
    ''' Dispatches on the tool key. Keys with an empty Case do nothing. Any exception, including one
    ''' rethrown by SaveData, is shown in a message box.
    ''' </summary>
    Private Sub tbrMain_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles tbrMain.ToolClick
        Try
            Select Case e.Tool.Key
                Case "popMovePrev"
                Case "popMoveNext"
                Case "mnuMovePrev"
                Case "mnuMoveFirst"
                Case "mnuMoveNext"
                Case "mnuMoveLast"
                Case "mnuEdit"
                    Me.EditMode = DRAMEVIA.MasterDetail.UI.EditMode.Edit
                    RefreshToolbar()
                Case "mnuSave"
                    SaveData()
                Case "mnuDelete"
                Case "mnuCancel"
                    ' RejectChanges on the whole dataset undoes both header and detail edits and
                    ' removes added rows before the form returns to browse mode.
                    CType(Me.bsOrderDetail.DataSource, DataSetNorthWind).RejectChanges()
                    Me.EditMode = DRAMEVIA.MasterDetail.UI.EditMode.None
                    RefreshToolbar()
                Case "mnuRefresh"
                Case "mnuHelp"
                Case "mnuClose"
                    Me.Close()
                Case "mnuPost"
                Case "mnuDetailNew"
                Case "mnuDetailDelete"
                Case "popDetail"
                Case "popPrint"
                Case "mnuPrint"
                Case "popNew"
                Case "mnuBrowse"
                Case "mnuNew"
                    ' The owner must be a frmOrderList, or the cast throws. The new order is added
                    ' before the mode switch, so the toolbar refresh sees the new row.
                    CType(Me.Owner, DRAMEVIA.MasterDetail.UI.frmOrderList).AddNewOrder()
                    Me.EditMode = DRAMEVIA.MasterDetail.UI.EditMode.AddNew
                    RefreshToolbar()
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Binds the header controls to columns of m_bsOrder with formatting turned on. It is called
    ''' once from Load; binding the same control property a second time throws ArgumentException.
    ''' </summary>
    Private Sub BindingData()
        Me.cboCustomer.DataBindings.Add("Value", m_bsOrder, "CustomerID", True)
        Me.cboEmployee.DataBindings.Add("Value", m_bsOrder, "EmployeeID", True)
        Me.cboShipVia.DataBindings.Add("Value", m_bsOrder, "ShipVia", True)
        Me.txtFreight.DataBindings.Add("Text", m_bsOrder, "Freight", True)
        Me.dteOrderDate.DataBindings.Add("Value", m_bsOrder, "OrderDate", True)
        Me.dteRequiredDate.DataBindings.Add("Value", m_bsOrder, "RequiredDate", True)
        Me.dteShippedDate.DataBindings.Add("Value", m_bsOrder, "ShippedDate", True)
    End Sub

    ''' <summary>
    ''' Fills the lookup tables in the form's own dsNorthWind, which feed the customer, employee,
    ''' shipper and product lists.
    ''' </summary>
    Private Sub InitDataCombo()
        Me.m_oObject.LoadCustomerList(dsNorthWind)
        Me.m_oObject.LoadEmployeeList(dsNorthWind)
        Me.m_oObject.LoadShipperList(dsNorthWind)
        Me.m_oObject.LoadProductList(dsNorthWind)
    End Sub

    ''' <summary>
    ''' The order matters: controls are bound, then the lookup lists are filled, then the toolbar is
    ''' set from the current mode and row count. Failures are shown rather than stopping the form
    ''' from opening.
    ''' </summary>
    Private Sub frmOrderDetail_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.BindingData()
            Me.InitDataCombo()
            RefreshToolbar()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub grdDetail_AfterRowInsert(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.RowEventArgs) Handles grdDetail.AfterRowInsert
        ' The new line takes the OrderID of the current order row. In AddNew the order has no
        ' database key yet, so that is the new order row's own key; SaveData later overwrites
        ' OrderID on every detail row with the key from InsertData.
        grdDetail.ActiveRow.Cells("OrderID").Value = CType(Me.m_bsOrder.Current, DataRowView).Row.Item("OrderID")
    End Sub
End Class
