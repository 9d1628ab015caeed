' Defines two color themes for the MetroSuite control library. Each class inherits MetroSuiteTheme
' and does all its work in its constructor. Private base colors are set by field initializers, and
' the constructor then copies or derives each control's color properties from them, in blocks
' grouped by control type. Shades come from MetroColors.ChangeColorBrightness with a signed
' factor, and translucent variants come from Color.FromArgb with an alpha byte. Some assignments
' read properties set earlier in the same constructor, so the order of the blocks matters.
Imports MetroSuite
Imports MetroSuite.Design

Namespace Styles.Themes
''' <summary>
''' Theme with a white form background and white control surfaces. Every color is fixed in the
''' constructor. The colors are built from the base palette below, plus a few literal RGB values.
''' </summary>
Public Class SamsungHealthTheme
    Inherits MetroSuiteTheme

    ''' <summary>
    ''' Base palette. VB runs these field initializers after the base constructor and before the
    ''' rest of the constructor body, so the constructor can read them. Changing one of these values
    ''' recolors every property assigned from it. It does not change properties written as literal
    ''' RGB values.
    ''' </summary>
    Dim _AccentColor As Color = Color.FromArgb(150, 205, 78)
    Dim _DefaultColor As Color = Color.White
    Dim _DefaultForeColor As Color = Color.FromArgb(120, 120, 120)
    Dim _HoverColor As Color = Color.FromArgb(120, 120, 120)
    Dim _BorderColor As Color = Color.FromArgb(231, 231, 231)

    ''' <summary>
    ''' Overwrites the theme's properties with this palette. Properties the constructor does not
    ''' assign keep whatever MetroSuiteTheme set.
    ''' </summary>
    Public Sub New()
        ' Name holds the same text as the class name. Info is a free-text description of the
        ' scheme.
        Name = "SamsungHealthTheme"
        Creator = "Alex Sample"
        Info = "Basisfarbschema der MetroSuite.Extension.dll."

        TagColor = _AccentColor
        ' The tag effect shade is derived from the foreground color, not the accent, with factor
        ' -0.3.
        TagEffectColor = MetroColors.ChangeColorBrightness(_DefaultForeColor, -0.3F)
        ' This reads TagEffectColor, so it must stay after the line above. Color is a structure,
        ' so the value is copied here. Changing TagEffectColor later does not change the border
        ' color.
        TagBorderColor = TagEffectColor
        TagForeColor = Color.White

        TabVSAccentColor = _AccentColor
        TabVSBackgroundColor = _DefaultColor
        TabVSCloseButtonColor = MetroColors.ChangeColorBrightness(_DefaultForeColor, -0.2F)
        TabVSCloseButtonHoverColor = _DefaultForeColor
        TabVSHeaderBackColor = _DefaultColor
        TabVSHeaderHoverBackColor = MetroColors.ChangeColorBrightness(_AccentColor, -0.2F)
        TabVSHeaderSelectedBackColor = _AccentColor
        TabVSHeaderForeColor = _DefaultForeColor
        TabVSHeaderHoverForeColor = _DefaultForeColor
        TabVSHeaderSelectedForeColor = _DefaultForeColor
        TabVSLineColor = _AccentColor

        DataGridBackgroundBegin = _DefaultColor
        DataGridBackgroundEnd = _DefaultColor
        DataGridCellMainBackColorBegin = _DefaultColor
        DataGridCellMainBackColorEnd = _DefaultColor
        ' Color.FromArgb(alpha, color) keeps the RGB of the accent and replaces its alpha. Alpha
        ' 15 out of 255 is about 5.9% opacity, so secondary cells get only a faint accent tint
        ' over what lies beneath.
        DataGridCellSecondaryBackColorBegin = Color.FromArgb(15, _AccentColor)
        DataGridCellSecondaryBackColorEnd = Color.FromArgb(15, _AccentColor)
        DataGridHeaderColumnBegin = _AccentColor
        DataGridHeaderColumnEnd = _AccentColor
        DataGridHeaderRowBegin = _AccentColor
        DataGridHeaderRowEnd = _AccentColor
        DataGridCellForeColor = _DefaultForeColor
        DataGridForeColor = Color.White
        ' Alpha 50 of 255 is about 19.6% opacity, so separators are a translucent version of the
        ' border color.
        DataGridSeperatorColor = Color.FromArgb(50, _BorderColor)
        DataGridBorderColor = _BorderColor
        ' Selection uses the same -0.2 accent shade as the TabVS hover header and the pressed nav
        ' button, so these states match across controls.
        DataGridCellSelectionColorBegin = MetroColors.ChangeColorBrightness(_AccentColor, -0.2F)
        DataGridCellSelectionColorEnd = MetroColors.ChangeColorBrightness(_AccentColor, -0.2F)

        FormBackColor = Color.White
        FormAccentColor = _AccentColor
        FormForeColor = _DefaultForeColor

        ButtonDefaultColor = _DefaultColor
        ' The button states form a chain: hover is _DefaultColor with factor -0.1.
        ButtonHoverColor = MetroColors.ChangeColorBrightness(_DefaultColor, -0.1F)
        ' Pressed is derived from ButtonHoverColor, not from _DefaultColor, so the -0.1 factor is
        ' applied twice in sequence. This line must follow the hover assignment.
        ButtonPressedColor = MetroColors.ChangeColorBrightness(ButtonHoverColor, -0.1F)
        ButtonBorderColor = _BorderColor
        ButtonForeColor = _DefaultForeColor

        CheckerPressedColor = _AccentColor
        CheckerDefaultColor = _BorderColor
        CheckerCheckedBorderColor = _BorderColor
        CheckerCheckColor = _AccentColor
        CheckerHoverColor = MetroColors.ChangeColorBrightness(_BorderColor, -0.2F)
        CheckerForeColor = _DefaultForeColor

        ProgressbarProgressColor = _AccentColor
        ProgressbarGradientColor = _AccentColor
        ProgressbarDefaultColor = _DefaultColor
        ProgressbarBorderColor = _BorderColor
        ProgressbarForeColor = _DefaultForeColor

        TrackbarSliderColor = _DefaultColor
        ' This is a literal RGB value, not derived from _AccentColor, so it does not follow
        ' changes to the accent field.
        TrackbarRegionColor = Color.FromArgb(164, 216, 82)
        TrackbarLeftColor = _AccentColor
        TrackbarRightColor = _BorderColor
        TrackbarGradientColor = _AccentColor
        ' A positive factor, 0.2, is used for hover here. Switch, graph and task hover use the
        ' same value.
        TrackbarHoverColor = MetroColors.ChangeColorBrightness(_AccentColor, 0.2F)
        TrackbarBorderColor = _BorderColor

        SwitchSwitchColor = _DefaultColor
        SwitchBorderColor = _BorderColor
        SwitchHoverColor = MetroColors.ChangeColorBrightness(_AccentColor, 0.2F)
        SwitchCheckColor = _AccentColor
        SwitchDefaultColor = _BorderColor

        ComboboxDefaultColor = _DefaultColor
        ComboboxBorderColor = _BorderColor
        ComboboxSelectionColor = Color.FromArgb(30, _AccentColor)
        ComboboxAccentColor = _AccentColor
        ComboboxDisabledColor = MetroColors.ChangeColorBrightness(_DefaultColor, -0.2F)
        ComboboxForeColor = _DefaultForeColor
        ComboboxArrowColor = _BorderColor

        TextboxDefaultColor = _DefaultColor
        TextboxDisabledColor = MetroColors.ChangeColorBrightness(_DefaultColor, -0.2F)
        TextboxBorderColor = _BorderColor
        TextboxHoverColor = _AccentColor
        TextboxForeColor = _DefaultForeColor
        ' False keeps the textbox in its full-box style, which also applies to the other theme.
        TextboxLineOnly = False

        StatusStripDefaultColor = _AccentColor
        StatusStripForeColor = Color.White

        PanelDefaultColor = _DefaultColor
        PanelAccentColor = _AccentColor
        PanelLineGradientColor = _AccentColor
        PanelGradientColor = _DefaultColor
        PanelBorderColor = _BorderColor
        PanelForeColor = _DefaultForeColor

        NavButtonArrowColor = _BorderColor
        NavButtonBorderColor = _BorderColor
        NavButtonDefaultColor = _DefaultColor
        NavButtonPressedColor = MetroColors.ChangeColorBrightness(_AccentColor, -0.2F)
        NavButtonHoverColor = _DefaultColor
        NavButtonDisabledColor = MetroColors.ChangeColorBrightness(_DefaultColor, -0.2F)
        NavButtonDisabledArrowColor = MetroColors.ChangeColorBrightness(_DefaultColor, -0.2F)
        NavButtonBorderHoverColor = _AccentColor
        NavButtonBorderPressedColor = MetroColors.ChangeColorBrightness(_AccentColor, -0.2F)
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
        ' Factor -0.4 is applied to _DefaultColor, which is white in this theme. The other theme
        ' applies +0.4 to its own default color.
        TabHeaderForeColor = MetroColors.ChangeColorBrightness(_DefaultColor, -0.4F)
        TabContainerColor = _DefaultColor

        BalloonBorderColor = _BorderColor
        BalloonDefaultColor = _DefaultColor
        BalloonForeColor = _DefaultForeColor

        ControlboxDefaultColor = _DefaultColor
        ControlboxHighlightColor = _AccentColor
        ' The control box reuses the button hover and pressed values. The button block must run
        ' first, or these lines would read whatever the base class left there.
        ControlboxHoverColor = ButtonHoverColor
        ControlboxPressedColor = ButtonPressedColor
        ' The icon color is a fixed Color.Black, independent of the palette.
        ControlboxIconColor = Color.Black
        ' This flag is set to True in both themes.
        ControlboxInvertColor = True

        ListboxBorderColor = _BorderColor
        ListboxForeColor = _DefaultForeColor
        ListboxSelectionColor = _AccentColor
        ListboxSelectedForeColor = Color.White
        ListboxBackColor = _DefaultColor
        ListboxInsertionLineColor = _AccentColor

        GraphBorderColor = _BorderColor
        ' Alpha 50 of 255 (about 19.6%) gives a translucent fill under the solid accent line set
        ' on the next line.
        GraphClassicFillColor = Color.FromArgb(50, _AccentColor)
        GraphClassicLineColor = _AccentColor
        GraphDefaultColor = _DefaultColor
        ' The brightness change is applied first. Then FromArgb(150, ...) gives that adjusted
        ' color an alpha of 150, which is about 59% opacity.
        GraphGradientColor = Color.FromArgb(150, MetroColors.ChangeColorBrightness(_AccentColor, -0.2F))
        GraphGridColor = _BorderColor
        GraphHoverBoxBorderColor = _BorderColor
        GraphHoverBoxColor = _DefaultColor
        GraphHoverColor = MetroColors.ChangeColorBrightness(_AccentColor, 0.2F)
        GraphSingleLineColor = _AccentColor

        TaskCircleColor = _AccentColor
        TaskFinishedColor = _BorderColor
        TaskHoverColor = MetroColors.ChangeColorBrightness(_AccentColor, 0.2F)
        TaskLineColor = _BorderColor

        TrackerBorderColor = _BorderColor
        ' Alpha 200 of 255 (about 78%) makes the grid slightly translucent compared with the solid
        ' tracker border.
        TrackerGridColor = Color.FromArgb(200, _BorderColor)
        TrackerForeColor = _DefaultForeColor
        TrackerPathColor = _AccentColor
        TrackerPathFillColor = Color.FromArgb(100, _AccentColor)
        ' This copies the value FormBackColor has at this point, which is Color.White from the
        ' form block. It must stay after that block.
        TrackerBackColor = FormBackColor

        TriProgBorderColor = _BorderColor
        TriProgDefaultColor = _DefaultColor
        ' The gradient end of this control is a literal RGB value, not derived from the palette.
        TriProgGradientColor = Color.FromArgb(228, 215, 81)
        TriProgProgressColor = _AccentColor

        ExpanderArrowColor = _DefaultForeColor
        ExpanderHoverColor = _AccentColor
        ExpanderPatternColor = _DefaultForeColor

        WebChartFillColor = Color.FromArgb(50, _AccentColor)
        ' The second web chart fill uses factor +0.3, a larger step than the +0.2 hover shades.
        WebChartFillSecondColor = MetroColors.ChangeColorBrightness(_AccentColor, 0.3F)
        WebChartWebBorderColor = Color.FromArgb(100, MetroColors.ChangeColorBrightness(_AccentColor, -0.2F))
        WebChartOuterStructureColor = _BorderColor
        WebChartDesignModeColor = _BorderColor
        WebChartCornerBorderColor = _BorderColor
        WebChartCornerFillColor = MetroColors.ChangeColorBrightness(_BorderColor, 0.2F)
        ' The brightness factor is applied to the border color first. The result then gets alpha
        ' 100, about 39% opacity. The corner fill on the line above uses the same shade at full
        ' opacity.
        WebChartInnerStructureColor = Color.FromArgb(100, MetroColors.ChangeColorBrightness(_BorderColor, 0.2F))

        KnobBorderColor = _BorderColor
        KnobLineColor = _BorderColor
        KnobAccentColor = _AccentColor
        KnobFillColor = _AccentColor
        ' The knob gradient and default colors both use _DefaultColor, so the gradient runs from
        ' the accent fill toward the default surface.
        KnobGradientColor = _DefaultColor
        KnobDefaultColor = _DefaultColor
    End Sub
End Class

''' <summary>
''' Second theme, built in the same way and block order as the one above. It has its own palette,
''' and the form and data grid backgrounds are set from literal RGB values. Its Info text is
''' identical to the first theme's.
''' </summary>
Public Class NavyPinkTheme
    Inherits MetroSuiteTheme

    ''' <summary>
    ''' Base palette for this theme. As above, these initializers run before the constructor body
    ''' reads them.
    ''' </summary>
    Dim _AccentColor As Color = Color.FromArgb(234, 76, 135)
    Dim _AccentBlue As Color = Color.FromArgb(76, 102, 232)
    Dim _DefaultColor As Color = Color.FromArgb(60, 65, 75)
    Dim _DefaultForeColor As Color = Color.FromArgb(90, 100, 110)
    Dim _HoverColor As Color = Color.FromArgb(120, 120, 120)
    Dim _HoverButton As Color = Color.FromArgb(130, 100, 190)
    Dim _BorderColor As Color = Color.FromArgb(30, 35, 40)

    ''' <summary>
    ''' Assigns the same set of properties as the constructor above, with some different choices:
    ''' data grid and form backgrounds, checker colors, switch default, tab header fore color, and
    ''' control box colors.
    ''' </summary>
    Public Sub New()
        Name = "NavyPinkTheme"
        Creator = "Alex Sample"
        Info = "Basisfarbschema der MetroSuite.Extension.dll."

        TagColor = _AccentColor
        ' The effect shade comes from the foreground field with factor -0.3. The border on the
        ' next line copies it, so that line must follow this one.
        TagEffectColor = MetroColors.ChangeColorBrightness(_DefaultForeColor, -0.3F)
        TagBorderColor = TagEffectColor
        TagForeColor = Color.White

        TabVSAccentColor = _AccentColor
        TabVSBackgroundColor = _DefaultColor
        TabVSCloseButtonColor = MetroColors.ChangeColorBrightness(_DefaultForeColor, -0.2F)
        TabVSCloseButtonHoverColor = _DefaultForeColor
        TabVSHeaderBackColor = _DefaultColor
        TabVSHeaderHoverBackColor = MetroColors.ChangeColorBrightness(_AccentColor, -0.2F)
        TabVSHeaderSelectedBackColor = _AccentColor
        TabVSHeaderForeColor = _DefaultForeColor
        TabVSHeaderHoverForeColor = _DefaultForeColor
        TabVSHeaderSelectedForeColor = _DefaultForeColor
        TabVSLineColor = _AccentColor

        ' The data grid does not use _DefaultColor for its background. It uses a literal RGB value
        ' that is also used for FormBackColor below. Changing one literal does not change the
        ' others.
        DataGridBackgroundBegin = Color.FromArgb(43, 46, 53)
        DataGridBackgroundEnd = Color.FromArgb(43, 46, 53)
        DataGridCellMainBackColorBegin = Color.FromArgb(43, 46, 53)
        DataGridCellMainBackColorEnd = Color.FromArgb(43, 46, 53)
        ' The four-argument form takes alpha, red, green and blue. Alpha 20 of 255 (about 7.8%)
        ' makes secondary cells a nearly transparent layer of the grid background color.
        DataGridCellSecondaryBackColorBegin = Color.FromArgb(20, 43, 46, 53)
        DataGridCellSecondaryBackColorEnd = Color.FromArgb(20, 43, 46, 53)
        DataGridHeaderColumnBegin = _AccentColor
        DataGridHeaderColumnEnd = _AccentColor
        DataGridHeaderRowBegin = _AccentColor
        DataGridHeaderRowEnd = _AccentColor
        DataGridCellForeColor = _DefaultForeColor
        DataGridForeColor = Color.White
        DataGridSeperatorColor = Color.FromArgb(50, _BorderColor)
        DataGridBorderColor = _BorderColor
        DataGridCellSelectionColorBegin = MetroColors.ChangeColorBrightness(_AccentColor, -0.2F)
        DataGridCellSelectionColorEnd = MetroColors.ChangeColorBrightness(_AccentColor, -0.2F)

        ' Later lines read this value: the control box default color and the tracker back color
        ' both copy it. The form block must therefore run before those blocks.
        FormBackColor = Color.FromArgb(43, 46, 53)
        FormAccentColor = _AccentColor
        FormForeColor = _DefaultForeColor

        ButtonDefaultColor = _DefaultColor
        ' As in the first theme, pressed is derived from hover, so the -0.1 factor is applied
        ' twice starting from _DefaultColor.
        ButtonHoverColor = MetroColors.ChangeColorBrightness(_DefaultColor, -0.1F)
        ButtonPressedColor = MetroColors.ChangeColorBrightness(ButtonHoverColor, -0.1F)
        ButtonBorderColor = _BorderColor
        ButtonForeColor = _DefaultForeColor

        CheckerPressedColor = _AccentColor
        ' The checker default and checked-border colors use _HoverColor in this theme, not
        ' _BorderColor.
        CheckerDefaultColor = _HoverColor
        CheckerCheckedBorderColor = _HoverColor
        CheckerCheckColor = _AccentColor
        ' The checker hover color is a literal RGB value, not a derived shade of the palette.
        CheckerHoverColor = Color.FromArgb(90, 90, 90)
        CheckerForeColor = _DefaultForeColor

        ProgressbarProgressColor = _AccentColor
        ProgressbarGradientColor = _AccentColor
        ProgressbarDefaultColor = _DefaultColor
        ProgressbarBorderColor = _BorderColor
        ProgressbarForeColor = _DefaultForeColor

        TrackbarSliderColor = _DefaultColor
        TrackbarRegionColor = MetroColors.ChangeColorBrightness(_AccentColor, -0.2F)
        TrackbarLeftColor = _AccentColor
        TrackbarRightColor = _BorderColor
        TrackbarGradientColor = _AccentColor
        TrackbarHoverColor = MetroColors.ChangeColorBrightness(_AccentColor, 0.2F)
        TrackbarBorderColor = _BorderColor

        SwitchSwitchColor = _DefaultColor
        SwitchBorderColor = _BorderColor
        SwitchHoverColor = MetroColors.ChangeColorBrightness(_AccentColor, 0.2F)
        SwitchCheckColor = _AccentColor
        ' This literal has the same components as _BorderColor. It is not linked to that field, so
        ' editing _BorderColor leaves the switch default unchanged.
        SwitchDefaultColor = Color.FromArgb(30, 35, 40)

        ComboboxDefaultColor = _DefaultColor
        ComboboxBorderColor = _BorderColor
        ComboboxSelectionColor = Color.FromArgb(30, _AccentColor)
        ComboboxAccentColor = _AccentColor
        ComboboxDisabledColor = MetroColors.ChangeColorBrightness(_DefaultColor, -0.2F)
        ComboboxForeColor = _DefaultForeColor
        ComboboxArrowColor = _BorderColor

        TextboxDefaultColor = _DefaultColor
        TextboxDisabledColor = MetroColors.ChangeColorBrightness(_DefaultColor, -0.2F)
        TextboxBorderColor = _BorderColor
        TextboxHoverColor = _AccentColor
        TextboxForeColor = _DefaultForeColor
        TextboxLineOnly = False

        StatusStripDefaultColor = _AccentColor
        StatusStripForeColor = Color.White

        PanelDefaultColor = _DefaultColor
        PanelGradientColor = _DefaultColor
        PanelAccentColor = _AccentColor
        PanelLineGradientColor = _AccentColor
        PanelBorderColor = _BorderColor
        PanelForeColor = _DefaultForeColor

        NavButtonArrowColor = _BorderColor
        NavButtonBorderColor = _BorderColor
        NavButtonDefaultColor = _DefaultColor
        NavButtonPressedColor = MetroColors.ChangeColorBrightness(_AccentColor, -0.2F)
        NavButtonHoverColor = _DefaultColor
        NavButtonDisabledColor = MetroColors.ChangeColorBrightness(_DefaultColor, -0.2F)
        NavButtonDisabledArrowColor = MetroColors.ChangeColorBrightness(_DefaultColor, -0.2F)
        NavButtonBorderHoverColor = _AccentColor
        NavButtonBorderPressedColor = MetroColors.ChangeColorBrightness(_AccentColor, -0.2F)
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
        ' A positive factor, +0.4, is used here, where the first theme uses -0.4. The tab header
        ' text therefore moves in the opposite direction from _DefaultColor.
        TabHeaderForeColor = MetroColors.ChangeColorBrightness(_DefaultColor, 0.4F)
        TabContainerColor = _DefaultColor

        BalloonBorderColor = _BorderColor
        BalloonDefaultColor = _DefaultColor
        BalloonForeColor = _DefaultForeColor

        ' The control box takes the form background, not _DefaultColor. It reads FormBackColor, so
        ' the form block must stay above this line.
        ControlboxDefaultColor = FormBackColor
        ControlboxHighlightColor = _AccentColor
        ' Same dependency as in the first theme: the button hover and pressed values must already
        ' be assigned.
        ControlboxHoverColor = ButtonHoverColor
        ControlboxPressedColor = ButtonPressedColor
        ' The icon uses the palette foreground color instead of a fixed black.
        ControlboxIconColor = _DefaultForeColor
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
        ' The brightness change comes first, then alpha 150 (about 59%) is applied to the result,
        ' matching the first theme's gradient.
        GraphGradientColor = Color.FromArgb(150, MetroColors.ChangeColorBrightness(_AccentColor, -0.2F))
        GraphGridColor = _BorderColor
        GraphHoverBoxBorderColor = _BorderColor
        GraphHoverBoxColor = _DefaultColor
        GraphHoverColor = MetroColors.ChangeColorBrightness(_AccentColor, 0.2F)
        GraphSingleLineColor = _AccentColor

        TaskCircleColor = _AccentColor
        TaskFinishedColor = _BorderColor
        TaskHoverColor = MetroColors.ChangeColorBrightness(_AccentColor, 0.2F)
        TaskLineColor = _BorderColor

        TrackerBorderColor = _BorderColor
        TrackerGridColor = Color.FromArgb(200, _BorderColor)
        TrackerForeColor = _DefaultForeColor
        TrackerPathColor = _AccentColor
        TrackerPathFillColor = Color.FromArgb(100, _AccentColor)
        ' This copies the literal form background set earlier in this constructor.
        TrackerBackColor = FormBackColor

        TriProgBorderColor = _BorderColor
        TriProgDefaultColor = _DefaultColor
        ' The gradient end is a literal RGB value, independent of _AccentColor.
        TriProgGradientColor = Color.FromArgb(234, 124, 134)
        TriProgProgressColor = _AccentColor

        ExpanderArrowColor = _DefaultForeColor
        ExpanderHoverColor = _AccentColor
        ExpanderPatternColor = _DefaultForeColor

        WebChartFillColor = Color.FromArgb(50, _AccentColor)
        WebChartFillSecondColor = MetroColors.ChangeColorBrightness(_AccentColor, 0.3F)
        WebChartWebBorderColor = Color.FromArgb(100, MetroColors.ChangeColorBrightness(_AccentColor, -0.2F))
        WebChartOuterStructureColor = _BorderColor
        WebChartDesignModeColor = _BorderColor
        WebChartCornerBorderColor = _BorderColor
        WebChartCornerFillColor = MetroColors.ChangeColorBrightness(_BorderColor, 0.2F)
        ' The border color gets factor +0.2 and then alpha 100 (about 39%). This is the
        ' translucent counterpart of the corner fill on the line above.
        WebChartInnerStructureColor = Color.FromArgb(100, MetroColors.ChangeColorBrightness(_BorderColor, 0.2F))

        KnobBorderColor = _BorderColor
        KnobLineColor = _BorderColor
        KnobAccentColor = _AccentColor
        KnobFillColor = _AccentColor
        KnobGradientColor = _DefaultColor
        ' This is the last assignment. After construction the theme's values come only from these
        ' lines and from what the base class set for properties not listed here.
        KnobDefaultColor = _DefaultColor
    End Sub
End Class
End Namespace
