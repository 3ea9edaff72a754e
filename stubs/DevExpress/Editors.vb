' Stand-in for DevExpress (XtraEditors, XtraLayout, XtraBars, Ribbon): plain WinForms controls; skins do nothing.
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors
    Public Enum NavigatorButtonsTextLocation
        None
        Begin
        [End]
        Center
    End Enum

    Public Class XtraForm
        Inherits Form
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    Public Class SimpleButton
        Inherits Button
    End Class

    ''' <summary>A label that sizes to its text, as the suite's does by default.</summary>
    Public Class LabelControl
        Inherits Label
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Sub New()
            AutoSize = True
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        ''' <summary>
        ''' Shadows Panel's own BorderStyle with a plain value that nothing reads, so setting it
        ''' draws no border, whereas the suite's panel draws the chosen border style.
        ''' </summary>
        Public Shadows Property BorderStyle As Controls.BorderStyles
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ProgressBarControl
        Inherits ProgressBar
        Public ReadOnly Property Properties As New Repository.RepositoryItem

        ''' <summary>The bar's value.</summary>
        Public Property Position As Integer
            Get
                Return Value
            End Get
            Set(ByVal v As Integer)
                ' The bounds come from the WinForms bar's Minimum and Maximum, as Properties here
                ' has none, while the suite's control takes them from its Properties; a value
                ' outside is pulled to the nearer end, so 150 on a 0 to 100 bar gives 100.
                Value = Math.Max(Minimum, Math.Min(Maximum, v))
            End Set
        End Property
    End Class

    ''' <summary>The navigator a grid embeds: settings only.</summary>
    Public Class ControlNavigator
        Inherits Control
        Public Property AllowHtmlTextInToolTip As DefaultBoolean
        Public Property TextLocation As NavigatorButtonsTextLocation
        Public Property ToolTip As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Property ToolTipTitle As String
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
    End Enum
    Public Enum ButtonPredefines
        Glyph
        Close
        Right
        Left
        Up
        Down
        OK
        Plus
        Minus
        Redo
        Undo
        Combo
        SpinUp
        SpinDown
        SpinRight
        SpinLeft
        Ellipsis
        Delete
        DropDown
    End Enum

    Public Class EditorButton
        Public Sub New()
        End Sub
        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        Public Property Kind As ButtonPredefines
    End Class

    Public Class EditorButtonCollection
        Inherits List(Of EditorButton)
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Enum ScrollThumbStyle
        Rectangle
        ArrowDownRight
    End Enum

    ''' <summary>Editor settings for a grid column or bar item: kept, not used to edit.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String
        Public Property AccessibleDescription As String
        Public Property AccessibleName As String
        Public Property BorderStyle As Controls.BorderStyles
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemMemoExEdit
        Inherits RepositoryItem
        Public ReadOnly Property Buttons As New Controls.EditorButtonCollection
    End Class

    Public Class RepositoryItemZoomTrackBar
        Inherits RepositoryItem
        Public Property AllowFocused As Boolean = True
        Public Property Maximum As Integer
        Public Property ScrollThumbStyle As ScrollThumbStyle
        Public Property UseParentBackground As Boolean
    End Class

    Public Class RepositoryItemCollection
        Inherits List(Of RepositoryItem)
    End Class
End Namespace

Namespace DevExpress.XtraLayout
    Public Class OptionsItemText
        Public Property TextToControlDistance As Integer
    End Class

    ''' <summary>An item of a layout: where its control sits; the stand-in lays nothing out.</summary>
    Public Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize
        Private _text As String
        Private _textVisible As Boolean = True
        Public Property Name As String
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = value
                OnTextChanged()
            End Set
        End Property
        Public Property CustomizationFormText As String
        Public Property Location As Point
        Public Property Size As Size
        Public Property TextSize As Size
        Public Property TextToControlDistance As Integer
        Public Property TextVisible As Boolean
            Get
                Return _textVisible
            End Get
            Set(ByVal value As Boolean)
                _textVisible = value
                OnTextChanged()
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        ''' <summary>Called when the item's text or its visibility changes.</summary>
        Protected Overridable Sub OnTextChanged()
        End Sub
    End Class

    ''' <summary>Shows its Text as the caption of its control: a label just left of it, unless TextVisible is off.</summary>
    Public Class LayoutControlItem
        Inherits BaseLayoutItem
        Private _control As Control
        Private ReadOnly _caption As New Label With {.AutoSize = True}
        Public Property Control As Control
            Get
                Return _control
            End Get
            Set(ByVal value As Control)
                _control = value
                OnTextChanged()
            End Set
        End Property
        Protected Overrides Sub OnTextChanged()
            ' Unlike the suite, which draws an item's text inside the layout, this adds a real
            ' label beside the control; while the control has no parent nothing happens, so text
            ' set earlier shows only when Text, TextVisible or Control is set again, and the label
            ' stays put if the control moves later.
            If _control Is Nothing OrElse _control.Parent Is Nothing Then Return
            _caption.Text = Text
            _caption.Visible = TextVisible AndAlso Not String.IsNullOrEmpty(Text)
            ' The label ends TextToControlDistance pixels left of the control, 3 pixels lower: a
            ' control at Left 120 with distance 5 and a caption 40 wide puts it at x 75.
            _caption.Location = New Point(_control.Left - TextToControlDistance - _caption.PreferredWidth, _control.Top + 3)
            If _caption.Parent Is Nothing Then _control.Parent.Controls.Add(_caption)
        End Sub
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
    End Class

    Public Class LayoutControlGroup
        Inherits BaseLayoutItem
        Public ReadOnly Property Items As New List(Of BaseLayoutItem)
        Public ReadOnly Property OptionsItemText As New OptionsItemText
    End Class

    ''' <summary>A panel holding the controls where the designer placed them.</summary>
    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property Root As LayoutControlGroup
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars
    Public Enum BarButtonStyle
        [Default]
        Check
        DropDown
        CheckDropDown
    End Enum
    Public Enum BarItemLinkAlignment
        [Default]
        Left
        Right
    End Enum
    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum

    ''' <summary>A command of a ribbon or status bar: settings only.</summary>
    Public Class BarItem
        Inherits Component
        Public Property Id As Integer
        Public Property Name As String
        Public Property Caption As String
        Public Property Enabled As Boolean = True
        Public Property Alignment As BarItemLinkAlignment
        Public Property Visibility As BarItemVisibility
        Public Property Glyph As Image
        Public Property LargeGlyph As Image
        Public Property SuperTip As SuperToolTip
        Public Property RibbonStyle As Ribbon.RibbonItemStyles
        Public Property TextAlignment As StringAlignment
        Public Property LeftIndent As Integer
        Public Property RightIndent As Integer
    End Class

    Public Class BarStaticItem
        Inherits BarItem
    End Class

    Public Class BarItemLinkCollection
        Inherits List(Of BarItem)
        Public Overloads Sub Add(ByVal item As BarItem, ByVal beginGroup As Boolean)
            ' beginGroup is ignored and the item is only appended, whereas the suite starts a new
            ' group, with a separator before the link, when it is True.
            Add(item)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon
    Public Enum RibbonItemStyles
        [Default]
        Large
        SmallWithText
        SmallWithoutText
        All
    End Enum
    Public Enum RibbonQuickAccessToolbarLocation
        [Default]
        Above
        Below
        Hidden
    End Enum

    Public Class RibbonBarItems
        Inherits List(Of BarItem)
    End Class

    Public Class RibbonPageGroup
        Inherits Component
        Public Property Name As String
        Public Property Text As String
        Public Property Visible As Boolean = True
        Public Property Glyph As Image
        Public Property ShowCaptionButton As Boolean = True
        Public Property SuperTip As SuperToolTip
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
    End Class

    Public Class RibbonPageGroupCollection
        Inherits List(Of RibbonPageGroup)
    End Class

    Public Class RibbonPage
        Inherits Component
        Public Property Name As String
        Public Property Text As String
        Public ReadOnly Property Groups As New RibbonPageGroupCollection
    End Class

    Public Class RibbonPageCollection
        Inherits List(Of RibbonPage)
    End Class

    Public Class RibbonQuickAccessToolbar
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
    End Class

    ''' <summary>A plain strip: holds the pages and items, shows nothing of them.</summary>
    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize
        Public Property ApplicationIcon As Image
        Public Property MaxItemId As Integer
        Public Property SelectedPage As RibbonPage
        Public Property StatusBar As RibbonStatusBar
        Public Property ToolbarLocation As RibbonQuickAccessToolbarLocation
        Public Property TransparentEditors As Boolean
        Public ReadOnly Property Items As New RibbonBarItems
        Public ReadOnly Property Pages As New RibbonPageCollection
        Public ReadOnly Property RepositoryItems As New XtraEditors.Repository.RepositoryItemCollection
        Public ReadOnly Property Toolbar As New RibbonQuickAccessToolbar
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RibbonStatusBar
        Inherits Control
        Public Property Ribbon As RibbonControl
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
    End Class

    Public Class RibbonForm
        Inherits XtraEditors.XtraForm
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
    End Class
End Namespace
