' Stands in for Syncfusion's ribbon (Syncfusion.Windows.Forms.Tools): RibbonControlAdv,
' ToolStripTabItem (+ its RibbonPanel), ToolStripEx and ToolStripPanelItem. The ribbon is a panel
' with a row of tab buttons (each ToolStripTabItem added through Header.AddMainItem) over the
' selected tab's Panel, which lays its ToolStripEx strips side by side with each strip's Text as
' the group caption beneath it.
Imports System.ComponentModel

Namespace Syncfusion.Windows.Forms.Tools
    Public Class ToolStripEx
        Inherits ToolStrip
        Public Enum ColorScheme
            Silver = 1
        End Enum
        Public Sub New()
            MyBase.New()
        End Sub
        Public Property Office12Mode As Boolean
        Public Property Image As Image
    End Class

    ''' <summary>A group of items inside a ribbon strip: MDI's designer declares one and never
    ''' creates it, so only the type is needed.</summary>
    Public Class ToolStripPanelItem
        Inherits ToolStripItem
    End Class

    ''' <summary>A ribbon tab: its header button, and the Panel shown when it is selected.</summary>
    Public Class ToolStripTabItem
        Inherits ToolStripButton
        Public ReadOnly Property Panel As New RibbonPanel()
        Public Property Position As Integer
    End Class

    ''' <summary>The body of a ribbon tab: lays its strips out left to right, each as wide as
    ''' its items and its caption need, writes each strip's Text under it, and scrolls sideways
    ''' when the strips are wider than the ribbon.</summary>
    Public Class RibbonPanel
        Inherits Panel
        Public Property ScrollPosition As Integer
        Public Sub New()
            AutoScroll = True
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim x = 2 + AutoScrollPosition.X
            For Each c As Control In Controls
                Dim w = Math.Max(c.GetPreferredSize(New Size(0, 0)).Width, TextRenderer.MeasureText(c.Text, Font).Width + 8)
                c.SetBounds(x, 1, w, c.Height)
                c.PerformLayout()
                x += w + 5
            Next
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each c As Control In Controls
                TextRenderer.DrawText(e.Graphics, c.Text, Font, New Rectangle(c.Left, c.Bottom + 1, c.Width, Math.Max(0, Height - c.Bottom - 1)),
                                      ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.Top)
                e.Graphics.DrawLine(SystemPens.ControlDark, c.Right + 2, 3, c.Right + 2, Height - 4)
            Next
        End Sub
    End Class

    Public Class RibbonControlAdv
        Inherits Panel
        Implements ISupportInitialize

        Public Class RibbonHeader
            Private ReadOnly _owner As RibbonControlAdv
            Friend Sub New(owner As RibbonControlAdv)
                _owner = owner
            End Sub
            ''' <summary>Adds a tab; the first one added is selected.</summary>
            Public Sub AddMainItem(item As ToolStripTabItem)
                _owner._tabs.Items.Add(item)
                AddHandler item.Click, Sub() _owner.SelectedTab = item
                If _owner.SelectedTab Is Nothing Then _owner.SelectedTab = item
            End Sub
            Public ReadOnly Property MainItems As ToolStripItemCollection
                Get
                    Return _owner._tabs.Items
                End Get
            End Property
        End Class

        Public Class RibbonSystemText
            Public Property QuickAccessDialogDropDownName As String
            Public Property RenameDisplayLabelText As String
        End Class

        Private ReadOnly _tabs As New ToolStrip() With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
        Private ReadOnly _body As New Panel() With {.Dock = DockStyle.Fill}
        Private _selected As ToolStripTabItem

        Public Sub New()
            Header = New RibbonHeader(Me)
            Controls.Add(_body)
            Controls.Add(_tabs)
        End Sub

        Public ReadOnly Property Header As RibbonHeader
        Public ReadOnly Property SystemText As New RibbonSystemText()
        Public ReadOnly Property OfficeMenu As New ContextMenuStrip()

        ''' <summary>Shows the tab's Panel under the tab row and marks its button.</summary>
        Public Property SelectedTab As ToolStripTabItem
            Get
                Return _selected
            End Get
            Set(value As ToolStripTabItem)
                _selected = value
                _body.Controls.Clear()
                If value IsNot Nothing Then
                    value.Panel.Dock = DockStyle.Fill
                    _body.Controls.Add(value.Panel)
                End If
                For Each it In _tabs.Items.OfType(Of ToolStripButton)()
                    it.Checked = it Is value
                Next
            End Set
        End Property

        Public Shadows Property Dock As DockStyleEx
            Get
                Return CType(MyBase.Dock, DockStyleEx)
            End Get
            Set(value As DockStyleEx)
                MyBase.Dock = CType(value, DockStyle)
            End Set
        End Property

        Public Property CaptionFont As Font
        Public Property MenuButtonFont As Font
        Public Property MenuButtonText As String
        Public Property MenuButtonWidth As Integer
        Public Property MenuColor As Color
        Public Property OfficeColorScheme As ToolStripEx.ColorScheme
        Public Property QuickPanelImageLayout As PictureBoxSizeMode
        Public Property QuickPanelVisible As Boolean
        Public Property RibbonHeaderImage As RibbonHeaderImage
        Public Property RibbonStyle As RibbonStyle
        Public Property ShowLauncher As Boolean
        Public Property ShowQuickPanelBelowRibbon As Boolean
        Public Property ShowRibbonDisplayOptionButton As Boolean
        Public Property ThemeName As String
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
