' Stand-in for the Infragistics WinForms controls, which no package registry here serves: the
' editors, label, group box, status bar and tab strip, built on their Windows Forms counterparts.
' Look-only settings are accepted and kept; they do not change what is drawn.
Imports System.ComponentModel

Namespace Infragistics.Win

    Friend Module BindingWriter
        ''' <summary>
        ''' Writes a value the user changed to the control's data source at once: Mono's
        ''' BindingSource.EndEdit does not read it from the control. The editors that do this skip
        ''' validation, where Mono's binding refuses an empty value and so keeps the form open.
        ''' </summary>
        Friend Sub WriteBindings(ByVal control As Control)
            For Each binding As Binding In control.DataBindings
                Try
                    binding.WriteValue()
                Catch ex As FormatException
                End Try
            Next
        End Sub
    End Module
End Namespace

Namespace Infragistics.Win.UltraWinEditors

    Public Class UltraTextEditor
        Inherits TextBox
        Implements ISupportInitialize

        Public Property Appearance As Appearance

        Public Sub New()
            CausesValidation = False
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            If Focused Then WriteBindings(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A date editor on a DateTimePicker with a check box: Value is the date, or Nothing when the
    ''' box is cleared.
    ''' </summary>
    Public Class UltraDateTimeEditor
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly m_picker As New DateTimePicker With {.Dock = DockStyle.Fill, .ShowCheckBox = True, .Format = DateTimePickerFormat.Short}

        Public Event ValueChanged As EventHandler

        Public Sub New()
            CausesValidation = False
            m_picker.CausesValidation = False
            Controls.Add(m_picker)
            AddHandler m_picker.ValueChanged, Sub(sender, e)
                                                  RaiseEvent ValueChanged(Me, EventArgs.Empty)
                                                  If m_picker.Focused Then WriteBindings(Me)
                                              End Sub
            ' Mono's picker raises no ValueChanged when its check box is clicked.
            AddHandler m_picker.MouseUp, Sub(sender, e) WriteBindings(Me)
        End Sub

        Public Property Value As Object
            Get
                If m_picker.Checked Then Return m_picker.Value
                Return Nothing
            End Get
            Set(ByVal value As Object)
                If value Is Nothing OrElse value Is DBNull.Value Then
                    m_picker.Checked = False
                Else
                    m_picker.Value = CDate(value)
                    m_picker.Checked = True
                End If
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property DateTime As Date
            Get
                Return m_picker.Value
            End Get
            Set(ByVal value As Date)
                m_picker.Value = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace Infragistics.Win.Misc

    Public Class UltraLabel
        Inherits Label

        Public Property Appearance As Appearance
    End Class

    Public Class UltraGroupBox
        Inherits GroupBox
        Implements ISupportInitialize

        Public Property HeaderAppearance As Appearance
        Public Property ViewStyle As GroupBoxViewStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Enum GroupBoxViewStyle
        [Default]
        Office2007
    End Enum
End Namespace

Namespace Infragistics.Win.UltraWinStatusBar

    Public Class UltraStatusBar
        Inherits StatusStrip

        Public Shadows Property BorderStyle As UIElementBorderStyle
        Public Property BorderStylePanel As UIElementBorderStyle
        Public Shadows Property Padding As UIElementMargins
        Public Property ViewStyle As ViewStyle
        Public ReadOnly Property Panels As New StatusPanelsCollection(Me)
    End Class

    Public Class StatusPanelsCollection
        Private ReadOnly m_statusBar As UltraStatusBar

        Friend Sub New(ByVal statusBar As UltraStatusBar)
            m_statusBar = statusBar
        End Sub

        ''' <summary>Each panel shows as a label of its key and width.</summary>
        Public Sub AddRange(ByVal panels() As UltraStatusPanel)
            For Each panel As UltraStatusPanel In panels
                Dim label As New ToolStripStatusLabel With {.Name = panel.Key, .AutoSize = panel.Width = 0, .Spring = panel.SizingMode = PanelSizingMode.Automatic}
                If panel.Width > 0 Then label.Width = panel.Width
                m_statusBar.Items.Add(label)
            Next
        End Sub
    End Class

    Public Class UltraStatusPanel
        Public Property Appearance As Appearance
        Public Property Key As String
        Public Property SizingMode As PanelSizingMode
        Public Property Width As Integer
    End Class

    Public Class UIElementMargins
        Public Sub New(ByVal left As Integer, ByVal top As Integer, ByVal right As Integer, ByVal bottom As Integer)
        End Sub
    End Class

    Public Enum PanelSizingMode
        [Default]
        Adjustable
        Automatic
    End Enum

    Public Enum ViewStyle
        [Default]
        Office2007
    End Enum
End Namespace

Namespace Infragistics.Win.UltraWinTabControl

    ''' <summary>A tab strip without tabs: it shows its shared controls page.</summary>
    Public Class UltraTabStripControl
        Inherits Panel
        Implements ISupportInitialize

        Private m_sharedControlsPage As UltraTabSharedControlsPage

        Public ReadOnly Property SharedControls As New List(Of Control)
        Public Property Style As UltraTabControlStyle
        Public Property ViewStyle As ViewStyle

        Public Property SharedControlsPage As UltraTabSharedControlsPage
            Get
                Return m_sharedControlsPage
            End Get
            Set(ByVal value As UltraTabSharedControlsPage)
                m_sharedControlsPage = value
                value.Dock = DockStyle.Fill
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UltraTabSharedControlsPage
        Inherits Panel
    End Class

    Public Enum UltraTabControlStyle
        [Default]
        FlatIconAndText
    End Enum

    Public Enum ViewStyle
        [Default]
        VisualStudio2005
    End Enum
End Namespace
