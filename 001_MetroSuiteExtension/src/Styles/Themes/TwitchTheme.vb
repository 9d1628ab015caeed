' Builds a white-background MetroSuite theme with a split accent. A lighter tone colours most
' controls, and a darker tone colours buttons, the form accent, status strip, navigation buttons,
' tabs and control box. All values come from private Color fields, assigned in the constructor
' after the field initializers have run. They are used directly, re-alpha'd with Color.FromArgb,
' or shifted through MetroColors.ChangeColorBrightness. A few members copy others set earlier in
' New, so section order matters when editing.
Imports System.Drawing
Imports MetroSuite
Imports MetroSuite.Design

Namespace Styles.Themes
''' <summary>
''' Ein Theme für die MetroSuite 2.0 nach dem Vorbild von Twitch.tv
''' </summary>
Public Class TwitchTheme
    Inherits MetroSuiteTheme

    ''' <summary>
    ''' Control accent for headers, selections, fills and chart lines. Its value is copied into each
    ''' member, so only changes made before New runs take effect.
    ''' </summary>
    Private _AccentColor As Color = Color.FromArgb(154, 127, 204)
    ''' <summary>
    ''' Darker accent for buttons, form accent, status strip, tab and navigation highlights, and the
    ''' control box.
    ''' </summary>
    Private _AccentButton As Color = Color.FromArgb(100, 65, 164)
    Private _AccentHeader As Color = Color.FromArgb(75, 54, 124)
    Private _DefaultColor As Color = Color.White
    Private _DefaultForeColor As Color = Color.FromArgb(120, 120, 120)
    ''' <summary>
    ''' Grey used for the checker's default and checked border and for the control box hover.
    ''' </summary>
    Private _HoverColor As Color = Color.FromArgb(120, 120, 120)
    ''' <summary>
    ''' Read only by ButtonHoverColor. It is a fixed colour rather than a brightness shift of either
    ''' accent.
    ''' </summary>
    Private _HoverButton As Color = Color.FromArgb(130, 100, 190)
    Private _BorderColor As Color = Color.FromArgb(218, 218, 218)


    ''' <summary>
    ''' Initialisiert ein neues Theme für die MetroSuite 2.0 nach dem Vorbild von Twitch.tv
    ''' </summary>
    Public Sub New()
        Name = "TwitchTheme"
        Creator = "Alex Example"
        Info = "Basisfarbschema der MetroSuite.Extension.dll."

        ' Tag
        TagColor = _AccentColor
        TagEffectColor = MetroColors.ChangeColorBrightness(_DefaultForeColor, -0.3)
        ' Copies the TagEffectColor just assigned; placed above that line, it would copy the
        ' member's earlier value.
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
        ' Hovered and selected headers use white text because their backgrounds are accent shades.
        TabVSHeaderHoverForeColor = Color.White
        TabVSHeaderSelectedForeColor = Color.White
        TabVSLineColor = _AccentColor

        ' DataGrid
        DataGridBackgroundBegin = _DefaultColor
        DataGridBackgroundEnd = _DefaultColor
        DataGridCellMainBackColorBegin = _DefaultColor
        DataGridCellMainBackColorEnd = _DefaultColor
        ' Alpha 15 of 255 keeps the accent RGB 154,127,204 at about 6 percent opacity, a faint
        ' tint for secondary cells.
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
        DataGridCellSelectionColorBegin = MetroColors.ChangeColorBrightness(_AccentColor, -0.2)
        DataGridCellSelectionColorEnd = MetroColors.ChangeColorBrightness(_AccentColor, -0.2)

        FormBackColor = Color.White
        ' Uses the button tone, not the control accent, unlike the other theme's form accent.
        FormAccentColor = _AccentButton
        FormForeColor = _DefaultForeColor

        ' Buttons
        ButtonDefaultColor = _AccentButton
        ' Hover is a fixed colour, while pressed is derived from the default button tone. Nothing
        ' in this section reads ButtonHoverColor back.
        ButtonHoverColor = _HoverButton
        ButtonPressedColor = MetroColors.ChangeColorBrightness(_AccentButton, -0.2)
        ButtonBorderColor = _AccentButton
        ' White text because the button fill is the dark accent instead of white.
        ButtonForeColor = Color.White

        ' Checker
        CheckerPressedColor = _AccentColor
        CheckerDefaultColor = _HoverColor
        CheckerCheckedBorderColor = _HoverColor
        CheckerCheckColor = _AccentColor
        CheckerHoverColor = Color.FromArgb(90, 90, 90)
        CheckerForeColor = _DefaultForeColor


        ' Progressbar
        ProgressbarProgressColor = _AccentColor
        ' A -0.2 shift of the accent makes gradient and progress colours differ. In the other
        ' theme the two are equal.
        ProgressbarGradientColor = MetroColors.ChangeColorBrightness(_AccentColor, -0.2)
        ProgressbarDefaultColor = _DefaultColor
        ProgressbarBorderColor = _BorderColor
        ProgressbarForeColor = _DefaultForeColor

        ' Trackbar
        TrackbarSliderColor = _DefaultColor
        TrackbarRegionColor = MetroColors.ChangeColorBrightness(_AccentColor, 0.2)
        TrackbarLeftColor = _AccentColor
        TrackbarRightColor = _BorderColor
        TrackbarGradientColor = MetroColors.ChangeColorBrightness(_AccentColor, -0.2)
        ' Copies TrackbarRegionColor from four lines above, so hover and region share the 0.2
        ' accent shift and this line must stay after it.
        TrackbarHoverColor = TrackbarRegionColor
        TrackbarBorderColor = _BorderColor

        ' Switch
        SwitchSwitchColor = _DefaultColor
        SwitchBorderColor = _BorderColor
        SwitchHoverColor = MetroColors.ChangeColorBrightness(_AccentColor, 0.2)
        SwitchCheckColor = _AccentColor
        ' Uses the full border tone for the switch background, since this palette has no lighter
        ' border field.
        SwitchDefaultColor = _BorderColor

        ' Combobox
        ComboboxDefaultColor = _DefaultColor
        ComboboxBorderColor = _BorderColor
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
        ' Stored for the textbox controls to read; it is the opposite setting from the other
        ' theme.
        TextboxLineOnly = False

        ' StatusStrip
        StatusStripDefaultColor = _AccentButton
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
        ' The pressed shade and the pressed border below both come from the button tone with
        ' factor -0.2, so they match.
        NavButtonPressedColor = MetroColors.ChangeColorBrightness(_AccentButton, -0.2)
        NavButtonHoverColor = _DefaultColor
        NavButtonDisabledColor = MetroColors.ChangeColorBrightness(_DefaultColor, -0.2)
        NavButtonDisabledArrowColor = MetroColors.ChangeColorBrightness(_DefaultColor, -0.2)
        NavButtonBorderHoverColor = _AccentButton
        NavButtonBorderPressedColor = MetroColors.ChangeColorBrightness(_AccentButton, -0.2)
        NavButtonArrowHoverColor = _AccentButton
        NavButtonArrowPressedColor = Color.White

        TabHoverBorderColor = _AccentButton
        TabHoverColor = _DefaultColor
        TabItemColor = _DefaultColor
        TabSelectedBorderColor = _AccentButton
        TabSelectedForeColor = Color.White
        TabSelectedItemColor = _AccentButton
        TabSelectedItemLineColor = _AccentButton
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
        ControlboxHighlightColor = _AccentButton
        ' Uses the grey hover field instead of copying ButtonHoverColor, so this section does not
        ' depend on the Buttons section having run.
        ControlboxHoverColor = _HoverColor
        ControlboxPressedColor = _AccentButton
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
        ' Shifts the button tone, not the control accent, and then replaces its alpha with 150.
        ' The inner call runs first.
        GraphGradientColor = Color.FromArgb(150, MetroColors.ChangeColorBrightness(_AccentButton, -0.2))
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
        TrackerGridColor = Color.FromArgb(200, _BorderColor)
        TrackerForeColor = _DefaultForeColor
        TrackerPathColor = _AccentColor
        TrackerPathFillColor = Color.FromArgb(100, _AccentColor)
        ' Reads FormBackColor, set to white in the form lines above, so it must stay after them.
        TrackerBackColor = FormBackColor

        ' TriProg
        TriProgBorderColor = _BorderColor
        TriProgDefaultColor = _DefaultColor
        ' Fixed RGB 205,127,204 shares green and blue with the accent 154,127,204 but has a higher
        ' red. It does not follow changes to _AccentColor.
        TriProgGradientColor = Color.FromArgb(205, 127, 204)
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
        ' The border is shifted with factor 0.2 first, then FromArgb sets alpha 100, making a
        ' translucent version of the corner fill above.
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
