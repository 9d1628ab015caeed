' Builds a light color scheme by deriving from MetroSuiteTheme and setting its inherited color
' properties in the constructor from private palette fields, in the same block layout as
' MetroSteamTheme. It differs in several places. A separate pure red field supplies the button
' colors and the control box hover and pressed shades. Text boxes are set line-only, the panel
' accent and gradient are swapped, and the control box gets a black icon with its invert flag set.
' The tag, button, control box and tracker lines read properties assigned earlier, so their order
' matters.
Imports System.Drawing

Namespace Styles.Themes
Public Class YoutubeLightTheme
    Inherits MetroSuiteTheme

    ''' <summary>
    ''' Palette read by the constructor. _HoverButton (255, 0, 0) supplies the button's default
    ''' color and is the base from which its hover and pressed shades are derived.
    ''' </summary>
    Private _AccentColor As Color = Color.FromArgb(39, 147, 230)
    Private _DefaultColor As Color = Color.FromArgb(250, 250, 250)
    Private _DefaultForeColor As Color = Color.FromArgb(100, 100, 100)
    Private _HoverColor As Color = Color.FromArgb(235, 235, 235)
    Private _HoverButton As Color = Color.FromArgb(255, 0, 0)

    ''' <summary>
    ''' _LightBorderColor is read only for SwitchDefaultColor. Every other border-type property uses
    ''' _BorderColor.
    ''' </summary>
    Private _BorderColor As Color = Color.FromArgb(218, 218, 218)
    Private _LightBorderColor As Color = Color.FromArgb(230, 230, 230)

    ''' <summary>
    ''' Sets the identity strings, then one block per control group. Lines that read an earlier
    ''' property, rather than a palette field, depend on running after it.
    ''' </summary>
    Sub New()
        Name = "YoutubeLightTheme"
        Creator = "Alex Sample"
        Info = "Basisfarbschema der MetroSuite.Extension.dll."

        TagColor = _AccentColor
        ' Based on the gray fore color with factor -0.3. TagBorderColor on the next line copies
        ' this property, so it must stay below it.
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
        DataGridCellSecondaryBackColorBegin = Color.FromArgb(15, _AccentColor)
        DataGridCellSecondaryBackColorEnd = Color.FromArgb(15, _AccentColor)
        DataGridHeaderColumnBegin = _AccentColor
        DataGridHeaderColumnEnd = _AccentColor
        DataGridHeaderRowBegin = _AccentColor
        DataGridHeaderRowEnd = _AccentColor
        DataGridCellForeColor = _DefaultForeColor
        ' The grid's general fore color is white, while cell text uses the gray _DefaultForeColor
        ' from the line above.
        DataGridForeColor = Color.White
        DataGridSeperatorColor = Color.FromArgb(50, _BorderColor)
        DataGridBorderColor = _BorderColor
        DataGridCellSelectionColorBegin = Design.MetroColors.ChangeColorBrightness(_AccentColor, -0.2)
        DataGridCellSelectionColorEnd = Design.MetroColors.ChangeColorBrightness(_AccentColor, -0.2)

        ' A literal with the same values as _DefaultColor but not linked to it. TrackerBackColor
        ' later copies this property.
        FormBackColor = Color.FromArgb(250, 250, 250)
        FormAccentColor = _AccentColor
        FormForeColor = _DefaultForeColor

        ButtonDefaultColor = _HoverButton
        ' Hover is the red base passed with -0.1. Pressed on the next line applies -0.1 again to
        ' the hover result, so it is two steps from the default. ControlboxHoverColor and
        ' ControlboxPressedColor copy both later, so these lines must stay above them.
        ButtonHoverColor = Design.MetroColors.ChangeColorBrightness(_HoverButton, -0.1)
        ButtonPressedColor = Design.MetroColors.ChangeColorBrightness(ButtonHoverColor, -0.1)
        ButtonBorderColor = _HoverButton
        ButtonForeColor = Color.White

        CheckerPressedColor = _AccentColor
        CheckerDefaultColor = _HoverColor
        ' The checked border and the hover color get the same derived value: _HoverColor passed
        ' with -0.1.
        CheckerCheckedBorderColor = Design.MetroColors.ChangeColorBrightness(_HoverColor, -0.1)
        CheckerCheckColor = _AccentColor
        CheckerHoverColor = Design.MetroColors.ChangeColorBrightness(_HoverColor, -0.1)
        CheckerForeColor = _DefaultForeColor

        ProgressbarProgressColor = _AccentColor
        ' The gradient equals the progress color, unlike the dark theme, which derives it with
        ' -0.2.
        ProgressbarGradientColor = _AccentColor
        ProgressbarDefaultColor = _DefaultColor
        ProgressbarBorderColor = _BorderColor
        ProgressbarForeColor = _DefaultForeColor

        TrackbarSliderColor = _DefaultColor
        ' The region uses -0.2 and hover computes +0.2 on its own, rather than copying the region
        ' as the dark theme does.
        TrackbarRegionColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, -0.2)
        TrackbarLeftColor = _AccentColor
        TrackbarRightColor = _BorderColor
        TrackbarGradientColor = _AccentColor
        TrackbarHoverColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, 0.2)
        TrackbarBorderColor = _BorderColor

        SwitchSwitchColor = _DefaultColor
        SwitchBorderColor = _BorderColor
        SwitchHoverColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, 0.2)
        SwitchCheckColor = _AccentColor
        SwitchDefaultColor = _LightBorderColor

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
        ' True here and False in the dark theme, the only boolean besides ControlboxInvertColor
        ' that the two classes set differently.
        TextboxLineOnly = True

        StatusStripDefaultColor = _AccentColor
        StatusStripForeColor = Color.White

        PanelDefaultColor = _DefaultColor
        PanelLineGradientColor = _AccentColor
        ' Accent and gradient are swapped compared with the dark theme: the accent takes the
        ' near-white default and the gradient takes the blue accent.
        PanelAccentColor = _DefaultColor
        PanelGradientColor = _AccentColor
        PanelBorderColor = _BorderColor
        PanelForeColor = _DefaultForeColor

        NavButtonArrowColor = _BorderColor
        NavButtonBorderColor = _BorderColor
        NavButtonDefaultColor = _DefaultColor
        NavButtonPressedColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, -0.2)
        NavButtonHoverColor = _DefaultColor
        NavButtonDisabledColor = Design.MetroColors.ChangeColorBrightness(_DefaultColor, -0.2)
        NavButtonDisabledArrowColor = Design.MetroColors.ChangeColorBrightness(_DefaultColor, -0.2)
        NavButtonBorderHoverColor = _AccentColor
        NavButtonBorderPressedColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, -0.2)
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
        ' The near-white default is passed with -0.4 to get header text, whereas the dark theme
        ' passes +0.5 on its dark gray.
        TabHeaderForeColor = Design.MetroColors.ChangeColorBrightness(_DefaultColor, -0.4)
        TabContainerColor = _DefaultColor

        BalloonBorderColor = _BorderColor
        BalloonDefaultColor = _DefaultColor
        BalloonForeColor = _DefaultForeColor

        ControlboxDefaultColor = _DefaultColor
        ControlboxHighlightColor = _AccentColor
        ' Copies the button shades computed above, so the control box follows any change to
        ' _HoverButton.
        ControlboxHoverColor = ButtonHoverColor
        ControlboxPressedColor = ButtonPressedColor
        ControlboxIconColor = Color.Black
        ' Set to True with a black icon color; the dark theme pairs False with its fore color.
        ControlboxInvertColor = True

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
        ' The outer FromArgb overrides the alpha of the darkened accent with 150 of 255.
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
        ' Reads FormBackColor assigned earlier in this constructor; moving it above that line
        ' would copy whatever value the property held before.
        TrackerBackColor = Me.FormBackColor

        TriProgBorderColor = _BorderColor
        TriProgDefaultColor = _DefaultColor
        ' Differs from _AccentColor (39, 147, 230) only in red, 159 against 39, and does not
        ' follow edits to the accent field.
        TriProgGradientColor = Color.FromArgb(159, 147, 230)
        TriProgProgressColor = _AccentColor

        ' The arrow and pattern use the gray fore color here; the dark theme uses _BorderColor for
        ' both.
        ExpanderArrowColor = _DefaultForeColor
        ExpanderHoverColor = _AccentColor
        ExpanderPatternColor = _DefaultForeColor

        WebChartFillColor = Color.FromArgb(50, _AccentColor)
        WebChartFillSecondColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, 0.3)
        WebChartWebBorderColor = Color.FromArgb(100, Design.MetroColors.ChangeColorBrightness(_AccentColor, -0.2))
        WebChartOuterStructureColor = _BorderColor
        WebChartDesignModeColor = _BorderColor
        WebChartCornerBorderColor = _BorderColor
        WebChartCornerFillColor = Design.MetroColors.ChangeColorBrightness(_BorderColor, 0.2)
        ' The border brightened with +0.2, as for the corner fill above, then given alpha 100 of
        ' 255.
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
