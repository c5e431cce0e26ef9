' Stands in for Syncfusion's button-like controls: Syncfusion.Windows.Forms.ButtonAdv,
' Syncfusion.WinForms.Controls.SfButton and Syncfusion.Windows.Forms.Tools.CheckBoxAdv /
' RadioButtonAdv. Each is the plain WinForms control with the extra members the designers set.
Imports System.ComponentModel

Namespace Syncfusion.Windows.Forms
    Public Class ButtonAdv
        Inherits Button
        Public Property BeforeTouchSize As Size
        Public Property IsBackStageButton As Boolean
        ''' <summary>
        ''' Appearance and UseVisualStyle are only stored in this stub, so the button keeps the
        ''' plain WinForms look, while the real ButtonAdv paints itself in the chosen appearance.
        ''' </summary>
        Public Property Appearance As ButtonAppearance
        Public Property UseVisualStyle As Boolean
        Public Property ThemeName As String
    End Class
End Namespace

Namespace Syncfusion.WinForms.Controls
    Public Class SfButton
        Inherits Button

        ''' <summary>The colour set through Style applies to the button itself.</summary>
        Public Class ButtonStyle
            Private ReadOnly _owner As Control
            Friend Sub New(owner As Control)
                _owner = owner
            End Sub
            Public Property BackColor As Color
                Get
                    Return _owner.BackColor
                End Get
                Set(value As Color)
                    _owner.BackColor = value
                End Set
            End Property
        End Class

        Public ReadOnly Property Style As ButtonStyle
        Public Sub New()
            Style = New ButtonStyle(Me)
        End Sub
    End Class
End Namespace

Namespace Syncfusion.Windows.Forms.Tools
    ''' <summary>A CheckBox whose IntValue is 1 when checked and 0 when not.</summary>
    Public Class CheckBoxAdv
        Inherits CheckBox
        Implements ISupportInitialize
        Public Property BeforeTouchSize As Size
        Public Property IntValue As Integer
            Get
                Return If(Checked, 1, 0)
            End Get
            Set(value As Integer)
                Checked = (value <> 0)
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RadioButtonAdv
        Inherits RadioButton
        Implements ISupportInitialize
        Public Property BeforeTouchSize As Size
        Public Property MetroColor As Color
        Public Property Style As RadioButtonAdvStyle
        Public Property ThemesEnabled As Boolean
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
