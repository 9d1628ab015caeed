' Builds a dark color scheme by deriving from MetroSuiteTheme and setting its inherited color
' properties in the constructor from a small set of private palette fields. Field initializers run
' before the constructor body, so the body can read the palette. Most properties copy one palette
' entry directly. Others pass an entry through Design.MetroColors.ChangeColorBrightness with a
' signed factor, or give it a new alpha with Color.FromArgb. A few assignments read a property set
' earlier in the same constructor, so those lines must keep their order.
Imports System.Drawing

Namespace Styles.Themes
Public Class MetroSteamTheme
    Inherits MetroSuiteTheme

    ''' <summary>
    ''' Palette read by the constructor below. Editing a field recolors every property assigned from
    ''' it: _AccentColor alone feeds tags, tab headers, data grid headers, progress bars, switches,
    ''' graphs and knobs.
    ''' </summary>
    Private _AccentColor As Color = Color.FromArgb(102, 36, 226)
    Private _DefaultColor As Color = Color.FromArgb(42, 42, 42)
    Private _DefaultForeColor As Color = Color.White
    Private _HoverColor As Color = Color.FromArgb(72, 72, 72)

    ''' <summary>
    ''' Most border, grid, line and arrow properties take _BorderColor, which is darker than
    ''' _DefaultColor (15 against 42 per channel).
    ''' </summary>
    Private _BorderColor As Color = Color.FromArgb(15, 15, 15)
    Private _LightBorderColor As Color = Color.FromArgb(98, 98, 98)

    ''' <summary>
    ''' Sets the identity strings first, then one block per control group. The blocks are
    ''' independent except where a line reads a property assigned above it.
    ''' </summary>
    Sub New()
        Name = "MetroSteamTheme"
        Creator = "Alex Sample"
        Info = "Basisfarbschema der MetroSuite.Extension.dll."

        TagColor = _AccentColor
        ' The tag effect is based on the fore color rather than the accent, passed with factor
        ' -0.3. TagBorderColor on the next line reads this property, so it must stay below it.
        TagEffectColor = Design.MetroColors.ChangeColorBrightness(_DefaultForeColor, -0.3)
        TagBorderColor = TagEffectColor
        TagForeColor = Color.White

        TabVSAccentColor = _AccentColor
        TabVSBackgroundColor = _DefaultColor
        TabVSCloseButtonColor = Design.MetroColors.ChangeColorBrightness(_DefaultForeColor, -0.2)
        TabVSCloseButtonHoverColor = _DefaultForeColor
        TabVSHeaderBackColor = _DefaultColor
        TabVSHeaderHoverBackColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, -0.2)
        TabVSHeaderSelectedBackColor = _AccentColor
        TabVSHeaderForeColor = _DefaultForeColor
        TabVSHeaderHoverForeColor = _DefaultForeColor
        TabVSHeaderSelectedForeColor = _DefaultForeColor
        TabVSLineColor = _AccentColor

        DataGridBackgroundBegin = _DefaultColor
        DataGridBackgroundEnd = _DefaultColor
        DataGridCellMainBackColorBegin = _DefaultColor
        DataGridCellMainBackColorEnd = _DefaultColor
        ' Color.FromArgb(alpha, color) keeps the accent's red, green and blue and sets alpha to 15
        ' of 255, about 6 percent opacity. Begin and end get the same value, so they do not
        ' differ.
        DataGridCellSecondaryBackColorBegin = Color.FromArgb(15, _AccentColor)
        DataGridCellSecondaryBackColorEnd = Color.FromArgb(15, _AccentColor)
        DataGridHeaderColumnBegin = _AccentColor
        DataGridHeaderColumnEnd = _AccentColor
        DataGridHeaderRowBegin = _AccentColor
        DataGridHeaderRowEnd = _AccentColor
        DataGridCellForeColor = _DefaultForeColor
        DataGridForeColor = Color.White
        ' Alpha 50 of 255 (about 20 percent) over the border color.
        DataGridSeperatorColor = Color.FromArgb(50, _BorderColor)
        DataGridBorderColor = _BorderColor
        DataGridCellSelectionColorBegin = Design.MetroColors.ChangeColorBrightness(_AccentColor, -0.2)
        DataGridCellSelectionColorEnd = Design.MetroColors.ChangeColorBrightness(_AccentColor, -0.2)

        ' The form background is a literal gray darker than _DefaultColor (26 against 42 per
        ' channel). TrackerBackColor further down copies it.
        FormBackColor = Color.FromArgb(26, 26, 26)
        FormAccentColor = _AccentColor
        FormForeColor = _DefaultForeColor

        ButtonDefaultColor = _DefaultColor
        ButtonHoverColor = _HoverColor
        ButtonPressedColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, -0.2)
        ButtonBorderColor = _BorderColor
        ButtonForeColor = Color.White

        CheckerPressedColor = _AccentColor
        CheckerDefaultColor = _HoverColor
        CheckerCheckedBorderColor = _HoverColor
        CheckerCheckColor = _AccentColor
        CheckerHoverColor = Color.FromArgb(90, 90, 90)
        CheckerForeColor = _DefaultForeColor

        ProgressbarProgressColor = _AccentColor
        ProgressbarGradientColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, -0.2)
        ProgressbarDefaultColor = _DefaultColor
        ProgressbarBorderColor = _BorderColor
        ProgressbarForeColor = _DefaultForeColor

        TrackbarSliderColor = _DefaultColor
        ' Uses a positive factor here against -0.2 for the gradient. TrackbarHoverColor below
        ' reads this property, so this line must run first.
        TrackbarRegionColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, 0.2)
        TrackbarLeftColor = _AccentColor
        TrackbarRightColor = _BorderColor
        TrackbarGradientColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, -0.2)
        TrackbarHoverColor = TrackbarRegionColor
        TrackbarBorderColor = _BorderColor

        SwitchSwitchColor = _DefaultColor
        SwitchBorderColor = _BorderColor
        SwitchHoverColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, 0.2)
        SwitchCheckColor = _AccentColor
        SwitchDefaultColor = _BorderColor

        ComboboxDefaultColor = _DefaultColor
        ComboboxBorderColor = _BorderColor
        ComboboxSelectionColor = Color.FromArgb(30, _AccentColor)
        ComboboxAccentColor = _AccentColor
        ComboboxDisabledColor = Design.MetroColors.ChangeColorBrightness(_DefaultColor, -0.2)
        ComboboxForeColor = _DefaultForeColor
        ComboboxArrowColor = _BorderColor

        TextboxDefaultColor = _DefaultColor
        TextboxDisabledColor = Design.MetroColors.ChangeColorBrightness(_DefaultColor, -0.2)
        TextboxBorderColor = _BorderColor
        TextboxHoverColor = _AccentColor
        TextboxForeColor = _DefaultForeColor
        TextboxLineOnly = False

        StatusStripDefaultColor = _AccentColor
        StatusStripForeColor = Color.White

        PanelDefaultColor = _DefaultColor
        PanelAccentColor = _AccentColor
        PanelLineGradientColor = _AccentColor
        PanelBorderColor = _BorderColor
        PanelForeColor = _DefaultForeColor
        PanelGradientColor = _DefaultColor

        NavButtonArrowColor = _BorderColor
        NavButtonBorderColor = _BorderColor
        NavButtonDefaultColor = _DefaultColor
        NavButtonPressedColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, -0.2)
        NavButtonHoverColor = _DefaultColor
        NavButtonDisabledColor = Design.MetroColors.ChangeColorBrightness(_DefaultColor, -0.2)
        NavButtonDisabledArrowColor = Design.MetroColors.ChangeColorBrightness(_DefaultColor, -0.2)
        NavButtonBorderHoverColor = _AccentColor
        NavButtonBorderPressedColor = _AccentColor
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
        TabHeaderForeColor = Design.MetroColors.ChangeColorBrightness(_DefaultColor, 0.5)
        TabContainerColor = _DefaultColor

        BalloonBorderColor = _BorderColor
        BalloonDefaultColor = _DefaultColor
        BalloonForeColor = _DefaultForeColor

        ' Written as the same literal as FormBackColor but set on its own, so changing one does
        ' not update the other.
        ControlboxDefaultColor = Color.FromArgb(26, 26, 26)
        ControlboxHighlightColor = _AccentColor
        ControlboxHoverColor = _HoverColor
        ControlboxPressedColor = _AccentColor
        ControlboxIconColor = _DefaultForeColor
        ControlboxInvertColor = False

        ListboxBorderColor = _BorderColor
        ListboxForeColor = _DefaultForeColor
        ListboxSelectionColor = _AccentColor
        ListboxSelectedForeColor = Color.White
        ListboxBackColor = _DefaultColor
        ListboxInsertionLineColor = _AccentColor

        GraphBorderColor = _BorderColor
        GraphClassicFillColor = Color.FromArgb(50, _AccentColor)
        GraphClassicLineColor = _AccentColor
        GraphDefaultColor = _DefaultColor
        ' The outer FromArgb replaces whatever alpha ChangeColorBrightness returned with 150 of
        ' 255, roughly 59 percent.
        GraphGradientColor = (Color.FromArgb(150, Design.MetroColors.ChangeColorBrightness(_AccentColor, -0.2)))
        GraphGridColor = _BorderColor
        GraphHoverBoxBorderColor = _BorderColor
        GraphHoverBoxColor = _DefaultColor
        GraphHoverColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, 0.2)
        GraphSingleLineColor = _AccentColor

        TaskCircleColor = _AccentColor
        TaskFinishedColor = _BorderColor
        TaskHoverColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, 0.2)
        TaskLineColor = _BorderColor

        TrackerBorderColor = _BorderColor
        TrackerGridColor = Color.FromArgb(200, _BorderColor)
        TrackerForeColor = _DefaultForeColor
        TrackerPathColor = _AccentColor
        TrackerPathFillColor = Color.FromArgb(100, _AccentColor)
        ' Reads FormBackColor through Me, which is assigned earlier in this constructor. Moving
        ' this line above that assignment would copy whatever value the property held before.
        TrackerBackColor = Me.FormBackColor

        TriProgBorderColor = _BorderColor
        TriProgDefaultColor = _DefaultColor
        ' A literal that differs from _AccentColor (102, 36, 226) only in red, 155 against 102, so
        ' it does not follow edits to the accent field.
        TriProgGradientColor = Color.FromArgb(155, 36, 226)
        TriProgProgressColor = _AccentColor

        ExpanderArrowColor = _BorderColor
        ExpanderHoverColor = _AccentColor
        ExpanderPatternColor = _BorderColor

        WebChartFillColor = Color.FromArgb(50, _AccentColor)
        WebChartFillSecondColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, 0.3)
        ' Darkens the accent with -0.2, then sets alpha to 100 of 255.
        WebChartWebBorderColor = Color.FromArgb(100, Design.MetroColors.ChangeColorBrightness(_AccentColor, -0.2))
        WebChartOuterStructureColor = _BorderColor
        WebChartDesignModeColor = _BorderColor
        WebChartCornerBorderColor = _BorderColor
        WebChartCornerFillColor = Design.MetroColors.ChangeColorBrightness(_BorderColor, 0.2)
        ' The same brightened border as the corner fill above, but at alpha 100, so the inner
        ' structure draws fainter than the corners.
        WebChartInnerStructureColor = Color.FromArgb(100, Design.MetroColors.ChangeColorBrightness(_BorderColor, 0.2))

        KnobBorderColor = _BorderColor
        KnobLineColor = _BorderColor
        KnobAccentColor = _AccentColor
        KnobFillColor = _AccentColor
        KnobGradientColor = _DefaultColor
        KnobDefaultColor = _DefaultColor
    End Sub

End Class
End Namespace
