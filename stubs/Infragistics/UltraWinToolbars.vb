' Stand-in for the Infragistics WinForms controls, which no package registry here serves: the
' toolbars manager, which builds real menus, tool strips and context menus on its form when its
' initialisation ends. Look-only settings are accepted and kept; they do not change what is drawn.
Imports System.ComponentModel
Imports Infragistics.Win.UltraWinGrid

Namespace Infragistics.Win.UltraWinToolbars

    ''' <summary>
    ''' Tools holds the root tool of each key; toolbars and popup menus hold instances of those keys.
    ''' Every item built for a key follows its root tool's SharedProps, and a click on it raises
    ''' ToolClick with that tool.
    ''' </summary>
    Public Class UltraToolbarsManager
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly m_contextMenus As New List(Of KeyValuePair(Of Control, String))
        Private ReadOnly m_items As New List(Of KeyValuePair(Of ToolStripItem, ToolBase))

        Public Event ToolClick As ToolClickEventHandler

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property Tools As New RootToolsCollection
        Public ReadOnly Property Toolbars As New List(Of UltraToolbar)
        Public ReadOnly Property ToolbarSettings As New ToolbarSettings
        Public Property DockWithinContainer As Control
        Public Property DockWithinContainerBaseType As Type
        Public Property DesignerFlags As Integer
        Public Property LockToolbars As Boolean
        Public Property MdiMergeable As Boolean
        Public Property ShowFullMenusDelay As Integer
        Public Property ShowShortcutsInToolTips As Boolean
        Public Property Style As ToolbarStyle

        ''' <summary>Gives the control a right-click menu of the tools of that popup menu.</summary>
        Public Sub SetContextMenuUltra(ByVal control As Control, ByVal popupMenuKey As String)
            m_contextMenus.Add(New KeyValuePair(Of Control, String)(control, popupMenuKey))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>
        ''' Toolbars, tools and context menus are built once, here, from what the collections and
        ''' SetContextMenuUltra hold at that moment. A tool, toolbar or context menu added later
        ''' never appears in this stub, whereas Infragistics shows those added at run time.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Dim area As UltraToolbarsDockArea = DockWithinContainer.Controls.OfType(Of UltraToolbarsDockArea)().FirstOrDefault(
                Function(dockArea) dockArea.ToolbarsManager Is Me AndAlso dockArea.DockedPosition = DockedPosition.Top)
            For Each toolbar As UltraToolbar In Toolbars.OrderBy(Function(bar) Not bar.IsMainMenuBar)
                Dim strip As ToolStrip = If(toolbar.IsMainMenuBar, New MenuStrip(), New ToolStrip())
                strip.Name = toolbar.Key
                strip.Dock = DockStyle.Top
                ' Tools wrap onto more rows rather than overflow, which Mono draws over the first tool.
                strip.LayoutStyle = ToolStripLayoutStyle.Flow
                AddHandler strip.SizeChanged, Sub(sender, e) area.Height = area.Controls.Cast(Of Control)().Sum(Function(control) control.Height)
                AddItems(strip.Items, toolbar.NonInheritedTools, toolbar.IsMainMenuBar, True)
                area.Controls.Add(strip)
                area.Controls.SetChildIndex(strip, 0)
                If toolbar.IsMainMenuBar AndAlso TypeOf DockWithinContainer Is Form Then
                    CType(DockWithinContainer, Form).MainMenuStrip = CType(strip, MenuStrip)
                End If
            Next
            For Each pair As KeyValuePair(Of Control, String) In m_contextMenus
                Dim menu As New ContextMenuStrip()
                AddItems(menu.Items, CType(Tools(pair.Value), PopupMenuTool).Tools, True, False)
                pair.Key.ContextMenuStrip = menu
            Next
            For Each tool As ToolBase In Tools.All
                Dim root As ToolBase = tool
                AddHandler root.SharedProps.Changed, Sub(sender, e) RefreshItems(root)
                RefreshItems(root)
            Next
        End Sub

        Private Sub AddItems(ByVal items As ToolStripItemCollection, ByVal instances As IEnumerable(Of ToolBase),
                             ByVal inMenu As Boolean, ByVal withShortcuts As Boolean)
            For Each instance As ToolBase In instances
                Dim root As ToolBase = If(Tools.Exists(instance.Key), Tools(instance.Key), instance)
                If instance.InstanceProps.IsFirstInGroup AndAlso items.Count > 0 Then items.Add(New ToolStripSeparator())
                Dim item As ToolStripItem
                If TypeOf root Is PopupMenuTool Then
                    Dim dropDown As ToolStripDropDownItem = If(inMenu, New ToolStripMenuItem(), CType(New ToolStripDropDownButton(), ToolStripDropDownItem))
                    AddItems(dropDown.DropDownItems, CType(root, PopupMenuTool).Tools, True, withShortcuts)
                    item = dropDown
                Else
                    If inMenu Then
                        Dim menuItem As New ToolStripMenuItem()
                        If withShortcuts Then menuItem.ShortcutKeys = CType(root.SharedProps.Shortcut, Keys)
                        item = menuItem
                    Else
                        item = New ToolStripButton()
                    End If
                    ' Infragistics only raises ToolClick. This handler does more: first every
                    ' UltraGrid under DockWithinContainer updates its data, and afterwards every
                    ' binding under it reads its value again.
                    AddHandler item.Click, Sub(sender, e)
                                               ' A tool takes no focus, so a click on it does not leave the grid
                                               ' being typed in: grids end their cell and line first, as
                                               ' leaving them would.
                                               Dim controls() As Control = AllControls(DockWithinContainer).ToArray()
                                               For Each grid As UltraGrid In controls.OfType(Of UltraGrid)()
                                                   grid.UpdateData()
                                               Next
                                               RaiseEvent ToolClick(Me, New ToolClickEventArgs(root))
                                               ' Mono's bindings show no value that a tool puts back into the
                                               ' data (a Cancel's RejectChanges), so bound controls read theirs.
                                               For Each binding As Binding In controls.SelectMany(Function(control) control.DataBindings.Cast(Of Binding)())
                                                   binding.ReadValue()
                                               Next
                                           End Sub
                End If
                item.Name = root.Key
                item.Tag = instance.InstanceProps.Caption
                item.Image = TryCast(root.SharedProps.AppearancesSmall.Appearance?.Image, Image)
                items.Add(item)
                m_items.Add(New KeyValuePair(Of ToolStripItem, ToolBase)(item, root))
            Next
        End Sub

        ''' <summary>The controls within parent, at any depth.</summary>
        Private Shared Iterator Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
            For Each control As Control In parent.Controls
                Yield control
                For Each child As Control In AllControls(control)
                    Yield child
                Next
            Next
        End Function

        ''' <summary>Shows the root tool's caption, Enabled and Visible on every item of its key.</summary>
        Private Sub RefreshItems(ByVal root As ToolBase)
            For Each pair As KeyValuePair(Of ToolStripItem, ToolBase) In m_items
                If pair.Value Is root Then
                    pair.Key.Text = If(CStr(pair.Key.Tag), root.SharedProps.Caption)
                    pair.Key.Enabled = root.SharedProps.Enabled
                    pair.Key.Visible = root.SharedProps.Visible
                End If
            Next
        End Sub
    End Class

    Public Delegate Sub ToolClickEventHandler(ByVal sender As Object, ByVal e As ToolClickEventArgs)

    Public Class ToolClickEventArgs
        Inherits EventArgs

        Public Sub New(ByVal tool As ToolBase)
            Me.Tool = tool
        End Sub

        Public ReadOnly Property Tool As ToolBase
    End Class

    Public Class RootToolsCollection
        Private ReadOnly m_tools As New Dictionary(Of String, ToolBase)

        Public Sub AddRange(ByVal tools() As ToolBase)
            For Each tool As ToolBase In tools
                m_tools.Add(tool.Key, tool)
            Next
        End Sub

        Public Function Exists(ByVal key As String) As Boolean
            Return m_tools.ContainsKey(key)
        End Function

        Default Public ReadOnly Property Item(ByVal key As String) As ToolBase
            Get
                Return m_tools(key)
            End Get
        End Property

        Friend ReadOnly Property All As IEnumerable(Of ToolBase)
            Get
                Return m_tools.Values
            End Get
        End Property
    End Class

    Public Class ToolsCollection
        Inherits List(Of ToolBase)
    End Class

    Public MustInherit Class ToolBase
        Private ReadOnly m_sharedProps As New SharedProps

        Protected Sub New(ByVal key As String)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As String
        Public ReadOnly Property InstanceProps As New InstanceProps

        ''' <summary>The settings that every instance of this key shares.</summary>
        Public ReadOnly Property SharedProps As SharedProps
            Get
                Return m_sharedProps
            End Get
        End Property

        Public ReadOnly Property SharedPropsInternal As SharedProps
            Get
                Return m_sharedProps
            End Get
        End Property
    End Class

    Public Class ButtonTool
        Inherits ToolBase

        Public Sub New(ByVal key As String)
            MyBase.New(key)
        End Sub
    End Class

    Public Class PopupControlContainerTool
        Inherits ToolBase

        Public Sub New(ByVal key As String)
            MyBase.New(key)
        End Sub
    End Class

    Public Class PopupMenuTool
        Inherits ToolBase

        Public Sub New(ByVal key As String)
            MyBase.New(key)
        End Sub

        Public ReadOnly Property Tools As New ToolsCollection
        Public Property DropDownArrowStyle As DropDownArrowStyle
    End Class

    Public Class SharedProps
        Private m_caption As String
        Private m_enabled As Boolean = True
        Private m_visible As Boolean = True

        ''' <summary>
        ''' Only Caption, Enabled and Visible raise Changed, so setting Shortcut, ToolTipText or the
        ''' small image after EndInit reaches no built item. In Infragistics, a change to any shared
        ''' property shows on every instance of the tool.
        ''' </summary>
        Friend Event Changed As EventHandler

        Public Property Caption As String
            Get
                Return m_caption
            End Get
            Set(ByVal value As String)
                m_caption = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return m_enabled
            End Get
            Set(ByVal value As Boolean)
                m_enabled = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return m_visible
            End Get
            Set(ByVal value As Boolean)
                m_visible = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Shortcut As Shortcut
        Public Property Category As String
        Public Property MergeOrder As Integer
        Public Property Tag As Object
        ''' <summary>
        ''' This text is kept but never shown, because built items get no tool tip; Infragistics
        ''' shows it when the pointer rests on the tool.
        ''' </summary>
        Public Property ToolTipText As String
        Public ReadOnly Property AppearancesSmall As New AppearancesSmall
    End Class

    Public Class AppearancesSmall
        Public Property Appearance As Appearance
    End Class

    Public Class InstanceProps
        Public Property Caption As String
        Public Property IsFirstInGroup As Boolean
    End Class

    Public Class UltraToolbar
        Public Sub New(ByVal key As String)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As String
        Public ReadOnly Property NonInheritedTools As New ToolsCollection
        Public ReadOnly Property Settings As New ToolbarSettings
        Public Property DockedColumn As Integer
        Public Property DockedRow As Integer
        Public Property FloatingLocation As Point
        Public Property FloatingSize As Size
        Public Property IsMainMenuBar As Boolean
        Public Property Text As String
    End Class

    Public Class ToolbarSettings
        Public Property CaptionPlacement As TextPlacement
        Public Property ToolDisplayStyle As ToolDisplayStyle
        Public Property ToolSpacing As Integer
    End Class

    ''' <summary>The form's dock area of one side, where the manager puts its tool strips.</summary>
    Public Class UltraToolbarsDockArea
        Inherits Panel

        Private m_dockedPosition As DockedPosition

        Public Property ToolbarsManager As UltraToolbarsManager

        Public Property DockedPosition As DockedPosition
            Get
                Return m_dockedPosition
            End Get
            Set(ByVal value As DockedPosition)
                m_dockedPosition = value
                Dock = CType(value, DockStyle)
            End Set
        End Property
    End Class

    Public Enum DockedPosition
        Top = DockStyle.Top
        Bottom = DockStyle.Bottom
        Left = DockStyle.Left
        Right = DockStyle.Right
    End Enum

    Public Enum DropDownArrowStyle
        [Default]
        None
        Segmented
    End Enum

    Public Enum ToolDisplayStyle
        [Default]
        ImageAndText
    End Enum

    Public Enum ToolbarStyle
        [Default]
        OfficeXP
        Office2007
    End Enum
End Namespace
