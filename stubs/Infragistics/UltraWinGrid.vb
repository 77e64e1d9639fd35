' Stand-in for the Infragistics WinForms controls, which no package registry here serves: the grid
' on DataGridView, the combo on a drop-down-list ComboBox, and the drop-down that holds a list for a
' grid column. Look-only settings are accepted and kept; they do not change what is drawn.
Imports System.ComponentModel

Namespace Infragistics.Win.UltraWinGrid

    ''' <summary>
    ''' A grid on DataGridView: the first band's columns decide which bound columns show, and its
    ''' Override decides whether the rows can be changed and whether there is a new-row line.
    ''' </summary>
    Public Class UltraGrid
        Inherits DataGridView

        Public ReadOnly Property DisplayLayout As New UltraGridLayout

        Public Event DoubleClickRow As DoubleClickRowEventHandler
        Public Event AfterRowInsert As RowEventHandler

        ' The line started in the new-row line and not yet added to the list, its item, and the
        ' values AfterRowInsert left in it.
        Private m_addedRow As DataGridViewRow
        Private m_addedItem As IEditableObject
        Private m_addedValues As Object()
        ' Whether the current cell was reached by a click.
        Private m_currentClicked As Boolean

        ''' <summary>The current row, Nothing where there is none.</summary>
        Public ReadOnly Property ActiveRow As UltraGridRow
            Get
                If CurrentRow Is Nothing Then Return Nothing
                Return New UltraGridRow(CurrentRow)
            End Get
        End Property

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            ApplyLayout()
        End Sub

        Protected Overrides Sub OnDataBindingComplete(ByVal e As DataGridViewBindingCompleteEventArgs)
            MyBase.OnDataBindingComplete(e)
            ApplyLayout()
        End Sub

        Private Sub ApplyLayout()
            With DisplayLayout.Override
                Me.ReadOnly = .AllowUpdate = DefaultableBoolean.False
                AllowUserToAddRows = Not Me.ReadOnly AndAlso (.AllowAddNew = AllowAddNew.Yes OrElse .AllowAddNew = AllowAddNew.TemplateOnBottom)
                AllowUserToDeleteRows = .AllowDelete <> DefaultableBoolean.False
            End With
            If DisplayLayout.BandsSerializer.Count = 0 Then Return
            Dim band As UltraGridBand = DisplayLayout.BandsSerializer(0)
            For Each column As DataGridViewColumn In Columns.Cast(Of DataGridViewColumn)().ToArray()
                If Not column.IsDataBound OrElse TypeOf column Is DataGridViewComboBoxColumn Then Continue For
                Dim bandColumn As UltraGridColumn = band.Columns(column.DataPropertyName)
                If bandColumn Is Nothing Then
                    column.Visible = DisplayLayout.NewColumnLoadStyle <> NewColumnLoadStyle.Hide
                Else
                    column.Visible = Not bandColumn.Hidden
                    If column.Visible AndAlso bandColumn.ValueListName <> "" Then ShowValueList(column, bandColumn.ValueListName)
                End If
            Next
        End Sub

        ''' <summary>
        ''' Puts a combo column in place of the bound column, listing the named drop-down's display
        ''' member and storing its value member.
        ''' </summary>
        Private Sub ShowValueList(ByVal column As DataGridViewColumn, ByVal valueListName As String)
            Dim form As Form = FindForm()
            If form Is Nothing Then Return
            Dim dropDown As UltraDropDown = form.Controls.Find(valueListName, True).OfType(Of UltraDropDown)().FirstOrDefault()
            If dropDown Is Nothing Then Return
            Dim name As String = column.Name & "_" & valueListName
            If Not Columns.Contains(name) Then
                Columns.Insert(column.Index + 1, New DataGridViewComboBoxColumn With {
                    .CellTemplate = New ValueListCell, .Name = name, .DataPropertyName = column.DataPropertyName, .HeaderText = column.HeaderText,
                    .DataSource = New BindingSource(dropDown.DataSource, dropDown.DataMember),
                    .DisplayMember = dropDown.DisplayMember, .ValueMember = dropDown.ValueMember})
            End If
            column.Visible = False
        End Sub

        Protected Overrides Sub OnCellDoubleClick(ByVal e As DataGridViewCellEventArgs)
            MyBase.OnCellDoubleClick(e)
            If e.RowIndex >= 0 AndAlso Not Rows(e.RowIndex).IsNewRow Then
                RaiseEvent DoubleClickRow(Me, New DoubleClickRowEventArgs())
            End If
        End Sub

        ''' <summary>
        ''' Leaving the line that the new-row line started ends it first: a cell still in edit is
        ''' written, then the line is added or dropped. A dropped line moves the new-row line up by
        ''' one: a move there goes to its new place, and Mono's caller, which holds the old one, is
        ''' told that its own move was not made.
        ''' </summary>
        Protected Overrides Function SetCurrentCellAddressCore(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal setAnchorCellAddress As Boolean, ByVal validateCurrentCell As Boolean, ByVal throughMouseClick As Boolean) As Boolean
            Dim clickedAgain As Boolean = throughMouseClick AndAlso New Point(columnIndex, rowIndex) = CurrentCellAddress
            If Not clickedAgain AndAlso Not CommitCell() Then Return False
            If m_addedRow IsNot Nothing AndAlso rowIndex <> m_addedRow.Index Then
                If Not EndEdit() Then Return False
                Dim toNewRow As Boolean = rowIndex >= 0 AndAlso rowIndex = NewRowIndex
                If EndAddedRow() AndAlso toNewRow Then
                    SetCurrentCellAddressCore(columnIndex, NewRowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
                    Return False
                End If
            End If
            ' Mono gives the list the new-row line's index as its position, which the list moves back
            ' onto its last item, taking the current cell along; the list is put there first.
            If rowIndex > 0 AndAlso rowIndex = NewRowIndex Then BindingContext(DataSource, DataMember).Position = rowIndex - 1
            ' A click on the current cell begins its edit only once the cell has been clicked: one
            ' reached with the keyboard is clicked into first, as any other cell is.
            If clickedAgain Then
                throughMouseClick = m_currentClicked
                m_currentClicked = True
            Else
                m_currentClicked = throughMouseClick
            End If
            Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
        End Function

        ''' <summary>A click off the started line ends it before Mono finds the row clicked.</summary>
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            If Not CommitCell() Then Return
            If m_addedRow IsNot Nothing AndAlso HitTest(e.X, e.Y).RowIndex <> m_addedRow.Index Then UpdateData()
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            If Not CommitCell() Then Return
            MyBase.OnLeave(e)
            EndAddedRow()
        End Sub

        ''' <summary>Writes the cell in edit and ends the line started in the new-row line.</summary>
        Public Sub UpdateData()
            If CommitCell() AndAlso EndEdit() Then EndAddedRow()
        End Sub

        ''' <summary>
        ''' Writes the text of the cell in edit to its row. Mono's EndEdit, where the text does not
        ''' parse, ends the row's edit instead, which adds a started line as it is (or fails on it), so
        ''' the grid writes the cell first and stays there while it cannot.
        ''' </summary>
        Private Function CommitCell() As Boolean
            Return Not IsCurrentCellInEditMode OrElse CommitEdit(DataGridViewDataErrorContexts.Commit)
        End Function

        ''' <summary>
        ''' Mono's own new-row handling adds the line at its first ended cell and then starts another;
        ''' here the new-row line only marks where a line starts, in OnCellBeginEdit.
        ''' </summary>
        Protected Overrides Sub OnUserAddedRow(ByVal e As DataGridViewRowEventArgs)
        End Sub

        ''' <summary>
        ''' An edit that begins in the new-row line starts a line: a new item of the source, shown above
        ''' the new-row line, made the active row and handed to AfterRowInsert, then edited instead.
        ''' </summary>
        Protected Overrides Sub OnCellBeginEdit(ByVal e As DataGridViewCellCancelEventArgs)
            If e.RowIndex < 0 OrElse e.RowIndex <> NewRowIndex Then
                MyBase.OnCellBeginEdit(e)
                Return
            End If
            e.Cancel = True
            m_addedItem = CType(CType(CType(DataSource, BindingSource).List, IBindingList).AddNew(), IEditableObject)
            m_addedRow = Rows(NewRowIndex - 1)
            CurrentCell = m_addedRow.Cells(e.ColumnIndex)
            RaiseEvent AfterRowInsert(Me, New RowEventArgs())
            m_addedValues = ValuesOf(m_addedRow)
            BeginEdit(True)
        End Sub

        ''' <summary>
        ''' A line still started when the grid goes (a cell whose text did not parse) is dropped
        ''' first: Mono's own clearing of the rows would drop it midway and fail.
        ''' </summary>
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso m_addedItem IsNot Nothing Then
                CancelEdit()
                m_addedItem.CancelEdit()
                m_addedRow = Nothing
                m_addedItem = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub

        Private Shared Function ValuesOf(ByVal row As DataGridViewRow) As Object()
            Return row.Cells.Cast(Of DataGridViewCell)().Select(Function(cell) cell.Value).ToArray()
        End Function

        ''' <summary>
        ''' Ends the started line: one the user left as AfterRowInsert made it is dropped, any other is
        ''' added to the list, and one the data refuses (a duplicate or missing key) is dropped and the
        ''' error shown. Returns whether a line was dropped.
        ''' </summary>
        Private Function EndAddedRow() As Boolean
            Dim row As DataGridViewRow = m_addedRow
            Dim item As IEditableObject = m_addedItem
            m_addedRow = Nothing
            m_addedItem = Nothing
            ' A list filled or cleared meanwhile has taken the line with it.
            If row Is Nothing OrElse row.DataGridView IsNot Me Then Return False
            If ValuesOf(row).SequenceEqual(m_addedValues) Then
                item.CancelEdit()
                Return True
            End If
            ' Adding raises ItemAdded once more, for which Mono's grid would show a second row, so the
            ' source holds its events meanwhile.
            Dim source As BindingSource = CType(DataSource, BindingSource)
            Dim failure As Exception = Nothing
            source.RaiseListChangedEvents = False
            Try
                item.EndEdit()
            Catch ex As Exception
                failure = ex
            Finally
                source.RaiseListChangedEvents = True
            End Try
            If failure Is Nothing Then Return False
            item.CancelEdit()
            MessageBox.Show(failure.Message)
            ' Mono does not give the keyboard back to the grid once the message is closed.
            Focus()
            Return True
        End Function
    End Class

    ''' <summary>
    ''' A combo cell that shows the display member of the list item whose value member is the cell's
    ''' value, and stores the value member of the item picked (Mono's own cell does neither).
    ''' </summary>
    Friend Class ValueListCell
        Inherits DataGridViewComboBoxCell

        Protected Overrides Function GetFormattedValue(ByVal value As Object, ByVal rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, ByVal valueTypeConverter As TypeConverter, ByVal formattedValueTypeConverter As TypeConverter, ByVal context As DataGridViewDataErrorContexts) As Object
            Return Convert.ToString(Find(ValueMember, value, DisplayMember))
        End Function

        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, ByVal formattedValueTypeConverter As TypeConverter, ByVal valueTypeConverter As TypeConverter) As Object
            Return If(Find(DisplayMember, formattedValue, ValueMember), DBNull.Value)
        End Function

        Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)
            MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)
            Dim editor As ComboBox = CType(DataGridView.EditingControl, ComboBox)
            editor.SelectedIndex = editor.FindStringExact(CStr(initialFormattedValue))
        End Sub

        ''' <summary>The toMember of the list item whose fromMember is value, Nothing where none is.</summary>
        Private Function Find(ByVal fromMember As String, ByVal value As Object, ByVal toMember As String) As Object
            For Each item As Object In CType(DataSource, IList)
                Dim properties As PropertyDescriptorCollection = TypeDescriptor.GetProperties(item)
                If Convert.ToString(properties(fromMember).GetValue(item)) = Convert.ToString(value) Then Return properties(toMember).GetValue(item)
            Next
            Return Nothing
        End Function
    End Class

    Public Delegate Sub DoubleClickRowEventHandler(ByVal sender As Object, ByVal e As DoubleClickRowEventArgs)
    Public Delegate Sub RowEventHandler(ByVal sender As Object, ByVal e As RowEventArgs)

    Public Class DoubleClickRowEventArgs
        Inherits EventArgs
    End Class

    Public Class RowEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>A grid row; its cells read and write the bound item's values.</summary>
    Public Class UltraGridRow
        Private ReadOnly m_row As DataGridViewRow

        Friend Sub New(ByVal row As DataGridViewRow)
            m_row = row
        End Sub

        Public ReadOnly Property Cells(ByVal key As String) As UltraGridCell
            Get
                Return New UltraGridCell(m_row, key)
            End Get
        End Property
    End Class

    Public Class UltraGridCell
        Private ReadOnly m_row As DataGridViewRow
        Private ReadOnly m_key As String

        Friend Sub New(ByVal row As DataGridViewRow, ByVal key As String)
            m_row = row
            m_key = key
        End Sub

        Public Property Value As Object
            Get
                Return TypeDescriptor.GetProperties(m_row.DataBoundItem)(m_key).GetValue(m_row.DataBoundItem)
            End Get
            Set(ByVal value As Object)
                TypeDescriptor.GetProperties(m_row.DataBoundItem)(m_key).SetValue(m_row.DataBoundItem, value)
                m_row.DataGridView.InvalidateRow(m_row.Index)
            End Set
        End Property
    End Class

    ''' <summary>A hidden holder of a list, shown by the grid columns that name it.</summary>
    Public Class UltraDropDown
        Inherits Control
        Implements ISupportInitialize

        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property DisplayMember As String
        Public Property ValueMember As String
        Public ReadOnly Property DisplayLayout As New UltraGridLayout

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A drop-down list of DataSource's DataMember. Value is the ValueMember of the chosen row, or
    ''' Nothing; it is kept while the list is still empty and shown once the row is there.
    ''' </summary>
    Public Class UltraCombo
        Inherits ComboBox
        Implements ISupportInitialize

        Private m_dataSource As Object
        Private m_dataMember As String
        Private m_value As Object

        Public Event ValueChanged As EventHandler

        Public ReadOnly Property DisplayLayout As New UltraGridLayout
        Public ReadOnly Property CheckedListSettings As New CheckedListSettings

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            CausesValidation = False
        End Sub

        Public Shadows Property DataSource As Object
            Get
                Return m_dataSource
            End Get
            Set(ByVal value As Object)
                m_dataSource = value
                BindList()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return m_dataMember
            End Get
            Set(ByVal value As String)
                m_dataMember = value
                BindList()
            End Set
        End Property

        Private Sub BindList()
            If m_dataSource Is Nothing Then Return
            Dim list As New BindingSource(m_dataSource, m_dataMember)
            MyBase.DataSource = list
            AddHandler list.ListChanged, Sub(sender, e) ShowValue()
        End Sub

        Public Property Value As Object
            Get
                Return m_value
            End Get
            Set(ByVal value As Object)
                m_value = value
                ShowValue()
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub ShowValue()
            If m_value Is Nothing OrElse m_value Is DBNull.Value Then
                SelectedIndex = -1
            Else
                SelectedValue = m_value
            End If
        End Sub

        Protected Overrides Sub OnSelectionChangeCommitted(ByVal e As EventArgs)
            MyBase.OnSelectionChangeCommitted(e)
            Value = SelectedValue
            WriteBindings(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class CheckedListSettings
        Public Property CheckStateMember As String
    End Class

    Public Class UltraGridLayout
        Public Property Appearance As Appearance
        Public Property AutoFitStyle As AutoFitStyle
        Public Property BorderStyle As UIElementBorderStyle
        Public Property CaptionVisible As DefaultableBoolean
        Public Property MaxColScrollRegions As Integer
        Public Property MaxRowScrollRegions As Integer
        Public Property NewColumnLoadStyle As NewColumnLoadStyle
        Public Property ScrollBounds As ScrollBounds
        Public Property ScrollStyle As ScrollStyle
        Public Property ViewStyle As ViewStyle
        Public Property ViewStyleBand As ViewStyleBand
        Public ReadOnly Property BandsSerializer As New List(Of UltraGridBand)
        Public ReadOnly Property EmptyRowSettings As New EmptyRowSettings
        Public ReadOnly Property GroupByBox As New GroupByBox
        Public ReadOnly Property Override As New UltraGridOverride
    End Class

    Public Class EmptyRowSettings
        Public Property ShowEmptyRows As Boolean
    End Class

    Public Class GroupByBox
        Public Property Appearance As Appearance
        Public Property BandLabelAppearance As Appearance
        Public Property BorderStyle As UIElementBorderStyle
        Public Property PromptAppearance As Appearance
    End Class

    Public Class UltraGridOverride
        Public Property ActiveCellAppearance As Appearance
        Public Property ActiveRowAppearance As Appearance
        Public Property AllowAddNew As AllowAddNew
        Public Property AllowDelete As DefaultableBoolean
        Public Property AllowRowFiltering As DefaultableBoolean
        Public Property AllowUpdate As DefaultableBoolean
        Public Property BorderStyleCell As UIElementBorderStyle
        Public Property BorderStyleHeader As UIElementBorderStyle
        Public Property BorderStyleRow As UIElementBorderStyle
        Public Property CardAreaAppearance As Appearance
        Public Property CellAppearance As Appearance
        Public Property CellClickAction As CellClickAction
        Public Property CellPadding As Integer
        Public Property FilterOperatorDefaultValue As FilterOperatorDefaultValue
        Public Property FilterRowAppearance As Appearance
        Public Property FilterRowAppearanceActive As Appearance
        Public Property FilterRowPrompt As String
        Public Property FilterUIType As FilterUIType
        Public Property GroupByRowAppearance As Appearance
        Public Property HeaderAppearance As Appearance
        Public Property HeaderClickAction As HeaderClickAction
        Public Property HeaderStyle As HeaderStyle
        Public Property RowAppearance As Appearance
        Public Property RowSelectorAppearance As Appearance
        Public Property RowSelectors As DefaultableBoolean
        Public Property SelectedRowAppearance As Appearance
        Public Property SelectTypeCell As SelectType
        Public Property SelectTypeRow As SelectType
        Public Property SummaryDisplayArea As SummaryDisplayAreas
        Public Property SummaryFooterAppearance As Appearance
        Public Property SummaryFooterCaptionVisible As DefaultableBoolean
        Public Property SummaryValueAppearance As Appearance
        Public Property TemplateAddRowAppearance As Appearance
        Public Property TemplateAddRowPrompt As String
    End Class

    Public Class UltraGridBand
        Public Sub New(ByVal key As String, ByVal parentIndex As Integer)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As String
        Public ReadOnly Property Columns As New ColumnsCollection
    End Class

    Public Class ColumnsCollection
        Private ReadOnly m_columns As New List(Of UltraGridColumn)

        Public Sub AddRange(ByVal columns() As Object)
            m_columns.AddRange(columns.Cast(Of UltraGridColumn)())
        End Sub

        ''' <summary>The column of that key, Nothing where there is none.</summary>
        Default Public ReadOnly Property Item(ByVal key As String) As UltraGridColumn
            Get
                Return m_columns.Find(Function(column) column.Key = key)
            End Get
        End Property
    End Class

    Public Class UltraGridColumn
        Public Sub New(ByVal key As String)
            Me.Key = key
        End Sub

        ''' <summary>A column whose values are chosen from the list of the named drop-down.</summary>
        Public Sub New(ByVal key As String, ByVal index As Integer, ByVal valueListName As String)
            Me.Key = key
            Me.ValueListName = valueListName
        End Sub

        Public ReadOnly Property Key As String
        Public ReadOnly Property ValueListName As String = ""
        Public Property CellAppearance As Appearance
        Public Property Hidden As Boolean
        Public Property Width As Integer
        Public ReadOnly Property Header As New ColumnHeader
    End Class

    Public Class ColumnHeader
        Public Property VisiblePosition As Integer
    End Class

    Public Enum AllowAddNew
        [Default]
        Yes
        TemplateOnBottom
    End Enum

    Public Enum AutoFitStyle
        None
        ExtendLastColumn
    End Enum

    Public Enum CellClickAction
        [Default]
        EditAndSelectText
        RowSelect
    End Enum

    Public Enum FilterOperatorDefaultValue
        [Default]
        Contains
    End Enum

    Public Enum FilterUIType
        [Default]
        FilterRow
    End Enum

    Public Enum HeaderClickAction
        [Default]
        SortMulti
    End Enum

    Public Enum NewColumnLoadStyle
        Show
        Hide
    End Enum

    Public Enum ScrollBounds
        ScrollToLastItem
        ScrollToFill
    End Enum

    Public Enum ScrollStyle
        [Deferred]
        Immediate
    End Enum

    Public Enum SelectType
        [Default]
        None
        Extended
    End Enum

    Public Enum SummaryDisplayAreas
        [Default]
        InGroupByRows
        BottomFixed
    End Enum

    Public Enum ViewStyle
        MultiBand
        SingleBand
    End Enum

    Public Enum ViewStyleBand
        [Default]
        OutlookGroupBy
    End Enum
End Namespace
