<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOrderList
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Orders", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OrderID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CustomerID")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EmployeeID")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OrderDate")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RequiredDate")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ShippedDate")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ShipVia")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Freight")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ShipName")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ShipAddress")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ShipCity")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ShipRegion")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ShipPostalCode")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ShipCountry")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Order_Details_Orders")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Order_Details_Orders", 0)
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OrderID")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ProductID")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UnitPrice")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quantity")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Discount")
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Order Details", -1)
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OrderID")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ProductID")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UnitPrice")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quantity")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Discount")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("MainToolbar")
        Dim PopupMenuTool8 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popNew")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuNew")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuEdit")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuDelete")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuPost")
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUnPost")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuAllocation")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuSalaryPost")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuRefresh")
        Dim PopupControlContainerTool1 As Infragistics.Win.UltraWinToolbars.PopupControlContainerTool = New Infragistics.Win.UltraWinToolbars.PopupControlContainerTool("popRefresh")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuImport")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuExport")
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuPrint")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuHelp")
        Dim UltraToolbar2 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("MainMenu")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popEdit")
        Dim PopupMenuTool3 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popEditCTPurchase")
        Dim PopupMenuTool4 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popEditCTSale")
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuNew")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOrderList))
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuDelete")
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuPrint")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuRefresh")
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuHelp")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool6 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popEdit")
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuNew")
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuDuplicate")
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuEdit")
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuDelete")
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuRefresh")
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuPost")
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUnPost")
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuDuplicate")
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popNew")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PopupControlContainerTool2 As Infragistics.Win.UltraWinToolbars.PopupControlContainerTool = New Infragistics.Win.UltraWinToolbars.PopupControlContainerTool("popRefresh")
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuPost")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUnPost")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuSalaryPost")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuEdit")
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuImport")
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuExport")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuAddPUInvoice")
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuPUService")
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuAddFAPurchase")
        Dim ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuVendorPayment")
        Dim ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuSAReceiptSale")
        Dim ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuAddSAInvoice")
        Dim ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuAddCustomerReceipt")
        Dim PopupMenuTool5 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popEditCTPurchase")
        Dim ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuNew")
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuDuplicate")
        Dim ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuEdit")
        Dim ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuDelete")
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuRefresh")
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuAddPUInvoice")
        Dim ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuPUService")
        Dim ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuAddFAPurchase")
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuVendorPayment")
        Dim PopupMenuTool7 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popEditCTSale")
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuNew")
        Dim ButtonTool51 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuDuplicate")
        Dim ButtonTool53 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuEdit")
        Dim ButtonTool54 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuDelete")
        Dim ButtonTool55 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuRefresh")
        Dim ButtonTool56 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuAddSAInvoice")
        Dim ButtonTool57 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuSAReceiptSale")
        Dim ButtonTool58 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuAddCustomerReceipt")
        Dim ButtonTool59 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuAllocation")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.grdList = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.bsList = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsNorthWind = New DRAMEVIA.MasterDetail.UI.DataSetNorthWind
        Me.frmOrderList_Fill_Panel = New System.Windows.Forms.Panel
        Me.spcBaseVoucherList = New System.Windows.Forms.SplitContainer
        Me.grdDetail = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.bsDetail = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblTitle = New Infragistics.Win.Misc.UltraLabel
        Me._frmOrderList_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me.tbrMain = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._frmOrderList_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._frmOrderList_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        Me._frmOrderList_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsNorthWind, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmOrderList_Fill_Panel.SuspendLayout()
        Me.spcBaseVoucherList.Panel1.SuspendLayout()
        Me.spcBaseVoucherList.Panel2.SuspendLayout()
        Me.spcBaseVoucherList.SuspendLayout()
        CType(Me.grdDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbrMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdList
        '
        Me.tbrMain.SetContextMenuUltra(Me.grdList, "popEdit")
        Me.grdList.DataSource = Me.bsList
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.grdList.DisplayLayout.Appearance = Appearance1
        Me.grdList.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15})
        UltraGridColumn16.Header.VisiblePosition = 0
        UltraGridColumn17.Header.VisiblePosition = 1
        UltraGridColumn18.Header.VisiblePosition = 2
        UltraGridColumn19.Header.VisiblePosition = 3
        UltraGridColumn20.Header.VisiblePosition = 4
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20})
        Me.grdList.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.grdList.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.grdList.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.grdList.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.grdList.DisplayLayout.MaxColScrollRegions = 1
        Me.grdList.DisplayLayout.MaxRowScrollRegions = 1
        Me.grdList.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.grdList.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdList.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdList.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.grdList.DisplayLayout.Override.FilterOperatorDefaultValue = Infragistics.Win.UltraWinGrid.FilterOperatorDefaultValue.Contains
        Appearance53.BackColor = System.Drawing.SystemColors.Info
        Me.grdList.DisplayLayout.Override.FilterRowAppearance = Appearance53
        Me.grdList.DisplayLayout.Override.FilterRowPrompt = "       Tìm kiếm"
        Me.grdList.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Appearance54.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance54.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance54.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance54.FontData.Name = "Arial"
        Appearance54.FontData.SizeInPoints = 10.0!
        Appearance54.ForeColor = System.Drawing.Color.White
        Appearance54.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.grdList.DisplayLayout.Override.HeaderAppearance = Appearance54
        Me.grdList.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Appearance55.BorderColor = System.Drawing.Color.Transparent
        Me.grdList.DisplayLayout.Override.RowAppearance = Appearance55
        Appearance56.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance56.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance56.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.grdList.DisplayLayout.Override.RowSelectorAppearance = Appearance56
        Me.grdList.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance83.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance83.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance83.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grdList.DisplayLayout.Override.SelectedRowAppearance = Appearance83
        Me.grdList.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance57.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.grdList.DisplayLayout.Override.SummaryFooterAppearance = Appearance57
        Me.grdList.DisplayLayout.Override.SummaryFooterCaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance58.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.grdList.DisplayLayout.Override.SummaryValueAppearance = Appearance58
        Me.grdList.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.grdList.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdList.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdList.Location = New System.Drawing.Point(0, 0)
        Me.grdList.Name = "grdList"
        Me.grdList.Size = New System.Drawing.Size(642, 192)
        Me.grdList.TabIndex = 2
        '
        'bsList
        '
        Me.bsList.DataMember = "Orders"
        Me.bsList.DataSource = Me.dsNorthWind
        '
        'dsNorthWind
        '
        Me.dsNorthWind.DataSetName = "DataSetNorthWind"
        Me.dsNorthWind.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmOrderList_Fill_Panel
        '
        Me.frmOrderList_Fill_Panel.Controls.Add(Me.spcBaseVoucherList)
        Me.frmOrderList_Fill_Panel.Controls.Add(Me.lblTitle)
        Me.frmOrderList_Fill_Panel.Cursor = System.Windows.Forms.Cursors.Default
        Me.frmOrderList_Fill_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.frmOrderList_Fill_Panel.Location = New System.Drawing.Point(0, 50)
        Me.frmOrderList_Fill_Panel.Name = "frmOrderList_Fill_Panel"
        Me.frmOrderList_Fill_Panel.Size = New System.Drawing.Size(642, 470)
        Me.frmOrderList_Fill_Panel.TabIndex = 0
        '
        'spcBaseVoucherList
        '
        Me.spcBaseVoucherList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spcBaseVoucherList.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.spcBaseVoucherList.Location = New System.Drawing.Point(0, 24)
        Me.spcBaseVoucherList.Name = "spcBaseVoucherList"
        Me.spcBaseVoucherList.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'spcBaseVoucherList.Panel1
        '
        Me.spcBaseVoucherList.Panel1.Controls.Add(Me.grdList)
        '
        'spcBaseVoucherList.Panel2
        '
        Me.spcBaseVoucherList.Panel2.Controls.Add(Me.grdDetail)
        Me.spcBaseVoucherList.Size = New System.Drawing.Size(642, 446)
        Me.spcBaseVoucherList.SplitterDistance = 192
        Me.spcBaseVoucherList.TabIndex = 7
        '
        'grdDetail
        '
        Me.grdDetail.DataSource = Me.bsDetail
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Appearance16.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.grdDetail.DisplayLayout.Appearance = Appearance16
        Me.grdDetail.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        Appearance2.TextHAlignAsString = "Right"
        UltraGridColumn21.CellAppearance = Appearance2
        UltraGridColumn21.Header.VisiblePosition = 0
        UltraGridColumn21.Width = 100
        Appearance3.TextHAlignAsString = "Right"
        UltraGridColumn22.CellAppearance = Appearance3
        UltraGridColumn22.Header.VisiblePosition = 1
        UltraGridColumn22.Width = 115
        Appearance4.TextHAlignAsString = "Right"
        UltraGridColumn23.CellAppearance = Appearance4
        UltraGridColumn23.Header.VisiblePosition = 2
        UltraGridColumn23.Width = 120
        Appearance5.TextHAlignAsString = "Right"
        UltraGridColumn24.CellAppearance = Appearance5
        UltraGridColumn24.Header.VisiblePosition = 3
        UltraGridColumn24.Width = 118
        Appearance6.TextHAlignAsString = "Right"
        UltraGridColumn25.CellAppearance = Appearance6
        UltraGridColumn25.Header.VisiblePosition = 4
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25})
        Me.grdDetail.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.grdDetail.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.grdDetail.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdDetail.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance7.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance7.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.BorderColor = System.Drawing.SystemColors.Window
        Me.grdDetail.DisplayLayout.GroupByBox.Appearance = Appearance7
        Appearance8.ForeColor = System.Drawing.SystemColors.GrayText
        Me.grdDetail.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance8
        Me.grdDetail.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.grdDetail.DisplayLayout.MaxColScrollRegions = 1
        Me.grdDetail.DisplayLayout.MaxRowScrollRegions = 1
        Me.grdDetail.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Appearance9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grdDetail.DisplayLayout.Override.ActiveCellAppearance = Appearance9
        Me.grdDetail.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.grdDetail.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdDetail.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdDetail.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdDetail.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.grdDetail.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.grdDetail.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Me.grdDetail.DisplayLayout.Override.CardAreaAppearance = Appearance11
        Appearance12.BorderColor = System.Drawing.Color.Silver
        Appearance12.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.grdDetail.DisplayLayout.Override.CellAppearance = Appearance12
        Me.grdDetail.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.grdDetail.DisplayLayout.Override.CellPadding = 0
        Me.grdDetail.DisplayLayout.Override.FilterOperatorDefaultValue = Infragistics.Win.UltraWinGrid.FilterOperatorDefaultValue.Contains
        Appearance26.BackColor = System.Drawing.SystemColors.Info
        Me.grdDetail.DisplayLayout.Override.FilterRowAppearance = Appearance26
        Appearance27.BackColor = System.Drawing.SystemColors.Info
        Me.grdDetail.DisplayLayout.Override.FilterRowAppearanceActive = Appearance27
        Me.grdDetail.DisplayLayout.Override.FilterRowPrompt = "      Tìm kiếm"
        Me.grdDetail.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Appearance14.BackColor = System.Drawing.SystemColors.Control
        Appearance14.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance14.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance14.BorderColor = System.Drawing.SystemColors.Window
        Me.grdDetail.DisplayLayout.Override.GroupByRowAppearance = Appearance14
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(250, Byte), Integer))
        Appearance18.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.grdDetail.DisplayLayout.Override.HeaderAppearance = Appearance18
        Me.grdDetail.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.grdDetail.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.Standard
        Appearance28.BackColor = System.Drawing.SystemColors.Window
        Appearance28.BorderColor = System.Drawing.Color.Silver
        Me.grdDetail.DisplayLayout.Override.RowAppearance = Appearance28
        Appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Appearance29.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance29.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.grdDetail.DisplayLayout.Override.RowSelectorAppearance = Appearance29
        Me.grdDetail.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance30.BackColor = System.Drawing.SystemColors.Window
        Appearance30.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(21, Byte), Integer))
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grdDetail.DisplayLayout.Override.SelectedRowAppearance = Appearance30
        Me.grdDetail.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.grdDetail.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Extended
        Me.grdDetail.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Me.grdDetail.DisplayLayout.Override.SummaryFooterCaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance31.TextHAlignAsString = "Right"
        Me.grdDetail.DisplayLayout.Override.SummaryValueAppearance = Appearance31
        Appearance32.BackColor = System.Drawing.SystemColors.Info
        Me.grdDetail.DisplayLayout.Override.TemplateAddRowAppearance = Appearance32
        Me.grdDetail.DisplayLayout.Override.TemplateAddRowPrompt = "Bấm vào đây để thêm mới"
        Me.grdDetail.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.grdDetail.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.grdDetail.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.grdDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdDetail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdDetail.Location = New System.Drawing.Point(0, 0)
        Me.grdDetail.Name = "grdDetail"
        Me.grdDetail.Size = New System.Drawing.Size(642, 250)
        Me.grdDetail.TabIndex = 1
        '
        'bsDetail
        '
        Me.bsDetail.DataMember = "Order Details"
        Me.bsDetail.DataSource = Me.dsNorthWind
        '
        'lblTitle
        '
        Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance34.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance34.ForeColor = System.Drawing.SystemColors.Window
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = Appearance34
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(642, 24)
        Me.lblTitle.TabIndex = 6
        Me.lblTitle.Text = "Order list"
        '
        '_frmOrderList_Toolbars_Dock_Area_Left
        '
        Me._frmOrderList_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._frmOrderList_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._frmOrderList_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._frmOrderList_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmOrderList_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 50)
        Me._frmOrderList_Toolbars_Dock_Area_Left.Name = "_frmOrderList_Toolbars_Dock_Area_Left"
        Me._frmOrderList_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 470)
        Me._frmOrderList_Toolbars_Dock_Area_Left.ToolbarsManager = Me.tbrMain
        '
        'tbrMain
        '
        Me.tbrMain.DesignerFlags = 0
        Me.tbrMain.DockWithinContainer = Me
        Me.tbrMain.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.tbrMain.ShowFullMenusDelay = 500
        Me.tbrMain.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.OfficeXP
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedRow = 1
        ButtonTool1.InstanceProps.Caption = "New"
        ButtonTool9.InstanceProps.IsFirstInGroup = True
        ButtonTool11.InstanceProps.IsFirstInGroup = True
        ButtonTool12.InstanceProps.IsFirstInGroup = True
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool8, ButtonTool1, ButtonTool2, ButtonTool3, ButtonTool4, ButtonTool5, ButtonTool6, ButtonTool7, ButtonTool8, PopupControlContainerTool1, ButtonTool9, ButtonTool10, ButtonTool11, ButtonTool12})
        UltraToolbar1.Settings.ToolDisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        UltraToolbar1.Text = "Main Toolbar"
        UltraToolbar2.DockedColumn = 0
        UltraToolbar2.DockedRow = 0
        UltraToolbar2.IsMainMenuBar = True
        UltraToolbar2.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool2, PopupMenuTool3, PopupMenuTool4})
        UltraToolbar2.Text = "MainMenu"
        Me.tbrMain.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1, UltraToolbar2})
        Appearance35.Image = CType(resources.GetObject("Appearance35.Image"), Object)
        ButtonTool13.SharedPropsInternal.AppearancesSmall.Appearance = Appearance35
        ButtonTool13.SharedPropsInternal.Caption = "New..."
        ButtonTool13.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlN
        Appearance36.Image = CType(resources.GetObject("Appearance36.Image"), Object)
        ButtonTool14.SharedPropsInternal.AppearancesSmall.Appearance = Appearance36
        ButtonTool14.SharedPropsInternal.Caption = "Delete"
        ButtonTool14.SharedPropsInternal.MergeOrder = 20
        ButtonTool14.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlD
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        ButtonTool15.SharedPropsInternal.AppearancesSmall.Appearance = Appearance13
        ButtonTool15.SharedPropsInternal.Caption = "Print"
        ButtonTool15.SharedPropsInternal.MergeOrder = 70
        ButtonTool15.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlP
        Appearance37.Image = CType(resources.GetObject("Appearance37.Image"), Object)
        ButtonTool16.SharedPropsInternal.AppearancesSmall.Appearance = Appearance37
        ButtonTool16.SharedPropsInternal.Caption = "Refresh"
        ButtonTool16.SharedPropsInternal.MergeOrder = 50
        ButtonTool16.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F5
        Appearance15.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        ButtonTool17.SharedPropsInternal.AppearancesSmall.Appearance = Appearance15
        ButtonTool17.SharedPropsInternal.Caption = "Help"
        ButtonTool17.SharedPropsInternal.MergeOrder = 80
        ButtonTool17.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F1
        PopupMenuTool6.SharedPropsInternal.Caption = "&Edit"
        PopupMenuTool6.SharedPropsInternal.MergeOrder = -99
        ButtonTool19.InstanceProps.Caption = "Nhân bản..."
        ButtonTool21.InstanceProps.Caption = "Xem..."
        ButtonTool22.InstanceProps.Caption = "Xóa"
        ButtonTool24.InstanceProps.IsFirstInGroup = True
        PopupMenuTool6.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool18, ButtonTool19, ButtonTool21, ButtonTool22, ButtonTool23, ButtonTool24, ButtonTool25})
        Appearance38.Image = CType(resources.GetObject("Appearance38.Image"), Object)
        ButtonTool26.SharedPropsInternal.AppearancesSmall.Appearance = Appearance38
        ButtonTool26.SharedPropsInternal.Caption = "Duplicate"
        ButtonTool26.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlC
        PopupMenuTool1.DropDownArrowStyle = Infragistics.Win.UltraWinToolbars.DropDownArrowStyle.None
        Appearance17.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        PopupMenuTool1.SharedPropsInternal.AppearancesSmall.Appearance = Appearance17
        PopupMenuTool1.SharedPropsInternal.Caption = "New"
        PopupMenuTool1.SharedPropsInternal.Enabled = False
        PopupMenuTool1.SharedPropsInternal.Visible = False
        Appearance39.Image = CType(resources.GetObject("Appearance39.Image"), Object)
        PopupControlContainerTool2.SharedPropsInternal.AppearancesSmall.Appearance = Appearance39
        PopupControlContainerTool2.SharedPropsInternal.Caption = "Refresh"
        PopupControlContainerTool2.SharedPropsInternal.MergeOrder = 60
        PopupControlContainerTool2.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F5
        Appearance19.Image = CType(resources.GetObject("Appearance19.Image"), Object)
        ButtonTool27.SharedPropsInternal.AppearancesSmall.Appearance = Appearance19
        ButtonTool27.SharedPropsInternal.Caption = "Post"
        ButtonTool27.SharedPropsInternal.MergeOrder = 30
        ButtonTool27.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlG
        Appearance20.Image = CType(resources.GetObject("Appearance20.Image"), Object)
        ButtonTool28.SharedPropsInternal.AppearancesSmall.Appearance = Appearance20
        ButtonTool28.SharedPropsInternal.Caption = "UnPost"
        ButtonTool28.SharedPropsInternal.MergeOrder = 40
        ButtonTool28.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlB
        Appearance21.Image = CType(resources.GetObject("Appearance21.Image"), Object)
        ButtonTool29.SharedPropsInternal.AppearancesSmall.Appearance = Appearance21
        ButtonTool29.SharedPropsInternal.Caption = "Hạch t&oán"
        ButtonTool29.SharedPropsInternal.MergeOrder = 42
        ButtonTool29.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlO
        ButtonTool29.SharedPropsInternal.Visible = False
        Appearance22.Image = CType(resources.GetObject("Appearance22.Image"), Object)
        ButtonTool30.SharedPropsInternal.AppearancesSmall.Appearance = Appearance22
        ButtonTool30.SharedPropsInternal.Caption = "Edit"
        ButtonTool30.SharedPropsInternal.MergeOrder = 10
        ButtonTool30.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlE
        Appearance23.Image = CType(resources.GetObject("Appearance23.Image"), Object)
        ButtonTool31.SharedPropsInternal.AppearancesSmall.Appearance = Appearance23
        ButtonTool31.SharedPropsInternal.Caption = "Nhập khẩu"
        ButtonTool31.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlI
        ButtonTool31.SharedPropsInternal.Visible = False
        Appearance24.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        ButtonTool32.SharedPropsInternal.AppearancesSmall.Appearance = Appearance24
        ButtonTool32.SharedPropsInternal.Caption = "Xuất khẩu"
        ButtonTool32.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlO
        ButtonTool32.SharedPropsInternal.Visible = False
        ButtonTool33.SharedPropsInternal.Caption = "Mua hàng..."
        ButtonTool33.SharedPropsInternal.Tag = "PUmnuBusinessPUInvoiceWithoutStockList"
        ButtonTool34.SharedPropsInternal.Caption = "Mua dịch vụ..."
        ButtonTool34.SharedPropsInternal.Tag = "PUmnuBusinessPUEnterInvoiceList"
        ButtonTool35.SharedPropsInternal.Caption = "Mua TSCĐ..."
        ButtonTool35.SharedPropsInternal.Tag = "FAmnuBusinessPUInvoiceFixedAssetList"
        ButtonTool36.SharedPropsInternal.Caption = "Trả tiền nhà cung cấp..."
        ButtonTool36.SharedPropsInternal.Tag = "PUmnuBusinessPUVendorPaymentCashOnHandList"
        ButtonTool37.SharedPropsInternal.Caption = "Bán hàng thu tiền ngay..."
        ButtonTool37.SharedPropsInternal.Tag = "SAmnuBusinessSAInvoiceWithCashList"
        ButtonTool38.SharedPropsInternal.Caption = "Bán hàng chưa thu tiền..."
        ButtonTool38.SharedPropsInternal.Tag = "SAmnuBusinessSAInvoiceWithoutCashList"
        ButtonTool39.SharedPropsInternal.Caption = "Thu tiền khách hàng..."
        ButtonTool39.SharedPropsInternal.Tag = "SAmnuBusinessSACustomerReceiptList"
        PopupMenuTool5.SharedPropsInternal.Caption = "&Soạn thảo"
        PopupMenuTool5.SharedPropsInternal.MergeOrder = -99
        PopupMenuTool5.SharedPropsInternal.Visible = False
        ButtonTool41.InstanceProps.Caption = "Nhân bản..."
        ButtonTool43.InstanceProps.Caption = "Xem..."
        ButtonTool46.InstanceProps.IsFirstInGroup = True
        PopupMenuTool5.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool40, ButtonTool41, ButtonTool43, ButtonTool44, ButtonTool45, ButtonTool46, ButtonTool47, ButtonTool48, ButtonTool49})
        PopupMenuTool7.SharedPropsInternal.Caption = "&Soạn thảo"
        PopupMenuTool7.SharedPropsInternal.MergeOrder = -99
        PopupMenuTool7.SharedPropsInternal.Visible = False
        ButtonTool51.InstanceProps.Caption = "Nhân bản..."
        ButtonTool53.InstanceProps.Caption = "Xem..."
        ButtonTool56.InstanceProps.IsFirstInGroup = True
        PopupMenuTool7.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool50, ButtonTool51, ButtonTool53, ButtonTool54, ButtonTool55, ButtonTool56, ButtonTool57, ButtonTool58})
        Appearance25.Image = CType(resources.GetObject("Appearance25.Image"), Object)
        ButtonTool59.SharedPropsInternal.AppearancesSmall.Appearance = Appearance25
        ButtonTool59.SharedPropsInternal.Caption = "Phân bổ"
        ButtonTool59.SharedPropsInternal.MergeOrder = 41
        ButtonTool59.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlL
        ButtonTool59.SharedPropsInternal.Visible = False
        Me.tbrMain.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool13, ButtonTool14, ButtonTool15, ButtonTool16, ButtonTool17, PopupMenuTool6, ButtonTool26, PopupMenuTool1, PopupControlContainerTool2, ButtonTool27, ButtonTool28, ButtonTool29, ButtonTool30, ButtonTool31, ButtonTool32, ButtonTool33, ButtonTool34, ButtonTool35, ButtonTool36, ButtonTool37, ButtonTool38, ButtonTool39, PopupMenuTool5, PopupMenuTool7, ButtonTool59})
        '
        '_frmOrderList_Toolbars_Dock_Area_Right
        '
        Me._frmOrderList_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._frmOrderList_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._frmOrderList_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._frmOrderList_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmOrderList_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(642, 50)
        Me._frmOrderList_Toolbars_Dock_Area_Right.Name = "_frmOrderList_Toolbars_Dock_Area_Right"
        Me._frmOrderList_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 470)
        Me._frmOrderList_Toolbars_Dock_Area_Right.ToolbarsManager = Me.tbrMain
        '
        '_frmOrderList_Toolbars_Dock_Area_Top
        '
        Me._frmOrderList_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._frmOrderList_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._frmOrderList_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._frmOrderList_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmOrderList_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._frmOrderList_Toolbars_Dock_Area_Top.Name = "_frmOrderList_Toolbars_Dock_Area_Top"
        Me._frmOrderList_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(642, 50)
        Me._frmOrderList_Toolbars_Dock_Area_Top.ToolbarsManager = Me.tbrMain
        '
        '_frmOrderList_Toolbars_Dock_Area_Bottom
        '
        Me._frmOrderList_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._frmOrderList_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        Me._frmOrderList_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._frmOrderList_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmOrderList_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 520)
        Me._frmOrderList_Toolbars_Dock_Area_Bottom.Name = "_frmOrderList_Toolbars_Dock_Area_Bottom"
        Me._frmOrderList_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(642, 0)
        Me._frmOrderList_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.tbrMain
        '
        'frmOrderList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(642, 520)
        Me.Controls.Add(Me.frmOrderList_Fill_Panel)
        Me.Controls.Add(Me._frmOrderList_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._frmOrderList_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._frmOrderList_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._frmOrderList_Toolbars_Dock_Area_Bottom)
        Me.Name = "frmOrderList"
        Me.Text = "Order list"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsNorthWind, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmOrderList_Fill_Panel.ResumeLayout(False)
        Me.spcBaseVoucherList.Panel1.ResumeLayout(False)
        Me.spcBaseVoucherList.Panel2.ResumeLayout(False)
        Me.spcBaseVoucherList.ResumeLayout(False)
        CType(Me.grdDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbrMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbrMain As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents frmOrderList_Fill_Panel As System.Windows.Forms.Panel
    Friend WithEvents _frmOrderList_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _frmOrderList_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _frmOrderList_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _frmOrderList_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Private WithEvents lblTitle As Infragistics.Win.Misc.UltraLabel
    Protected Friend WithEvents spcBaseVoucherList As System.Windows.Forms.SplitContainer
    Protected Friend WithEvents grdList As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents dsNorthWind As DataSetNorthWind
    Friend WithEvents bsList As System.Windows.Forms.BindingSource
    Friend WithEvents grdDetail As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents bsDetail As System.Windows.Forms.BindingSource
End Class
