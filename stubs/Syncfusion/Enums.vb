' Stands in for the Syncfusion WinForms enums the designers set (Syncfusion.Shared.Base /
' Syncfusion.Tools.Windows / Syncfusion.Grid.Windows): visual styles and the option enums of the
' controls in this folder. Only the values the project's files name, plus neighbours for the
' numbers cast with CType(n, ...).
Namespace Syncfusion.Windows.Forms
    Public Enum VisualStyle
        [Default] = 0
        Office2003
        OfficeXP
        Office2007
        Office2010
        Metro
        Office2016White
        Office2016Black
        Office2016Colorful
        Office2016DarkGray
        Office2010Black
    End Enum

    Public Enum ButtonAppearance
        Classic = 0
        Office2007
        Office2010
        Metro
        Office2016
    End Enum
End Namespace

Namespace Syncfusion.Windows.Forms.Grid
    Public Enum GridBorderStyle
        NotSet = 0
        None
        Solid
        Dotted
        Dashed
    End Enum
End Namespace

Namespace Syncfusion.Windows.Forms.Tools
    ''' <summary>Where an AutoLabel sits relative to its LabeledControl (offset by DX/DY).</summary>
    Public Enum AutoLabelPosition
        Left = 0
        Top = 1
        Side = 2
        TopLeft = 3
        Custom = 4
    End Enum

    ''' <summary>Same numbers as System.Windows.Forms.DockStyle.</summary>
    Public Enum DockStyleEx
        None = 0
        Top = 1
        Bottom = 2
        Left = 3
        Right = 4
        Fill = 5
    End Enum

    Public Enum RibbonStyle
        Office2007 = 0
        Office2010
        Office2013
        Office2016
        TouchStyle
    End Enum

    Public Enum RibbonHeaderImage
        None = 0
        Calligraphy
        Circles
        Clouds
    End Enum

    Public Enum RadioButtonAdvStyle
        [Default] = 0
        Office2007
        Metro
        Office2016
    End Enum

    Public Enum AutoCompleteStyle
        [Default] = 0
        Metro
        Office2016
    End Enum

    ''' <summary>Disabled detaches; every other mode shows the suggestion list.</summary>
    Public Enum AutoCompleteModes
        Disabled = 0
        AutoSuggest = 1
        AutoAppend = 2
        Both = 3
        SuggestAppend = 3
        MultiSuggest = 4
        MultiSuggestDefault = 5
    End Enum
End Namespace
