<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOrderDetail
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
        Me.components = New System.ComponentModel.Container()
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Products", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ProductID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ProductName")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SupplierID")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CategoryID")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("QuantityPerUnit")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UnitPrice")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UnitsInStock")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UnitsOnOrder")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ReorderLevel")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Discontinued")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Order Details", -1)
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OrderID")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ProductID", -1, "drpProduct")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UnitPrice")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Quantity")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Discount")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Shippers", -1)
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ShipperID")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CompanyName")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Phone")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Employees", -1)
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EmployeeID")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LastName")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FirstName")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Title")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TitleOfCourtesy")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BirthDate")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HireDate")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Address")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("City")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Region")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PostalCode")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Country")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("HomePhone")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Extension")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Photo")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notes")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ReportsTo")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PhotoPath")
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Customers", -1)
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CustomerID")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CompanyName")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ContactName")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ContactTitle")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Address")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("City")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Region")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PostalCode")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Country")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Phone")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax")
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolbar1 As Infragistics.Win.UltraWinToolbars.UltraToolbar = New Infragistics.Win.UltraWinToolbars.UltraToolbar("MainToolbar")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popMovePrev")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popMoveNext")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuNew")
        Dim PopupMenuTool3 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popNew")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuEdit")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuSave")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuDelete")
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuCancel")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuPost")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuAllocation")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuEnterInTheAccount")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuRefresh")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuBrowse")
        Dim PopupMenuTool4 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("mnuUtility")
        Dim PopupMenuTool5 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popLayoutManager")
        Dim PopupMenuTool6 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popPrint")
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuHelp")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuClose")
        Dim PopupMenuTool7 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popMovePrev")
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOrderDetail))
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuMovePrev")
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuMoveFirst")
        Dim PopupMenuTool8 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popMoveNext")
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuMoveNext")
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuMoveLast")
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuMovePrev")
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuMoveFirst")
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuMoveNext")
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuMoveLast")
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuEdit")
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuSave")
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuDelete")
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuCancel")
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuRefresh")
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuHelp")
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuClose")
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuPost")
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuDetailNew")
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuDetailDelete")
        Dim PopupMenuTool9 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popDetail")
        Dim PopupMenuTool10 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popBusiness")
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuDetailNew")
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuDetailDelete")
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuGetAccountClosing")
        Dim PopupMenuTool11 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("mnuUtility")
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilityAccountingObject")
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilityEmployee")
        Dim ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilityStock")
        Dim ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilityInventoryItem")
        Dim ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilityBudgetItem")
        Dim ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilitySupply")
        Dim ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilityFixedAsset")
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilityListItem")
        Dim ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilityContract")
        Dim ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilityJob")
        Dim ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUltilityDepartment")
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilityPaymentMethod")
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUltilityShippingMethod")
        Dim ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilityDuplicateVoucher")
        Dim ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilityAccountingObject")
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilityStock")
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilityInventoryItem")
        Dim ButtonTool51 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilityFixedAsset")
        Dim ButtonTool52 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilityListItem")
        Dim ButtonTool53 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilityDuplicateVoucher")
        Dim ButtonTool54 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuPrintCustom")
        Dim PopupMenuTool12 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popPrint")
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool55 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuPrint")
        Dim ButtonTool56 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuPrintCustom")
        Dim ButtonTool57 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuPrint")
        Dim ButtonTool58 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuGetAccountClosing")
        Dim PopupMenuTool13 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popNew")
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool59 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuBrowse")
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool14 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popBusiness")
        Dim ButtonTool60 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilitySupply")
        Dim ButtonTool61 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilityEmployee")
        Dim PopupMenuTool15 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popTax")
        Dim ButtonTool62 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuDetailNew")
        Dim ButtonTool63 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuDetailDelete")
        Dim ButtonTool64 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuGetAccountClosing")
        Dim PopupMenuTool16 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popLayoutManager")
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool65 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuNew")
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool66 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuEnterInTheAccount")
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool67 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilityJob")
        Dim ButtonTool68 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilityPaymentMethod")
        Dim ButtonTool69 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUltilityShippingMethod")
        Dim ButtonTool70 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUltilityDepartment")
        Dim ButtonTool71 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilityBudgetItem")
        Dim PopupMenuTool17 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("popUtilitySetTimeRefOrder")
        Dim ButtonTool72 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilitySetTimeRefOrder")
        Dim ButtonTool73 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilitySetTimeRefOrder")
        Dim ButtonTool74 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuAllocation")
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool75 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("mnuUtilityContract")
        Me.frmOrderDetail_Fill_Panel = New System.Windows.Forms.Panel()
        Me.StatusBar = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar()
        Me.tabDetail = New Infragistics.Win.UltraWinTabControl.UltraTabStripControl()
        Me.scpDetail = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.drpProduct = New Infragistics.Win.UltraWinGrid.UltraDropDown()
        Me.dsNorthWind = New DataSetNorthWind()
        Me.grdDetail = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.bsOrderDetail = New System.Windows.Forms.BindingSource(Me.components)
        Me.grpGeneral = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraTextEditor3 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTextEditor1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.cboShipVia = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.txtFreight = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.cboEmployee = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.cboCustomer = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.DRAMEVIALabelAccountingObjectCaption = New Infragistics.Win.Misc.UltraLabel()
        Me.grpInfo = New Infragistics.Win.Misc.UltraGroupBox()
        Me.dteShippedDate = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.dteRequiredDate = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.dteOrderDate = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me._frmOrderDetail_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.tbrMain = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._frmOrderDetail_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._frmOrderDetail_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._frmOrderDetail_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.frmOrderDetail_Fill_Panel.SuspendLayout()
        CType(Me.tabDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDetail.SuspendLayout()
        Me.scpDetail.SuspendLayout()
        CType(Me.drpProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsNorthWind, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsOrderDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpGeneral, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGeneral.SuspendLayout()
        CType(Me.UltraTextEditor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboShipVia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEmployee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpInfo.SuspendLayout()
        CType(Me.dteShippedDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteRequiredDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteOrderDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbrMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'frmOrderDetail_Fill_Panel
        '
        Me.frmOrderDetail_Fill_Panel.Controls.Add(Me.StatusBar)
        Me.frmOrderDetail_Fill_Panel.Controls.Add(Me.tabDetail)
        Me.frmOrderDetail_Fill_Panel.Controls.Add(Me.grpGeneral)
        Me.frmOrderDetail_Fill_Panel.Controls.Add(Me.grpInfo)
        Me.frmOrderDetail_Fill_Panel.Controls.Add(Me.lblTitle)
        Me.frmOrderDetail_Fill_Panel.Cursor = System.Windows.Forms.Cursors.Default
        Me.frmOrderDetail_Fill_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.frmOrderDetail_Fill_Panel.Location = New System.Drawing.Point(0, 47)
        Me.frmOrderDetail_Fill_Panel.Name = "frmOrderDetail_Fill_Panel"
        Me.frmOrderDetail_Fill_Panel.Size = New System.Drawing.Size(773, 574)
        Me.frmOrderDetail_Fill_Panel.TabIndex = 0
        '
        'StatusBar
        '
        Me.StatusBar.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.StatusBar.BorderStylePanel = Infragistics.Win.UIElementBorderStyle.None
        Me.StatusBar.Location = New System.Drawing.Point(0, 551)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Padding = New Infragistics.Win.UltraWinStatusBar.UIElementMargins(2, 2, 2, 0)
        UltraStatusPanel1.Key = "CodeToName"
        UltraStatusPanel1.SizingMode = Infragistics.Win.UltraWinStatusBar.PanelSizingMode.Automatic
        Appearance1.TextHAlignAsString = "Right"
        UltraStatusPanel2.Appearance = Appearance1
        UltraStatusPanel2.Key = "lblVATAmount"
        UltraStatusPanel2.SizingMode = Infragistics.Win.UltraWinStatusBar.PanelSizingMode.Adjustable
        UltraStatusPanel2.Width = 300
        Me.StatusBar.Panels.AddRange(New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel() {UltraStatusPanel1, UltraStatusPanel2})
        Me.StatusBar.Size = New System.Drawing.Size(773, 23)
        Me.StatusBar.TabIndex = 3
        Me.StatusBar.ViewStyle = Infragistics.Win.UltraWinStatusBar.ViewStyle.Office2007
        '
        'tabDetail
        '
        Me.tabDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabDetail.Controls.Add(Me.scpDetail)
        Me.tabDetail.Location = New System.Drawing.Point(8, 176)
        Me.tabDetail.Name = "tabDetail"
        Me.tabDetail.SharedControls.AddRange(New System.Windows.Forms.Control() {Me.drpProduct, Me.grdDetail})
        Me.tabDetail.SharedControlsPage = Me.scpDetail
        Me.tabDetail.Size = New System.Drawing.Size(755, 368)
        Me.tabDetail.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.FlatIconAndText
        Me.tabDetail.TabIndex = 34
        Me.tabDetail.TabStop = False
        Me.tabDetail.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.VisualStudio2005
        '
        'scpDetail
        '
        Me.scpDetail.Controls.Add(Me.drpProduct)
        Me.scpDetail.Controls.Add(Me.grdDetail)
        Me.scpDetail.Location = New System.Drawing.Point(0, 0)
        Me.scpDetail.Name = "scpDetail"
        Me.scpDetail.Size = New System.Drawing.Size(755, 368)
        '
        'drpProduct
        '
        Me.drpProduct.DataMember = "Products"
        Me.drpProduct.DataSource = Me.dsNorthWind
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.drpProduct.DisplayLayout.Appearance = Appearance2
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 94
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 235
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.VisiblePosition = 4
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.Header.VisiblePosition = 5
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.VisiblePosition = 3
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.Hidden = True
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn10.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10})
        Me.drpProduct.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.drpProduct.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.drpProduct.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.BorderColor = System.Drawing.SystemColors.Window
        Me.drpProduct.DisplayLayout.GroupByBox.Appearance = Appearance3
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.drpProduct.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance4
        Me.drpProduct.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance5.BackColor2 = System.Drawing.SystemColors.Control
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.drpProduct.DisplayLayout.GroupByBox.PromptAppearance = Appearance5
        Me.drpProduct.DisplayLayout.MaxColScrollRegions = 1
        Me.drpProduct.DisplayLayout.MaxRowScrollRegions = 1
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.drpProduct.DisplayLayout.Override.ActiveCellAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.SystemColors.Highlight
        Appearance7.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.drpProduct.DisplayLayout.Override.ActiveRowAppearance = Appearance7
        Me.drpProduct.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.drpProduct.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Me.drpProduct.DisplayLayout.Override.CardAreaAppearance = Appearance8
        Appearance9.BorderColor = System.Drawing.Color.Silver
        Appearance9.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.drpProduct.DisplayLayout.Override.CellAppearance = Appearance9
        Me.drpProduct.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.drpProduct.DisplayLayout.Override.CellPadding = 0
        Appearance10.BackColor = System.Drawing.SystemColors.Control
        Appearance10.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance10.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance10.BorderColor = System.Drawing.SystemColors.Window
        Me.drpProduct.DisplayLayout.Override.GroupByRowAppearance = Appearance10
        Appearance11.TextHAlignAsString = "Left"
        Me.drpProduct.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.drpProduct.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.drpProduct.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.BorderColor = System.Drawing.Color.Silver
        Me.drpProduct.DisplayLayout.Override.RowAppearance = Appearance12
        Me.drpProduct.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.drpProduct.DisplayLayout.Override.TemplateAddRowAppearance = Appearance13
        Me.drpProduct.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.drpProduct.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.drpProduct.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.drpProduct.DisplayMember = "ProductName"
        Me.drpProduct.Location = New System.Drawing.Point(160, 152)
        Me.drpProduct.Name = "drpProduct"
        Me.drpProduct.Size = New System.Drawing.Size(304, 112)
        Me.drpProduct.TabIndex = 35
        Me.drpProduct.Text = "UltraDropDown1"
        Me.drpProduct.ValueMember = "ProductID"
        Me.drpProduct.Visible = False
        '
        'dsNorthWind
        '
        Me.dsNorthWind.DataSetName = "DataSetNorthWind"
        Me.dsNorthWind.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grdDetail
        '
        Me.tbrMain.SetContextMenuUltra(Me.grdDetail, "popDetail")
        Me.grdDetail.DataSource = Me.bsOrderDetail
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.grdDetail.DisplayLayout.Appearance = Appearance14
        Me.grdDetail.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ExtendLastColumn
        Appearance15.TextHAlignAsString = "Right"
        UltraGridColumn11.CellAppearance = Appearance15
        UltraGridColumn11.Header.VisiblePosition = 0
        UltraGridColumn11.Hidden = True
        UltraGridColumn11.Width = 129
        UltraGridColumn12.Header.VisiblePosition = 1
        UltraGridColumn12.Width = 139
        Appearance16.TextHAlignAsString = "Right"
        UltraGridColumn13.CellAppearance = Appearance16
        UltraGridColumn13.Header.VisiblePosition = 2
        UltraGridColumn13.Width = 144
        Appearance17.TextHAlignAsString = "Right"
        UltraGridColumn14.CellAppearance = Appearance17
        UltraGridColumn14.Header.VisiblePosition = 3
        UltraGridColumn14.Width = 162
        Appearance18.TextHAlignAsString = "Right"
        UltraGridColumn15.CellAppearance = Appearance18
        UltraGridColumn15.Header.VisiblePosition = 4
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15})
        Me.grdDetail.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.grdDetail.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.grdDetail.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdDetail.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Appearance19.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance19.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance19.BorderColor = System.Drawing.SystemColors.Window
        Me.grdDetail.DisplayLayout.GroupByBox.Appearance = Appearance19
        Appearance20.ForeColor = System.Drawing.SystemColors.GrayText
        Me.grdDetail.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance20
        Me.grdDetail.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.grdDetail.DisplayLayout.MaxColScrollRegions = 1
        Me.grdDetail.DisplayLayout.MaxRowScrollRegions = 1
        Me.grdDetail.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Appearance21.BackColor = System.Drawing.SystemColors.Window
        Appearance21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grdDetail.DisplayLayout.Override.ActiveCellAppearance = Appearance21
        Me.grdDetail.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.TemplateOnBottom
        Me.grdDetail.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdDetail.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.grdDetail.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.grdDetail.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.grdDetail.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.grdDetail.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance22.BackColor = System.Drawing.SystemColors.Window
        Me.grdDetail.DisplayLayout.Override.CardAreaAppearance = Appearance22
        Appearance23.BorderColor = System.Drawing.Color.Silver
        Appearance23.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.grdDetail.DisplayLayout.Override.CellAppearance = Appearance23
        Me.grdDetail.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.grdDetail.DisplayLayout.Override.CellPadding = 0
        Me.grdDetail.DisplayLayout.Override.FilterOperatorDefaultValue = Infragistics.Win.UltraWinGrid.FilterOperatorDefaultValue.Contains
        Appearance24.BackColor = System.Drawing.SystemColors.Info
        Me.grdDetail.DisplayLayout.Override.FilterRowAppearance = Appearance24
        Appearance25.BackColor = System.Drawing.SystemColors.Info
        Me.grdDetail.DisplayLayout.Override.FilterRowAppearanceActive = Appearance25
        Me.grdDetail.DisplayLayout.Override.FilterRowPrompt = "      Tìm kiếm"
        Me.grdDetail.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Appearance26.BackColor = System.Drawing.SystemColors.Control
        Appearance26.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance26.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance26.BorderColor = System.Drawing.SystemColors.Window
        Me.grdDetail.DisplayLayout.Override.GroupByRowAppearance = Appearance26
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(250, Byte), Integer))
        Appearance27.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.grdDetail.DisplayLayout.Override.HeaderAppearance = Appearance27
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
        Me.grdDetail.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.BottomFixed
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
        Me.grdDetail.Size = New System.Drawing.Size(755, 368)
        Me.grdDetail.TabIndex = 0
        '
        'bsOrderDetail
        '
        Me.bsOrderDetail.DataMember = "Order Details"
        Me.bsOrderDetail.DataSource = Me.dsNorthWind
        '
        'grpGeneral
        '
        Me.grpGeneral.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpGeneral.Controls.Add(Me.UltraTextEditor3)
        Me.grpGeneral.Controls.Add(Me.UltraTextEditor2)
        Me.grpGeneral.Controls.Add(Me.UltraTextEditor1)
        Me.grpGeneral.Controls.Add(Me.cboShipVia)
        Me.grpGeneral.Controls.Add(Me.txtFreight)
        Me.grpGeneral.Controls.Add(Me.cboEmployee)
        Me.grpGeneral.Controls.Add(Me.cboCustomer)
        Me.grpGeneral.Controls.Add(Me.UltraLabel6)
        Me.grpGeneral.Controls.Add(Me.UltraLabel5)
        Me.grpGeneral.Controls.Add(Me.UltraLabel1)
        Me.grpGeneral.Controls.Add(Me.DRAMEVIALabelAccountingObjectCaption)
        Appearance33.FontData.BoldAsString = "True"
        Me.grpGeneral.HeaderAppearance = Appearance33
        Me.grpGeneral.Location = New System.Drawing.Point(8, 40)
        Me.grpGeneral.Name = "grpGeneral"
        Me.grpGeneral.Size = New System.Drawing.Size(563, 128)
        Me.grpGeneral.TabIndex = 1
        Me.grpGeneral.Text = "General info"
        Me.grpGeneral.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'UltraTextEditor3
        '
        Me.UltraTextEditor3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UltraTextEditor3.Location = New System.Drawing.Point(296, 72)
        Me.UltraTextEditor3.Name = "UltraTextEditor3"
        Me.UltraTextEditor3.Size = New System.Drawing.Size(259, 21)
        Me.UltraTextEditor3.TabIndex = 8
        '
        'UltraTextEditor2
        '
        Me.UltraTextEditor2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UltraTextEditor2.Location = New System.Drawing.Point(296, 48)
        Me.UltraTextEditor2.Name = "UltraTextEditor2"
        Me.UltraTextEditor2.Size = New System.Drawing.Size(259, 21)
        Me.UltraTextEditor2.TabIndex = 5
        '
        'UltraTextEditor1
        '
        Me.UltraTextEditor1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UltraTextEditor1.Location = New System.Drawing.Point(296, 24)
        Me.UltraTextEditor1.Name = "UltraTextEditor1"
        Me.UltraTextEditor1.Size = New System.Drawing.Size(259, 21)
        Me.UltraTextEditor1.TabIndex = 2
        '
        'cboShipVia
        '
        Me.cboShipVia.AutoSize = False
        Me.cboShipVia.CheckedListSettings.CheckStateMember = ""
        Me.cboShipVia.DataMember = "Shippers"
        Me.cboShipVia.DataSource = Me.dsNorthWind
        Appearance34.BackColor = System.Drawing.SystemColors.Window
        Appearance34.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cboShipVia.DisplayLayout.Appearance = Appearance34
        UltraGridColumn16.Header.VisiblePosition = 0
        UltraGridColumn16.Width = 98
        UltraGridColumn17.Header.VisiblePosition = 1
        UltraGridColumn17.Width = 200
        UltraGridColumn18.Header.VisiblePosition = 2
        UltraGridColumn18.Hidden = True
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn16, UltraGridColumn17, UltraGridColumn18})
        Me.cboShipVia.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.cboShipVia.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboShipVia.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance35.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance35.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance35.BorderColor = System.Drawing.SystemColors.Window
        Me.cboShipVia.DisplayLayout.GroupByBox.Appearance = Appearance35
        Appearance36.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cboShipVia.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance36
        Me.cboShipVia.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance37.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance37.BackColor2 = System.Drawing.SystemColors.Control
        Appearance37.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance37.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cboShipVia.DisplayLayout.GroupByBox.PromptAppearance = Appearance37
        Me.cboShipVia.DisplayLayout.MaxColScrollRegions = 1
        Me.cboShipVia.DisplayLayout.MaxRowScrollRegions = 1
        Me.cboShipVia.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Appearance38.BackColor = System.Drawing.SystemColors.Window
        Appearance38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cboShipVia.DisplayLayout.Override.ActiveCellAppearance = Appearance38
        Appearance39.BackColor = System.Drawing.SystemColors.Highlight
        Appearance39.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cboShipVia.DisplayLayout.Override.ActiveRowAppearance = Appearance39
        Me.cboShipVia.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cboShipVia.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.cboShipVia.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance40.BackColor = System.Drawing.SystemColors.Window
        Me.cboShipVia.DisplayLayout.Override.CardAreaAppearance = Appearance40
        Appearance41.BorderColor = System.Drawing.Color.Silver
        Appearance41.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cboShipVia.DisplayLayout.Override.CellAppearance = Appearance41
        Me.cboShipVia.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cboShipVia.DisplayLayout.Override.CellPadding = 0
        Appearance42.BackColor = System.Drawing.SystemColors.Control
        Appearance42.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance42.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance42.BorderColor = System.Drawing.SystemColors.Window
        Me.cboShipVia.DisplayLayout.Override.GroupByRowAppearance = Appearance42
        Appearance43.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(250, Byte), Integer))
        Appearance43.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        Appearance43.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance43.TextHAlignAsString = "Left"
        Me.cboShipVia.DisplayLayout.Override.HeaderAppearance = Appearance43
        Me.cboShipVia.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cboShipVia.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.Standard
        Appearance44.BackColor = System.Drawing.SystemColors.Window
        Appearance44.BorderColor = System.Drawing.Color.Silver
        Me.cboShipVia.DisplayLayout.Override.RowAppearance = Appearance44
        Me.cboShipVia.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance45.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cboShipVia.DisplayLayout.Override.TemplateAddRowAppearance = Appearance45
        Me.cboShipVia.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboShipVia.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboShipVia.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cboShipVia.DisplayMember = "CompanyName"
        Me.cboShipVia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cboShipVia.Location = New System.Drawing.Point(72, 72)
        Me.cboShipVia.MaxLength = 25
        Me.cboShipVia.Name = "cboShipVia"
        Me.cboShipVia.Size = New System.Drawing.Size(216, 21)
        Me.cboShipVia.TabIndex = 7
        Me.cboShipVia.ValueMember = "ShipperID"
        '
        'txtFreight
        '
        Appearance46.TextHAlignAsString = "Right"
        Me.txtFreight.Appearance = Appearance46
        Me.txtFreight.Location = New System.Drawing.Point(72, 96)
        Me.txtFreight.Name = "txtFreight"
        Me.txtFreight.Size = New System.Drawing.Size(100, 21)
        Me.txtFreight.TabIndex = 10
        '
        'cboEmployee
        '
        Me.cboEmployee.AutoSize = False
        Me.cboEmployee.CheckedListSettings.CheckStateMember = ""
        Me.cboEmployee.DataMember = "Employees"
        Me.cboEmployee.DataSource = Me.dsNorthWind
        Appearance47.BackColor = System.Drawing.SystemColors.Window
        Appearance47.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cboEmployee.DisplayLayout.Appearance = Appearance47
        UltraGridColumn19.Header.VisiblePosition = 0
        UltraGridColumn20.Header.VisiblePosition = 1
        UltraGridColumn20.Width = 200
        UltraGridColumn21.Header.VisiblePosition = 2
        UltraGridColumn21.Width = 150
        UltraGridColumn22.Header.VisiblePosition = 3
        UltraGridColumn22.Hidden = True
        UltraGridColumn23.Header.VisiblePosition = 4
        UltraGridColumn23.Hidden = True
        UltraGridColumn24.Header.VisiblePosition = 5
        UltraGridColumn24.Hidden = True
        UltraGridColumn25.Header.VisiblePosition = 6
        UltraGridColumn25.Hidden = True
        UltraGridColumn26.Header.VisiblePosition = 7
        UltraGridColumn26.Hidden = True
        UltraGridColumn27.Header.VisiblePosition = 8
        UltraGridColumn27.Hidden = True
        UltraGridColumn28.Header.VisiblePosition = 9
        UltraGridColumn28.Hidden = True
        UltraGridColumn29.Header.VisiblePosition = 10
        UltraGridColumn29.Hidden = True
        UltraGridColumn30.Header.VisiblePosition = 11
        UltraGridColumn30.Hidden = True
        UltraGridColumn31.Header.VisiblePosition = 12
        UltraGridColumn31.Hidden = True
        UltraGridColumn32.Header.VisiblePosition = 13
        UltraGridColumn32.Hidden = True
        UltraGridColumn33.Header.VisiblePosition = 14
        UltraGridColumn33.Hidden = True
        UltraGridColumn34.Header.VisiblePosition = 15
        UltraGridColumn34.Hidden = True
        UltraGridColumn35.Header.VisiblePosition = 16
        UltraGridColumn35.Hidden = True
        UltraGridColumn36.Header.VisiblePosition = 17
        UltraGridColumn36.Hidden = True
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36})
        Me.cboEmployee.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.cboEmployee.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboEmployee.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance48.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance48.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance48.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance48.BorderColor = System.Drawing.SystemColors.Window
        Me.cboEmployee.DisplayLayout.GroupByBox.Appearance = Appearance48
        Appearance49.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cboEmployee.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance49
        Me.cboEmployee.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance50.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance50.BackColor2 = System.Drawing.SystemColors.Control
        Appearance50.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance50.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cboEmployee.DisplayLayout.GroupByBox.PromptAppearance = Appearance50
        Me.cboEmployee.DisplayLayout.MaxColScrollRegions = 1
        Me.cboEmployee.DisplayLayout.MaxRowScrollRegions = 1
        Me.cboEmployee.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Appearance51.BackColor = System.Drawing.SystemColors.Window
        Appearance51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cboEmployee.DisplayLayout.Override.ActiveCellAppearance = Appearance51
        Appearance52.BackColor = System.Drawing.SystemColors.Highlight
        Appearance52.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cboEmployee.DisplayLayout.Override.ActiveRowAppearance = Appearance52
        Me.cboEmployee.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cboEmployee.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.cboEmployee.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance53.BackColor = System.Drawing.SystemColors.Window
        Me.cboEmployee.DisplayLayout.Override.CardAreaAppearance = Appearance53
        Appearance54.BorderColor = System.Drawing.Color.Silver
        Appearance54.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cboEmployee.DisplayLayout.Override.CellAppearance = Appearance54
        Me.cboEmployee.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cboEmployee.DisplayLayout.Override.CellPadding = 0
        Appearance55.BackColor = System.Drawing.SystemColors.Control
        Appearance55.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance55.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance55.BorderColor = System.Drawing.SystemColors.Window
        Me.cboEmployee.DisplayLayout.Override.GroupByRowAppearance = Appearance55
        Appearance56.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(250, Byte), Integer))
        Appearance56.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        Appearance56.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance56.TextHAlignAsString = "Left"
        Me.cboEmployee.DisplayLayout.Override.HeaderAppearance = Appearance56
        Me.cboEmployee.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cboEmployee.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.Standard
        Appearance57.BackColor = System.Drawing.SystemColors.Window
        Appearance57.BorderColor = System.Drawing.Color.Silver
        Me.cboEmployee.DisplayLayout.Override.RowAppearance = Appearance57
        Me.cboEmployee.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance58.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cboEmployee.DisplayLayout.Override.TemplateAddRowAppearance = Appearance58
        Me.cboEmployee.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboEmployee.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboEmployee.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cboEmployee.DisplayMember = "LastName"
        Me.cboEmployee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cboEmployee.Location = New System.Drawing.Point(72, 48)
        Me.cboEmployee.MaxLength = 25
        Me.cboEmployee.Name = "cboEmployee"
        Me.cboEmployee.Size = New System.Drawing.Size(216, 21)
        Me.cboEmployee.TabIndex = 4
        Me.cboEmployee.ValueMember = "EmployeeID"
        '
        'cboCustomer
        '
        Me.cboCustomer.AutoSize = False
        Me.cboCustomer.CheckedListSettings.CheckStateMember = ""
        Me.cboCustomer.DataMember = "Customers"
        Me.cboCustomer.DataSource = Me.dsNorthWind
        Appearance59.BackColor = System.Drawing.SystemColors.Window
        Appearance59.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cboCustomer.DisplayLayout.Appearance = Appearance59
        UltraGridColumn37.Header.VisiblePosition = 0
        UltraGridColumn38.Header.VisiblePosition = 1
        UltraGridColumn38.Width = 200
        UltraGridColumn39.Header.VisiblePosition = 2
        UltraGridColumn39.Hidden = True
        UltraGridColumn40.Header.VisiblePosition = 3
        UltraGridColumn40.Hidden = True
        UltraGridColumn41.Header.VisiblePosition = 4
        UltraGridColumn41.Hidden = True
        UltraGridColumn42.Header.VisiblePosition = 5
        UltraGridColumn42.Hidden = True
        UltraGridColumn43.Header.VisiblePosition = 6
        UltraGridColumn43.Hidden = True
        UltraGridColumn44.Header.VisiblePosition = 7
        UltraGridColumn44.Hidden = True
        UltraGridColumn45.Header.VisiblePosition = 8
        UltraGridColumn45.Hidden = True
        UltraGridColumn46.Header.VisiblePosition = 9
        UltraGridColumn46.Hidden = True
        UltraGridColumn47.Header.VisiblePosition = 10
        UltraGridColumn47.Hidden = True
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47})
        Me.cboCustomer.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.cboCustomer.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cboCustomer.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance60.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance60.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance60.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance60.BorderColor = System.Drawing.SystemColors.Window
        Me.cboCustomer.DisplayLayout.GroupByBox.Appearance = Appearance60
        Appearance61.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cboCustomer.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance61
        Me.cboCustomer.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance62.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance62.BackColor2 = System.Drawing.SystemColors.Control
        Appearance62.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance62.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cboCustomer.DisplayLayout.GroupByBox.PromptAppearance = Appearance62
        Me.cboCustomer.DisplayLayout.MaxColScrollRegions = 1
        Me.cboCustomer.DisplayLayout.MaxRowScrollRegions = 1
        Me.cboCustomer.DisplayLayout.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
        Appearance63.BackColor = System.Drawing.SystemColors.Window
        Appearance63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cboCustomer.DisplayLayout.Override.ActiveCellAppearance = Appearance63
        Appearance64.BackColor = System.Drawing.SystemColors.Highlight
        Appearance64.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cboCustomer.DisplayLayout.Override.ActiveRowAppearance = Appearance64
        Me.cboCustomer.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cboCustomer.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.cboCustomer.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance65.BackColor = System.Drawing.SystemColors.Window
        Me.cboCustomer.DisplayLayout.Override.CardAreaAppearance = Appearance65
        Appearance66.BorderColor = System.Drawing.Color.Silver
        Appearance66.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cboCustomer.DisplayLayout.Override.CellAppearance = Appearance66
        Me.cboCustomer.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cboCustomer.DisplayLayout.Override.CellPadding = 0
        Appearance67.BackColor = System.Drawing.SystemColors.Control
        Appearance67.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance67.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance67.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance67.BorderColor = System.Drawing.SystemColors.Window
        Me.cboCustomer.DisplayLayout.Override.GroupByRowAppearance = Appearance67
        Appearance70.BackColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(250, Byte), Integer))
        Appearance70.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        Appearance70.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance70.TextHAlignAsString = "Left"
        Me.cboCustomer.DisplayLayout.Override.HeaderAppearance = Appearance70
        Me.cboCustomer.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cboCustomer.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.Standard
        Appearance71.BackColor = System.Drawing.SystemColors.Window
        Appearance71.BorderColor = System.Drawing.Color.Silver
        Me.cboCustomer.DisplayLayout.Override.RowAppearance = Appearance71
        Me.cboCustomer.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance72.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cboCustomer.DisplayLayout.Override.TemplateAddRowAppearance = Appearance72
        Me.cboCustomer.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cboCustomer.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cboCustomer.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cboCustomer.DisplayMember = "CustomerID"
        Me.cboCustomer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cboCustomer.Location = New System.Drawing.Point(72, 24)
        Me.cboCustomer.MaxLength = 25
        Me.cboCustomer.Name = "cboCustomer"
        Me.cboCustomer.Size = New System.Drawing.Size(216, 21)
        Me.cboCustomer.TabIndex = 1
        Me.cboCustomer.ValueMember = "CustomerID"
        '
        'UltraLabel6
        '
        Appearance73.BackColor = System.Drawing.Color.Transparent
        Appearance73.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance73
        Me.UltraLabel6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UltraLabel6.Location = New System.Drawing.Point(8, 96)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(56, 23)
        Me.UltraLabel6.TabIndex = 9
        Me.UltraLabel6.Text = "Freight"
        '
        'UltraLabel5
        '
        Appearance74.BackColor = System.Drawing.Color.Transparent
        Appearance74.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance74
        Me.UltraLabel5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UltraLabel5.Location = New System.Drawing.Point(8, 72)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(56, 23)
        Me.UltraLabel5.TabIndex = 6
        Me.UltraLabel5.Text = "ShipVia"
        '
        'UltraLabel1
        '
        Appearance75.BackColor = System.Drawing.Color.Transparent
        Appearance75.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance75
        Me.UltraLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UltraLabel1.Location = New System.Drawing.Point(8, 48)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(56, 23)
        Me.UltraLabel1.TabIndex = 3
        Me.UltraLabel1.Text = "Employee"
        '
        'DRAMEVIALabelAccountingObjectCaption
        '
        Appearance76.BackColor = System.Drawing.Color.Transparent
        Appearance76.TextVAlignAsString = "Middle"
        Me.DRAMEVIALabelAccountingObjectCaption.Appearance = Appearance76
        Me.DRAMEVIALabelAccountingObjectCaption.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DRAMEVIALabelAccountingObjectCaption.Location = New System.Drawing.Point(8, 24)
        Me.DRAMEVIALabelAccountingObjectCaption.Name = "DRAMEVIALabelAccountingObjectCaption"
        Me.DRAMEVIALabelAccountingObjectCaption.Size = New System.Drawing.Size(72, 23)
        Me.DRAMEVIALabelAccountingObjectCaption.TabIndex = 0
        Me.DRAMEVIALabelAccountingObjectCaption.Text = "Customer"
        '
        'grpInfo
        '
        Me.grpInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpInfo.Controls.Add(Me.dteShippedDate)
        Me.grpInfo.Controls.Add(Me.dteRequiredDate)
        Me.grpInfo.Controls.Add(Me.dteOrderDate)
        Me.grpInfo.Controls.Add(Me.UltraLabel4)
        Me.grpInfo.Controls.Add(Me.UltraLabel3)
        Me.grpInfo.Controls.Add(Me.UltraLabel2)
        Appearance77.FontData.BoldAsString = "True"
        Me.grpInfo.HeaderAppearance = Appearance77
        Me.grpInfo.Location = New System.Drawing.Point(579, 40)
        Me.grpInfo.Name = "grpInfo"
        Me.grpInfo.Size = New System.Drawing.Size(184, 128)
        Me.grpInfo.TabIndex = 2
        Me.grpInfo.Text = "Date info"
        Me.grpInfo.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'dteShippedDate
        '
        Me.dteShippedDate.Location = New System.Drawing.Point(88, 72)
        Me.dteShippedDate.Name = "dteShippedDate"
        Me.dteShippedDate.Size = New System.Drawing.Size(88, 21)
        Me.dteShippedDate.TabIndex = 5
        '
        'dteRequiredDate
        '
        Me.dteRequiredDate.DateTime = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dteRequiredDate.Location = New System.Drawing.Point(88, 48)
        Me.dteRequiredDate.Name = "dteRequiredDate"
        Me.dteRequiredDate.Size = New System.Drawing.Size(88, 21)
        Me.dteRequiredDate.TabIndex = 3
        Me.dteRequiredDate.Tag = "RefDate"
        Me.dteRequiredDate.Value = New Date(1900, 1, 1, 0, 0, 0, 0)
        '
        'dteOrderDate
        '
        Me.dteOrderDate.Location = New System.Drawing.Point(88, 24)
        Me.dteOrderDate.Name = "dteOrderDate"
        Me.dteOrderDate.Size = New System.Drawing.Size(88, 21)
        Me.dteOrderDate.TabIndex = 1
        '
        'UltraLabel4
        '
        Appearance96.BackColor = System.Drawing.Color.Transparent
        Appearance96.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance96
        Me.UltraLabel4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UltraLabel4.Location = New System.Drawing.Point(8, 72)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(80, 23)
        Me.UltraLabel4.TabIndex = 4
        Me.UltraLabel4.Text = "ShippedDate"
        '
        'UltraLabel3
        '
        Appearance97.BackColor = System.Drawing.Color.Transparent
        Appearance97.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance97
        Me.UltraLabel3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UltraLabel3.Location = New System.Drawing.Point(8, 48)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(80, 23)
        Me.UltraLabel3.TabIndex = 2
        Me.UltraLabel3.Text = "RequiredDate"
        '
        'UltraLabel2
        '
        Appearance98.BackColor = System.Drawing.Color.Transparent
        Appearance98.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance98
        Me.UltraLabel2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UltraLabel2.Location = New System.Drawing.Point(8, 24)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(72, 23)
        Me.UltraLabel2.TabIndex = 0
        Me.UltraLabel2.Text = "OrderDate"
        '
        'lblTitle
        '
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.lblTitle.Size = New System.Drawing.Size(773, 32)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Order detail"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_frmOrderDetail_Toolbars_Dock_Area_Left
        '
        Me._frmOrderDetail_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._frmOrderDetail_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._frmOrderDetail_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._frmOrderDetail_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmOrderDetail_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 47)
        Me._frmOrderDetail_Toolbars_Dock_Area_Left.Name = "_frmOrderDetail_Toolbars_Dock_Area_Left"
        Me._frmOrderDetail_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(0, 574)
        Me._frmOrderDetail_Toolbars_Dock_Area_Left.ToolbarsManager = Me.tbrMain
        '
        'tbrMain
        '
        Me.tbrMain.DesignerFlags = 0
        Me.tbrMain.DockWithinContainer = Me
        Me.tbrMain.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.tbrMain.LockToolbars = True
        Me.tbrMain.MdiMergeable = False
        Me.tbrMain.ShowFullMenusDelay = 500
        Me.tbrMain.ShowShortcutsInToolTips = True
        Me.tbrMain.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.Office2007
        UltraToolbar1.DockedColumn = 0
        UltraToolbar1.DockedRow = 0
        UltraToolbar1.FloatingLocation = New System.Drawing.Point(49, 206)
        UltraToolbar1.FloatingSize = New System.Drawing.Size(519, 76)
        ButtonTool9.InstanceProps.IsFirstInGroup = True
        PopupMenuTool6.InstanceProps.IsFirstInGroup = True
        ButtonTool11.InstanceProps.IsFirstInGroup = True
        UltraToolbar1.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool1, PopupMenuTool2, ButtonTool1, PopupMenuTool3, ButtonTool2, ButtonTool3, ButtonTool4, ButtonTool5, ButtonTool6, ButtonTool7, ButtonTool8, ButtonTool9, ButtonTool10, PopupMenuTool4, PopupMenuTool5, PopupMenuTool6, ButtonTool11, ButtonTool12})
        UltraToolbar1.Text = "Main Toolbar"
        Me.tbrMain.Toolbars.AddRange(New Infragistics.Win.UltraWinToolbars.UltraToolbar() {UltraToolbar1})
        Me.tbrMain.ToolbarSettings.CaptionPlacement = Infragistics.Win.TextPlacement.RightOfImage
        Me.tbrMain.ToolbarSettings.ToolDisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        Me.tbrMain.ToolbarSettings.ToolSpacing = 4
        PopupMenuTool7.DropDownArrowStyle = Infragistics.Win.UltraWinToolbars.DropDownArrowStyle.Segmented
        Appearance68.Image = CType(resources.GetObject("Appearance68.Image"), Object)
        PopupMenuTool7.SharedPropsInternal.AppearancesSmall.Appearance = Appearance68
        PopupMenuTool7.SharedPropsInternal.Caption = "Previuos"
        PopupMenuTool7.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F7
        PopupMenuTool7.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool13, ButtonTool14})
        PopupMenuTool8.DropDownArrowStyle = Infragistics.Win.UltraWinToolbars.DropDownArrowStyle.Segmented
        Appearance69.Image = CType(resources.GetObject("Appearance69.Image"), Object)
        PopupMenuTool8.SharedPropsInternal.AppearancesSmall.Appearance = Appearance69
        PopupMenuTool8.SharedPropsInternal.Caption = "Next"
        PopupMenuTool8.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F8
        PopupMenuTool8.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool15, ButtonTool16})
        Appearance88.Image = CType(resources.GetObject("Appearance88.Image"), Object)
        ButtonTool17.SharedPropsInternal.AppearancesSmall.Appearance = Appearance88
        ButtonTool17.SharedPropsInternal.Caption = "Previuos"
        ButtonTool17.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F7
        ButtonTool18.SharedPropsInternal.Caption = "First"
        Appearance89.Image = CType(resources.GetObject("Appearance89.Image"), Object)
        ButtonTool19.SharedPropsInternal.AppearancesSmall.Appearance = Appearance89
        ButtonTool19.SharedPropsInternal.Caption = "Next"
        ButtonTool19.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F8
        ButtonTool20.SharedPropsInternal.Caption = "Last"
        Appearance90.Image = CType(resources.GetObject("Appearance90.Image"), Object)
        ButtonTool21.SharedPropsInternal.AppearancesSmall.Appearance = Appearance90
        ButtonTool21.SharedPropsInternal.Caption = "Edit"
        ButtonTool21.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlE
        Appearance91.Image = CType(resources.GetObject("Appearance91.Image"), Object)
        ButtonTool22.SharedPropsInternal.AppearancesSmall.Appearance = Appearance91
        ButtonTool22.SharedPropsInternal.Caption = "Save"
        ButtonTool22.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlS
        Appearance92.Image = CType(resources.GetObject("Appearance92.Image"), Object)
        ButtonTool23.SharedPropsInternal.AppearancesSmall.Appearance = Appearance92
        ButtonTool23.SharedPropsInternal.Caption = "Delete"
        ButtonTool23.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlD
        Appearance93.Image = CType(resources.GetObject("Appearance93.Image"), Object)
        ButtonTool24.SharedPropsInternal.AppearancesSmall.Appearance = Appearance93
        ButtonTool24.SharedPropsInternal.Caption = "Cancel"
        ButtonTool24.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlU
        Appearance94.Image = CType(resources.GetObject("Appearance94.Image"), Object)
        ButtonTool25.SharedPropsInternal.AppearancesSmall.Appearance = Appearance94
        ButtonTool25.SharedPropsInternal.Caption = "Refresh"
        ButtonTool25.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F5
        Appearance95.Image = CType(resources.GetObject("Appearance95.Image"), Object)
        ButtonTool26.SharedPropsInternal.AppearancesSmall.Appearance = Appearance95
        ButtonTool26.SharedPropsInternal.Caption = "Help"
        ButtonTool26.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.F1
        Appearance78.Image = CType(resources.GetObject("Appearance78.Image"), Object)
        ButtonTool27.SharedPropsInternal.AppearancesSmall.Appearance = Appearance78
        ButtonTool27.SharedPropsInternal.Caption = "Close"
        ButtonTool27.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlF4
        Appearance79.Image = CType(resources.GetObject("Appearance79.Image"), Object)
        ButtonTool28.SharedPropsInternal.AppearancesSmall.Appearance = Appearance79
        ButtonTool28.SharedPropsInternal.Caption = "Post"
        ButtonTool28.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlG
        ButtonTool29.SharedPropsInternal.Caption = "Thêm dòng chứng từ mới"
        ButtonTool29.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlIns
        ButtonTool30.SharedPropsInternal.Caption = "Xóa dòng chứng từ"
        ButtonTool30.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlDel
        PopupMenuTool9.SharedPropsInternal.Caption = "popDetail"
        ButtonTool31.InstanceProps.IsFirstInGroup = True
        ButtonTool33.InstanceProps.IsFirstInGroup = True
        PopupMenuTool9.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool10, ButtonTool31, ButtonTool32, ButtonTool33})
        Appearance80.Image = CType(resources.GetObject("Appearance80.Image"), Object)
        PopupMenuTool11.SharedPropsInternal.AppearancesSmall.Appearance = Appearance80
        PopupMenuTool11.SharedPropsInternal.Caption = "Utility"
        PopupMenuTool11.SharedPropsInternal.Category = "Utility"
        PopupMenuTool11.SharedPropsInternal.ToolTipText = "Tiện ích (Ctrl+T)"
        ButtonTool47.InstanceProps.IsFirstInGroup = True
        PopupMenuTool11.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool34, ButtonTool35, ButtonTool36, ButtonTool37, ButtonTool38, ButtonTool39, ButtonTool40, ButtonTool41, ButtonTool42, ButtonTool43, ButtonTool44, ButtonTool45, ButtonTool46, ButtonTool47})
        ButtonTool48.SharedPropsInternal.Caption = "Thêm khách hàng, nhà cung cấp..."
        ButtonTool48.SharedPropsInternal.Category = "Utility"
        ButtonTool49.SharedPropsInternal.Caption = "Thêm kho..."
        ButtonTool49.SharedPropsInternal.Category = "Utility"
        ButtonTool50.SharedPropsInternal.Caption = "Thêm vật tư..."
        ButtonTool50.SharedPropsInternal.Category = "Utility"
        ButtonTool51.SharedPropsInternal.Caption = "Thêm tài sản cố định..."
        ButtonTool51.SharedPropsInternal.Category = "Utility"
        ButtonTool52.SharedPropsInternal.Caption = "Thêm mã thống kê..."
        ButtonTool52.SharedPropsInternal.Category = "Utility"
        ButtonTool53.SharedPropsInternal.Caption = "Thêm mới từ chứng từ hiện thời..."
        ButtonTool53.SharedPropsInternal.Category = "Utility"
        ButtonTool54.SharedPropsInternal.Caption = "Tùy chọn in..."
        PopupMenuTool12.DropDownArrowStyle = Infragistics.Win.UltraWinToolbars.DropDownArrowStyle.Segmented
        Appearance81.Image = CType(resources.GetObject("Appearance81.Image"), Object)
        PopupMenuTool12.SharedPropsInternal.AppearancesSmall.Appearance = Appearance81
        PopupMenuTool12.SharedPropsInternal.Caption = "In"
        PopupMenuTool12.SharedPropsInternal.ToolTipText = "In (Ctrl+P)"
        ButtonTool56.InstanceProps.IsFirstInGroup = True
        PopupMenuTool12.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool55, ButtonTool56})
        ButtonTool57.SharedPropsInternal.Caption = "In chứng từ hiện thời"
        ButtonTool58.SharedPropsInternal.Caption = "Xem số dư tài khoản"
        PopupMenuTool13.DropDownArrowStyle = Infragistics.Win.UltraWinToolbars.DropDownArrowStyle.Segmented
        Appearance82.Image = CType(resources.GetObject("Appearance82.Image"), Object)
        PopupMenuTool13.SharedPropsInternal.AppearancesSmall.Appearance = Appearance82
        PopupMenuTool13.SharedPropsInternal.Caption = "New"
        PopupMenuTool13.SharedPropsInternal.Category = "New Voucher"
        PopupMenuTool13.SharedPropsInternal.Visible = False
        Appearance83.Image = CType(resources.GetObject("Appearance83.Image"), Object)
        ButtonTool59.SharedPropsInternal.AppearancesSmall.Appearance = Appearance83
        ButtonTool59.SharedPropsInternal.Caption = "Browse"
        ButtonTool59.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlL
        PopupMenuTool14.SharedPropsInternal.Caption = "Định khoản"
        PopupMenuTool14.SharedPropsInternal.Enabled = False
        PopupMenuTool14.SharedPropsInternal.Visible = False
        ButtonTool60.SharedPropsInternal.Caption = "Thêm công cụ dụng cụ..."
        ButtonTool60.SharedPropsInternal.Category = "Utility"
        ButtonTool61.SharedPropsInternal.Caption = "Thêm nhân viên..."
        ButtonTool61.SharedPropsInternal.Category = "Utility"
        PopupMenuTool15.SharedPropsInternal.Caption = "popTax"
        ButtonTool64.InstanceProps.IsFirstInGroup = True
        PopupMenuTool15.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool62, ButtonTool63, ButtonTool64})
        Appearance84.Image = CType(resources.GetObject("Appearance84.Image"), Object)
        PopupMenuTool16.SharedPropsInternal.AppearancesSmall.Appearance = Appearance84
        PopupMenuTool16.SharedPropsInternal.Caption = "Tamplete"
        PopupMenuTool16.SharedPropsInternal.ToolTipText = "Mẫu (Ctrl+M)"
        Appearance85.Image = CType(resources.GetObject("Appearance85.Image"), Object)
        ButtonTool65.SharedPropsInternal.AppearancesSmall.Appearance = Appearance85
        ButtonTool65.SharedPropsInternal.Caption = "&New"
        ButtonTool65.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlN
        Appearance86.Image = CType(resources.GetObject("Appearance86.Image"), Object)
        ButtonTool66.SharedPropsInternal.AppearancesSmall.Appearance = Appearance86
        ButtonTool66.SharedPropsInternal.Caption = "Hạch toán"
        ButtonTool66.SharedPropsInternal.Enabled = False
        ButtonTool66.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlO
        ButtonTool66.SharedPropsInternal.Visible = False
        ButtonTool67.SharedPropsInternal.Caption = "Thêm ĐT tập hợp CP..."
        ButtonTool67.SharedPropsInternal.Category = "Utility"
        ButtonTool68.SharedPropsInternal.Caption = "Thêm phương thức thanh toán..."
        ButtonTool68.SharedPropsInternal.Category = "Utility"
        ButtonTool69.SharedPropsInternal.Caption = "Thêm phương thức vận chuyển..."
        ButtonTool69.SharedPropsInternal.Category = "Utility"
        ButtonTool70.SharedPropsInternal.Caption = "Thêm phòng ban..."
        ButtonTool70.SharedPropsInternal.Category = "Utility"
        ButtonTool71.SharedPropsInternal.Caption = "Thêm mục chi..."
        ButtonTool71.SharedPropsInternal.Category = "Utility"
        PopupMenuTool17.SharedPropsInternal.Caption = "Thiết lập thứ tự chứng từ"
        PopupMenuTool17.SharedPropsInternal.Category = "Utility"
        PopupMenuTool17.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool72})
        ButtonTool73.SharedPropsInternal.Caption = "Chỉnh giờ"
        ButtonTool73.SharedPropsInternal.Category = "Utility"
        Appearance87.Image = CType(resources.GetObject("Appearance87.Image"), Object)
        ButtonTool74.SharedPropsInternal.AppearancesSmall.Appearance = Appearance87
        ButtonTool74.SharedPropsInternal.Caption = "Phân bổ"
        ButtonTool74.SharedPropsInternal.Enabled = False
        ButtonTool74.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlL
        ButtonTool74.SharedPropsInternal.Visible = False
        ButtonTool75.SharedPropsInternal.Caption = "Thêm mới hợp đồng..."
        Me.tbrMain.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupMenuTool7, PopupMenuTool8, ButtonTool17, ButtonTool18, ButtonTool19, ButtonTool20, ButtonTool21, ButtonTool22, ButtonTool23, ButtonTool24, ButtonTool25, ButtonTool26, ButtonTool27, ButtonTool28, ButtonTool29, ButtonTool30, PopupMenuTool9, PopupMenuTool11, ButtonTool48, ButtonTool49, ButtonTool50, ButtonTool51, ButtonTool52, ButtonTool53, ButtonTool54, PopupMenuTool12, ButtonTool57, ButtonTool58, PopupMenuTool13, ButtonTool59, PopupMenuTool14, ButtonTool60, ButtonTool61, PopupMenuTool15, PopupMenuTool16, ButtonTool65, ButtonTool66, ButtonTool67, ButtonTool68, ButtonTool69, ButtonTool70, ButtonTool71, PopupMenuTool17, ButtonTool73, ButtonTool74, ButtonTool75})
        '
        '_frmOrderDetail_Toolbars_Dock_Area_Right
        '
        Me._frmOrderDetail_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._frmOrderDetail_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._frmOrderDetail_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._frmOrderDetail_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmOrderDetail_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(773, 47)
        Me._frmOrderDetail_Toolbars_Dock_Area_Right.Name = "_frmOrderDetail_Toolbars_Dock_Area_Right"
        Me._frmOrderDetail_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(0, 574)
        Me._frmOrderDetail_Toolbars_Dock_Area_Right.ToolbarsManager = Me.tbrMain
        '
        '_frmOrderDetail_Toolbars_Dock_Area_Top
        '
        Me._frmOrderDetail_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._frmOrderDetail_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._frmOrderDetail_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._frmOrderDetail_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmOrderDetail_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._frmOrderDetail_Toolbars_Dock_Area_Top.Name = "_frmOrderDetail_Toolbars_Dock_Area_Top"
        Me._frmOrderDetail_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(773, 47)
        Me._frmOrderDetail_Toolbars_Dock_Area_Top.ToolbarsManager = Me.tbrMain
        '
        '_frmOrderDetail_Toolbars_Dock_Area_Bottom
        '
        Me._frmOrderDetail_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._frmOrderDetail_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._frmOrderDetail_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._frmOrderDetail_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmOrderDetail_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 621)
        Me._frmOrderDetail_Toolbars_Dock_Area_Bottom.Name = "_frmOrderDetail_Toolbars_Dock_Area_Bottom"
        Me._frmOrderDetail_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(773, 0)
        Me._frmOrderDetail_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.tbrMain
        '
        'frmOrderDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(773, 621)
        Me.Controls.Add(Me.frmOrderDetail_Fill_Panel)
        Me.Controls.Add(Me._frmOrderDetail_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._frmOrderDetail_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._frmOrderDetail_Toolbars_Dock_Area_Top)
        Me.Controls.Add(Me._frmOrderDetail_Toolbars_Dock_Area_Bottom)
        Me.Name = "frmOrderDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Order detail"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.frmOrderDetail_Fill_Panel.ResumeLayout(False)
        CType(Me.tabDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDetail.ResumeLayout(False)
        Me.scpDetail.ResumeLayout(False)
        CType(Me.drpProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsNorthWind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsOrderDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpGeneral, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGeneral.ResumeLayout(False)
        Me.grpGeneral.PerformLayout()
        CType(Me.UltraTextEditor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboShipVia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEmployee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpInfo.ResumeLayout(False)
        Me.grpInfo.PerformLayout()
        CType(Me.dteShippedDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteRequiredDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteOrderDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbrMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents frmOrderDetail_Fill_Panel As System.Windows.Forms.Panel
    Friend WithEvents tbrMain As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents _frmOrderDetail_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _frmOrderDetail_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _frmOrderDetail_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _frmOrderDetail_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Protected Friend WithEvents lblTitle As System.Windows.Forms.Label
    Protected Friend WithEvents grpGeneral As Infragistics.Win.Misc.UltraGroupBox
    Protected Friend WithEvents grpInfo As Infragistics.Win.Misc.UltraGroupBox
    Protected Friend WithEvents StatusBar As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Protected Friend WithEvents tabDetail As Infragistics.Win.UltraWinTabControl.UltraTabStripControl
    Protected Friend WithEvents scpDetail As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents grdDetail As Infragistics.Win.UltraWinGrid.UltraGrid
    Public WithEvents cboCustomer As Infragistics.Win.UltraWinGrid.UltraCombo
    Public WithEvents DRAMEVIALabelAccountingObjectCaption As Infragistics.Win.Misc.UltraLabel
    Public WithEvents cboEmployee As Infragistics.Win.UltraWinGrid.UltraCombo
    Public WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents dteOrderDate As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Public WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Public WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Public WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents dteShippedDate As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents dteRequiredDate As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Public WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Public WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents dsNorthWind As DataSetNorthWind
    Friend WithEvents bsOrderDetail As System.Windows.Forms.BindingSource
    Friend WithEvents txtFreight As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Public WithEvents cboShipVia As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents drpProduct As Infragistics.Win.UltraWinGrid.UltraDropDown
    Friend WithEvents UltraTextEditor3 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
End Class
