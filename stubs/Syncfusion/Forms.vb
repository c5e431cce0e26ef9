' Stands in for Syncfusion's form-level pieces: Syncfusion.Windows.Forms.MetroForm and, in
' Syncfusion.Windows.Forms.Tools, RibbonForm, TabbedMDIManager (+ TabRendererMetro), StatusBarAdv
' and StatusBarAdvPanel. The forms are plain Forms (the native caption stays); MDI children stay
' ordinary MDI windows; the status bar lays its panels out left to right.
Imports System.ComponentModel

Namespace Syncfusion.Windows.Forms
    Public Class MetroForm
        Inherits Form
        Public Property CaptionAlign As HorizontalAlignment
        Public Property CaptionFont As Font
        Public Property ShowMaximizeBox As Boolean
            Get
                Return MaximizeBox
            End Get
            Set(value As Boolean)
                MaximizeBox = value
            End Set
        End Property
        Public Property ShowMinimizeBox As Boolean
            Get
                Return MinimizeBox
            End Get
            Set(value As Boolean)
                MinimizeBox = value
            End Set
        End Property
    End Class
End Namespace

Namespace Syncfusion.Windows.Forms.Tools
    Public Class RibbonForm
        Inherits Form
        Public Property ShowApplicationIcon As Boolean
            Get
                Return ShowIcon
            End Get
            Set(value As Boolean)
                ShowIcon = value
            End Set
        End Property
    End Class

    ''' <summary>Tab renderer type named by TabbedMDIManager.TabStyle.</summary>
    Public Class TabRendererMetro
    End Class

    ''' <summary>Keeps the form it is attached to an MDI container; its children stay ordinary
    ''' MDI windows. The tab look members are kept.</summary>
    Public Class TabbedMDIManager
        Inherits Component
        Private _form As Form
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public Property AttachedTo As Form
            Get
                Return _form
            End Get
            Set(value As Form)
                _form = value
                If value IsNot Nothing Then value.IsMdiContainer = True
            End Set
        End Property
        Public Property CloseButtonBackColor As Color
        Public Property CloseButtonToolTip As String
        Public Property DropDownButtonToolTip As String
        Public Property ImageSize As Size
        Public Property NeedUpdateHostedForm As Boolean
        Public Property ShowCloseButton As Boolean
        Public Property TabStyle As Type
        Public Property ThemeName As String
        Public Property ThemesEnabled As Boolean
        Public Property UseIconsInTabs As Boolean
    End Class

    ''' <summary>A status bar: its StatusBarAdvPanel children side by side, left to right.</summary>
    Public Class StatusBarAdv
        Inherits FlowLayoutPanel
        Implements ISupportInitialize
        Public Sub New()
            WrapContents = False
        End Sub
        Public Property BeforeTouchSize As Size
        Public Property CustomLayoutBounds As Rectangle
        Public Property Spacing As Size
        Public Property ThemesEnabled As Boolean
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>One field of a StatusBarAdv: a label showing its Text.</summary>
    Public Class StatusBarAdvPanel
        Inherits Label
        Implements ISupportInitialize
        Public Sub New()
            TextAlign = ContentAlignment.MiddleLeft
        End Sub
        Public Property BeforeTouchSize As Size
        Public Property ThemesEnabled As Boolean
        ''' <summary>An AutoSize panel fits its text's width but stays as tall as the bar, so its
        ''' text is centred like the others' and not clipped below.</summary>
        Public Overrides Function GetPreferredSize(proposedSize As Size) As Size
            Dim s = MyBase.GetPreferredSize(proposedSize)
            Return New Size(s.Width, Math.Max(s.Height, If(Parent Is Nothing, 0, Parent.DisplayRectangle.Height - Margin.Vertical)))
        End Function
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
