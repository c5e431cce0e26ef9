' Stands in for the Syncfusion WinForms enums the designers set (Syncfusion.Shared.Base /
' Syncfusion.Tools.Windows / Syncfusion.Grid.Windows): visual styles and the option enums of the
' controls in this folder. Only the values the project's files name or cast by number with
' CType(n, ...) (VisualStyle 8, AutoLabelPosition 2, AutoCompleteStyle 0, AutoCompleteModes 4).
Namespace Syncfusion.Windows.Forms
    Public Enum VisualStyle
        Metro = 5
        Office2016Colorful = 8
        Office2010Black = 10
    End Enum

    Public Enum ButtonAppearance
        Metro = 3
    End Enum
End Namespace

Namespace Syncfusion.Windows.Forms.Grid
    Public Enum GridBorderStyle
        Solid = 2
    End Enum
End Namespace

Namespace Syncfusion.Windows.Forms.Tools
    ''' <summary>Where an AutoLabel sits relative to its LabeledControl (offset by DX/DY).</summary>
    Public Enum AutoLabelPosition
        Left = 0
        Top = 1
        Side = 2
        TopLeft = 3
    End Enum

    ''' <summary>Same number as System.Windows.Forms.DockStyle.Top.</summary>
    Public Enum DockStyleEx
        Top = 1
    End Enum

    Public Enum RibbonStyle
        Office2016 = 3
    End Enum

    Public Enum RibbonHeaderImage
        None = 0
    End Enum

    Public Enum RadioButtonAdvStyle
        Metro = 2
    End Enum

    Public Enum AutoCompleteStyle
        [Default] = 0
        Metro = 1
    End Enum

    ''' <summary>Every mode shows the suggestion list.</summary>
    Public Enum AutoCompleteModes
        AutoSuggest = 1
        SuggestAppend = 3
        MultiSuggest = 4
        MultiSuggestDefault = 5
    End Enum
End Namespace
