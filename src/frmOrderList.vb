Imports Infragistics.Win.UltraWinGrid
Partial Public Class frmOrderList
    Private oNorthWindObject As New NorthWindObject

    Private Sub ShowFormDetail(ByVal mode As EditMode)
        If mode = EditMode.AddNew Then
            ' Thêm mới một bản ghi cho đơn hàng
            Me.AddNewOrder()
        End If
        ' The dialog works on whatever row is current in bsList, so a new order must be added and
        ' selected before the dialog is created.
        With New frmOrderDetail
            ' Thiết lập các thuộc tính của form chi tiết
            .EditMode = mode
            ' The dialog gets this list's own binding source and data object, so it works on the
            ' same rows the grid shows.
            .OrderBindingSource = Me.bsList
            .NorthWindObject = oNorthWindObject
            .Owner = Me
            'Hiện thị form chi tiết ở dạng ShowDialog
            .ShowDialog()
            ' A form shown modally is not disposed when it closes.
            .Dispose()
        End With

    End Sub
    ''' <summary>
    ''' Moving to the new row raises PositionChanged, which loads that order's line items.
    ''' </summary>
    Public Sub AddNewOrder()
        ' Thêm mới một bản ghi cho đối tượng đơn hàng
        Dim newItem As DataSetNorthWind.OrdersRow = oNorthWindObject.AddNewItem(Me.dsNorthWind)
        ' Đưa dòng mới được thêm lên vị trí đầu tiên
        Me.bsList.Position = Me.bsList.Find("OrderID", newItem.OrderID)
    End Sub
    Private Sub frmOrderList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Lấy dữ liệu đơn hàng ban đầu
            oNorthWindObject.LoadOrderList(Me.dsNorthWind)
        Catch ex As Exception
            ' A load failure is only shown; the form still opens.
            MessageBox.Show(ex.ToString())
        End Try
    End Sub
    Private Sub tbrMain_ToolClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) _
                Handles tbrMain.ToolClick
        Try
            ' Keys must match the tool keys set in the designer; a key with no case does nothing.
            Select Case e.Tool.Key
                Case "mnuNew"
                    ShowFormDetail(EditMode.AddNew)
                    Exit Sub
                Case "mnuEdit"
                    'Xem/Sửa
                    ShowFormDetail(EditMode.Edit)
                    Exit Sub
                Case "mnuDelete"
                    'Xóa
                    Exit Sub
                Case "mnuPrint"
                    'In
                    Exit Sub
                ' DataSet.Clear empties every table, so line items loaded for earlier selections
                ' go too.
                Case "mnuRefresh"
                    'Làm mới data
                    'Xóa toàn bộ dữ liệu tạm
                    dsNorthWind.Clear()
                    'Load lấy danh sách đơn đặt hàng ban đầu.
                    oNorthWindObject.LoadOrderList(Me.dsNorthWind)
                    Exit Sub
                Case "mnuHelp"
                    'Trợ giúp
                    Exit Sub
                Case "popEdit" 'Sửa
                    Exit Sub
                Case "mnuDuplicate" 'Nhân bản
                    Exit Sub
                Case "popNew"
                    Exit Sub
                Case "popRefresh" 'Làm mới.
                    Exit Sub
                Case "mnuPost" 'Ghi chứng từ
                    Exit Sub
                Case "mnuUnPost" 'Bỏ ghi chứng từ
                    Exit Sub
                Case "mnuImport"
                    'Nhập khẩu
                    Exit Sub
                Case "mnuExport"
                    'Xuất khẩu
                    Exit Sub
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.ToString())
        End Try

    End Sub
    ''' <summary>
    ''' Fires on every row change, including the move in AddNewOrder; Current is Nothing when the
    ''' list is empty, so no detail load then.
    ''' </summary>
    Private Sub bsList_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsList.PositionChanged
        Try
            If bsList.Current IsNot Nothing Then
                oNorthWindObject.LoadOrderDetail(dsNorthWind, CInt(CType(bsList.Current, DataRowView).Row.Item("OrderID")))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString())
        End Try
    End Sub
    Private Sub grdList_DoubleClickRow(ByVal sender As Object, ByVal e As DoubleClickRowEventArgs) Handles grdList.DoubleClickRow
        ShowFormDetail(EditMode.Edit)
    End Sub
End Class
