' Builds a white-background colour scheme for MetroSuite controls by subclassing MetroSuiteTheme
' and filling its inherited colour members in the constructor. A small palette of private Color
' fields supplies every value. Each value is used directly, given a new alpha through
' Color.FromArgb, or passed through MetroColors.ChangeColorBrightness with a signed factor. Field
' initializers run before the rest of the constructor body, so the palette is ready when New reads
' it. Some assignments read members set earlier in the same constructor, so reordering sections
' can change results.
Imports System.Drawing
Imports MetroSuite
Imports MetroSuite.Design

Namespace Styles.Themes
''' <summary>
''' Ein Theme für die MetroSuite 2.0 in Weiß
''' </summary>
Public Class SoftLightTheme
    Inherits MetroSuiteTheme

    ''' <summary>
    ''' Main accent for highlight, selection, header and fill members. Color is a structure, so each
    ''' assignment in New copies the value. Changing this initializer recolours all those members,
    ''' but changing the field after construction reaches none of them.
    ''' </summary>
    Private _AccentColor As Color = Color.FromArgb(108, 200, 136)
    ''' <summary>
    ''' Second accent, read only by TrackbarRegionColor in this constructor.
    ''' </summary>
    Private _AccentColorRed As Color = Color.FromArgb(247, 122, 153)
    Private _DefaultColor As Color = Color.White
    ''' <summary>
    ''' Grey text colour shared by the fore-colour members of most sections. It is also the base
    ''' that the Tag effect and tab close-button shades are derived from.
    ''' </summary>
    Private _DefaultForeColor As Color = Color.FromArgb(120, 120, 120)
    Private _HoverColor As Color = Color.FromArgb(120, 120, 120)
    Private _HoverButton As Color = Color.FromArgb(130, 100, 190)
    ''' <summary>
    ''' Border tone. It is used opaque for borders and with alpha 50 or 200 for the grid separator
    ''' and tracker grid, which keep its RGB 218,218,218.
    ''' </summary>
    Private _BorderColor As Color = Color.FromArgb(218, 218, 218)
    ''' <summary>
    ''' Lighter border tone, read only as the switch's default colour.
    ''' </summary>
    Private _LightBorderColor As Color = Color.FromArgb(230, 230, 230)

    ''' <summary>
    ''' Initialisiert ein neues Theme für die MetroSuite 2.0 in Weiß
    ''' </summary>
    Public Sub New()
        ' Descriptive metadata kept on the base theme; none of it feeds into the colour values
        ' below.
        Name = "SoftLightTheme"
        Creator = "Alex Example"
        Info = "Basisfarbschema der MetroSuite.Extension.dll."

        ' Tag
        TagColor = _AccentColor
        TagEffectColor = MetroColors.ChangeColorBrightness(_DefaultForeColor, -0.3)
        ' Reads TagEffectColor assigned on the previous line, so border and effect share one
        ' shade. If this line moved above that assignment, it would copy whatever value the member
        ' held before.
        TagBorderColor = TagEffectColor
        TagForeColor = Color.White

        ' Tab VS
        TabVSAccentColor = _AccentColor
        TabVSBackgroundColor = _DefaultColor
        TabVSCloseButtonColor = MetroColors.ChangeColorBrightness(_DefaultForeColor, -0.2)
        TabVSCloseButtonHoverColor = _DefaultForeColor
        TabVSHeaderBackColor = _DefaultColor
        TabVSHeaderHoverBackColor = MetroColors.ChangeColorBrightness(_AccentColor, -0.2)
        TabVSHeaderSelectedBackColor = _AccentColor
        TabVSHeaderForeColor = _DefaultForeColor
        TabVSHeaderHoverForeColor = _DefaultForeColor
        TabVSHeaderSelectedForeColor = _DefaultForeColor
        TabVSLineColor = _AccentColor

        ' DataGrid
        DataGridBackgroundBegin = _DefaultColor
        DataGridBackgroundEnd = _DefaultColor
        DataGridCellMainBackColorBegin = _DefaultColor
        DataGridCellMainBackColorEnd = _DefaultColor
        ' Alpha 15 of 255 keeps the accent RGB 108,200,136 at about 6 percent opacity. This gives
        ' the secondary cell background only a faint accent tint.
        DataGridCellSecondaryBackColorBegin = Color.FromArgb(15, _AccentColor)
        DataGridCellSecondaryBackColorEnd = Color.FromArgb(15, _AccentColor)
        DataGridHeaderColumnBegin = _AccentColor
        DataGridHeaderColumnEnd = _AccentColor
        DataGridHeaderRowBegin = _AccentColor
        DataGridHeaderRowEnd = _AccentColor
        DataGridCellForeColor = _DefaultForeColor
        DataGridForeColor = Color.White
        DataGridSeperatorColor = Color.FromArgb(50, _BorderColor)
        DataGridBorderColor = _BorderColor
        ' Begin and end values are identical here, as in the other DataGrid pairs. Any blend
        ' between them therefore yields a single colour.
        DataGridCellSelectionColorBegin = MetroColors.ChangeColorBrightness(_AccentColor, -0.2)
        DataGridCellSelectionColorEnd = MetroColors.ChangeColorBrightness(_AccentColor, -0.2)

        FormBackColor = Color.White
        FormAccentColor = _AccentColor
        FormForeColor = _DefaultForeColor

        ' Buttons
        ButtonDefaultColor = _DefaultColor
        ' Derived from white with factor -0.1. The pressed shade on the next line is derived from
        ' this result rather than from the palette, so the two shifts compound.
        ButtonHoverColor = MetroColors.ChangeColorBrightness(_DefaultColor, -0.1)
        ' Must stay after the previous line because it reads ButtonHoverColor. The Controlbox
        ' section later copies both of these button values.
        ButtonPressedColor = MetroColors.ChangeColorBrightness(ButtonHoverColor, -0.1)
        ButtonBorderColor = _BorderColor
        ButtonForeColor = _DefaultForeColor

        ' Checker
        CheckerPressedColor = _AccentColor
        CheckerDefaultColor = _HoverColor
        CheckerCheckedBorderColor = _HoverColor
        CheckerCheckColor = _AccentColor
        CheckerHoverColor = Color.FromArgb(90, 90, 90)
        CheckerForeColor = _DefaultForeColor


        ' Progressbar
        ProgressbarProgressColor = _AccentColor
        ProgressbarGradientColor = _AccentColor
        ProgressbarDefaultColor = _DefaultColor
        ProgressbarBorderColor = _BorderColor
        ProgressbarForeColor = _DefaultForeColor

        ' Trackbar
        TrackbarSliderColor = _DefaultColor
        ' The red accent's only use, setting the trackbar region apart from the accent-coloured
        ' left part.
        TrackbarRegionColor = _AccentColorRed
        TrackbarLeftColor = _AccentColor
        TrackbarRightColor = _BorderColor
        TrackbarGradientColor = _AccentColor
        TrackbarHoverColor = MetroColors.ChangeColorBrightness(_AccentColor, 0.2)
        TrackbarBorderColor = _BorderColor

        ' Switch
        SwitchSwitchColor = _DefaultColor
        SwitchBorderColor = _BorderColor
        SwitchHoverColor = MetroColors.ChangeColorBrightness(_AccentColor, 0.2)
        SwitchCheckColor = _AccentColor
        SwitchDefaultColor = _LightBorderColor

        ' Combobox
        ComboboxDefaultColor = _DefaultColor
        ComboboxBorderColor = _BorderColor
        ' Alpha 30 lets the white background show through the accent-coloured combobox selection.
        ComboboxSelectionColor = Color.FromArgb(30, _AccentColor)
        ComboboxAccentColor = _AccentColor
        ComboboxDisabledColor = MetroColors.ChangeColorBrightness(_DefaultColor, -0.2)
        ComboboxForeColor = _DefaultForeColor
        ComboboxArrowColor = _BorderColor

        ' Textbox
        TextboxDefaultColor = _DefaultColor
        TextboxDisabledColor = MetroColors.ChangeColorBrightness(_DefaultColor, -0.2)
        TextboxBorderColor = _BorderColor
        TextboxHoverColor = _AccentColor
        TextboxForeColor = _DefaultForeColor
        ' Set to True in this theme and False in the other. It is only stored here; how it affects
        ' drawing lies with the controls that read it.
        TextboxLineOnly = True

        ' StatusStrip
        StatusStripDefaultColor = _AccentColor
        StatusStripForeColor = Color.White

        ' Panels
        PanelDefaultColor = _DefaultColor
        PanelAccentColor = _AccentColor
        PanelLineGradientColor = _AccentColor
        PanelGradientColor = _DefaultColor
        PanelBorderColor = _BorderColor
        PanelForeColor = _DefaultForeColor

        NavButtonArrowColor = _BorderColor
        NavButtonBorderColor = _BorderColor
        NavButtonDefaultColor = _DefaultColor
        NavButtonPressedColor = MetroColors.ChangeColorBrightness(_AccentColor, -0.2)
        NavButtonHoverColor = _DefaultColor
        NavButtonDisabledColor = MetroColors.ChangeColorBrightness(_DefaultColor, -0.2)
        NavButtonDisabledArrowColor = MetroColors.ChangeColorBrightness(_DefaultColor, -0.2)
        NavButtonBorderHoverColor = _AccentColor
        NavButtonBorderPressedColor = MetroColors.ChangeColorBrightness(_AccentColor, -0.2)
        NavButtonArrowHoverColor = _AccentColor
        NavButtonArrowPressedColor = Color.White

        TabHoverBorderColor = _AccentColor
        TabHoverColor = _DefaultColor
        TabItemColor = _DefaultColor
        TabSelectedBorderColor = _AccentColor
        TabSelectedForeColor = Color.White
        TabSelectedItemColor = _AccentColor
        TabSelectedItemLineColor = _AccentColor
        TabBorderColor = _DefaultColor
        TabItemForeColor = _DefaultForeColor
        TabHeaderItemColor = _DefaultColor
        TabHeaderForeColor = MetroColors.ChangeColorBrightness(_DefaultColor, -0.4)
        TabContainerColor = _DefaultColor

        ' Balloon
        BalloonBorderColor = _BorderColor
        BalloonDefaultColor = _DefaultColor
        BalloonForeColor = _DefaultForeColor

        ' Controlbox
        ControlboxDefaultColor = _DefaultColor
        ControlboxHighlightColor = _AccentColor
        ' Copies the button hover and pressed shades, so these two lines depend on the Buttons
        ' section having run first. Later changes to the button members do not follow, because the
        ' values are copied.
        ControlboxHoverColor = ButtonHoverColor
        ControlboxPressedColor = ButtonPressedColor
        ControlboxIconColor = Color.Black
        ControlboxInvertColor = True

        ' Listbox
        ListboxBorderColor = _BorderColor
        ListboxForeColor = _DefaultForeColor
        ListboxSelectionColor = _AccentColor
        ListboxSelectedForeColor = Color.White
        ListboxBackColor = _DefaultColor
        ListboxInsertionLineColor = _AccentColor

        ' Graph
        GraphBorderColor = _BorderColor
        GraphClassicFillColor = Color.FromArgb(50, _AccentColor)
        GraphClassicLineColor = _AccentColor
        GraphDefaultColor = _DefaultColor
        ' The inner ChangeColorBrightness call runs first on the opaque accent. FromArgb then
        ' replaces the result's alpha with 150 and keeps its RGB.
        GraphGradientColor = Color.FromArgb(150, MetroColors.ChangeColorBrightness(_AccentColor, -0.2))
        GraphGridColor = _BorderColor
        GraphHoverBoxBorderColor = _BorderColor
        GraphHoverBoxColor = _DefaultColor
        GraphHoverColor = MetroColors.ChangeColorBrightness(_AccentColor, 0.2)
        GraphSingleLineColor = _AccentColor

        ' Task
        TaskCircleColor = _AccentColor
        TaskFinishedColor = _BorderColor
        TaskHoverColor = MetroColors.ChangeColorBrightness(_AccentColor, 0.2)
        TaskLineColor = _BorderColor

        ' Tracker Card
        TrackerBorderColor = _BorderColor
        ' Alpha 200 keeps the tracker grid close to the full border tone.
        TrackerGridColor = Color.FromArgb(200, _BorderColor)
        TrackerForeColor = _DefaultForeColor
        TrackerPathColor = _AccentColor
        TrackerPathFillColor = Color.FromArgb(100, _AccentColor)
        ' Reads FormBackColor, set to white in the form section above, so this line must stay
        ' after that section.
        TrackerBackColor = FormBackColor

        ' TriProg
        TriProgBorderColor = _BorderColor
        TriProgDefaultColor = _DefaultColor
        ' Fixed RGB 194,200,136 shares green and blue with the accent 108,200,136 but has a higher
        ' red. It is not derived from _AccentColor, so changing the accent leaves it unchanged.
        TriProgGradientColor = Color.FromArgb(194, 200, 136)
        TriProgProgressColor = _AccentColor

        ' Expander
        ExpanderArrowColor = _DefaultForeColor
        ExpanderHoverColor = _AccentColor
        ExpanderPatternColor = _DefaultForeColor

        ' WebChart
        WebChartFillColor = Color.FromArgb(50, _AccentColor)
        WebChartFillSecondColor = MetroColors.ChangeColorBrightness(_AccentColor, 0.3)
        WebChartWebBorderColor = Color.FromArgb(100, MetroColors.ChangeColorBrightness(_AccentColor, -0.2))
        WebChartOuterStructureColor = _BorderColor
        WebChartDesignModeColor = _BorderColor
        WebChartCornerBorderColor = _BorderColor
        WebChartCornerFillColor = MetroColors.ChangeColorBrightness(_BorderColor, 0.2)
        ' Same order as the graph gradient: the border is shifted with factor 0.2, then given
        ' alpha 100. The corner fill above uses the same shift at full opacity.
        WebChartInnerStructureColor = Color.FromArgb(100, MetroColors.ChangeColorBrightness(_BorderColor, 0.2))

        ' Knob
        KnobBorderColor = _BorderColor
        KnobLineColor = _BorderColor
        KnobAccentColor = _AccentColor
        KnobFillColor = _AccentColor
        KnobGradientColor = _DefaultColor
        KnobDefaultColor = _DefaultColor

    End Sub

End Class
End Namespace
