' Builds a dark color theme by setting, in its constructor, the color and flag properties that
' each supported control family inherits from MetroSuiteTheme. Every color traces back to the
' seven private palette fields, to Color.White or to a fixed RGB literal. Some of these are
' changed by ChangeColorBrightness from MetroColors, and some are given a new alpha through
' Color.FromArgb(alpha, color). Field initializers run before the constructor body, so every
' assignment can read the palette. A few properties copy a property set earlier in the same
' constructor, so those assignments must stay below their sources.
Imports MetroSuite.Extension.Design.MetroColors

Namespace Styles.Themes
    Public Class SoftDarkTheme
        Inherits MetroSuiteTheme

        ''' <summary>
        ''' Main accent. Headers, selections, progress and most hover shades are this value, a
        ''' brightness variant of it or a translucent copy of it, so editing these RGB values shifts
        ''' all of them together.
        ''' </summary>
        Private _AccentColor As Color = Color.FromArgb(108, 200, 136)
        ''' <summary>
        ''' Second accent. In this theme it is read once, for TrackbarRegionColor.
        ''' </summary>
        Private _AccentColorRed As Color = Color.FromArgb(247, 122, 153)
        ''' <summary>
        ''' Dark gray base at 37,37,37. Surfaces such as forms, panels, buttons and text boxes use
        ''' it, and it is the starting point for the disabled and hover variants.
        ''' </summary>
        Private _DefaultColor As Color = Color.FromArgb(37, 37, 37)
        ''' <summary>
        ''' White foreground. Its -0.3 and -0.2 brightness variants feed the tag effect color and
        ''' the tab close button.
        ''' </summary>
        Private _DefaultForeColor As Color = Color.FromArgb(255, 255, 255)
        ''' <summary>
        ''' Read only by the checker default and checked-border entries below.
        ''' </summary>
        Private _HoverColor As Color = Color.FromArgb(57, 57, 57)
        ''' <summary>
        ''' Shared gray for borders, grids, arrows and finished tasks. It also appears at alpha 50
        ''' and 200 and as a 0.2 brightness variant in the chart structure colors.
        ''' </summary>
        Private _BorderColor As Color = Color.FromArgb(69, 69, 69)
        ''' <summary>
        ''' Darker than _BorderColor. Here it is read only for SwitchDefaultColor.
        ''' </summary>
        Private _LightBorderColor As Color = Color.FromArgb(40, 40, 40)
        ''' <summary>
        ''' Takes no arguments, so every instance is filled with identical values.
        ''' </summary>
        Public Sub New()
            Name = "SoftDarkTheme"
            Creator = "Alex Beispiel"
            Info = "Basisfarbschema der MetroSuite.Extension.dll."

#Region " Theme Colors "
            'TagControl
            TagColor = _AccentColor
            ' Foreground with factor -0.3. TagBorderColor on the next line copies this property,
            ' so this assignment has to come first.
            TagEffectColor = ChangeColorBrightness(_DefaultForeColor, -0.3F)
            TagBorderColor = TagEffectColor
            TagForeColor = Color.White

            'VisualStudioTabControl
            TabVSAccentColor = _AccentColor
            TabVSBackgroundColor = _DefaultColor
            TabVSCloseButtonColor = ChangeColorBrightness(_DefaultForeColor, -0.2F)
            TabVSCloseButtonHoverColor = _DefaultForeColor
            TabVSHeaderBackColor = _DefaultColor
            ' The -0.2 accent variant is also used for data grid selection and for the pressed nav
            ' button, so these states share one shade.
            TabVSHeaderHoverBackColor = ChangeColorBrightness(_AccentColor, -0.2F)
            TabVSHeaderSelectedBackColor = _AccentColor
            TabVSHeaderForeColor = _DefaultForeColor
            TabVSHeaderHoverForeColor = _DefaultForeColor
            TabVSHeaderSelectedForeColor = _DefaultForeColor
            TabVSLineColor = _AccentColor

            ' Datagrid
            DataGridBackgroundBegin = _DefaultColor
            DataGridBackgroundEnd = _DefaultColor
            DataGridCellMainBackColorBegin = _DefaultColor
            DataGridCellMainBackColorEnd = _DefaultColor
            ' Color.FromArgb(alpha, color) keeps the accent RGB 108,200,136 and replaces its alpha
            ' with 15 of 255, about 6 percent opacity. The secondary cell back color is therefore
            ' only a faint tint.
            DataGridCellSecondaryBackColorBegin = Color.FromArgb(15, _AccentColor)
            DataGridCellSecondaryBackColorEnd = Color.FromArgb(15, _AccentColor)
            DataGridHeaderColumnBegin = _AccentColor
            DataGridHeaderColumnEnd = _AccentColor
            DataGridHeaderRowBegin = _AccentColor
            DataGridHeaderRowEnd = _AccentColor
            DataGridCellForeColor = _DefaultForeColor
            DataGridForeColor = Color.White
            ' Border gray at alpha 50 of 255, about 20 percent opacity.
            DataGridSeperatorColor = Color.FromArgb(50, _BorderColor)
            DataGridBorderColor = _BorderColor
            DataGridCellSelectionColorBegin = ChangeColorBrightness(_AccentColor, -0.2F)
            DataGridCellSelectionColorEnd = ChangeColorBrightness(_AccentColor, -0.2F)

            'MetroForm
            FormBackColor = _DefaultColor
            FormAccentColor = _AccentColor
            FormForeColor = _DefaultForeColor

            'Button
            ButtonDefaultColor = _DefaultColor
            ' Hover is the base with factor -0.2. Pressed, on the next line, applies -0.2 again to
            ' that result, so it sits two steps from the base. ControlboxHoverColor later reads
            ' ButtonHoverColor.
            ButtonHoverColor = ChangeColorBrightness(_DefaultColor, -0.2F)
            ButtonPressedColor = ChangeColorBrightness(ButtonHoverColor, -0.2F)
            ButtonBorderColor = _BorderColor
            ButtonForeColor = _DefaultForeColor

            'Checker
            CheckerPressedColor = _AccentColor
            CheckerDefaultColor = _HoverColor
            CheckerCheckedBorderColor = _HoverColor
            CheckerCheckColor = _AccentColor
            ' Fixed gray 90,90,90 rather than a palette entry, so palette edits do not change it.
            CheckerHoverColor = Color.FromArgb(90, 90, 90)
            CheckerForeColor = _DefaultForeColor

            'Progressbar
            ProgressbarProgressColor = _AccentColor
            ProgressbarGradientColor = _AccentColor
            ProgressbarDefaultColor = _DefaultColor
            ProgressbarBorderColor = _BorderColor
            ProgressbarForeColor = _DefaultForeColor

            'Slider
            TrackbarSliderColor = _DefaultColor
            ' The region uses the second, pink-red accent instead of the green one.
            TrackbarRegionColor = _AccentColorRed
            TrackbarLeftColor = _AccentColor
            TrackbarRightColor = _BorderColor
            TrackbarGradientColor = _AccentColor
            ' Positive factor 0.2 on the accent. The trackbar, switch, graph and task hover
            ' entries all use this same variant.
            TrackbarHoverColor = ChangeColorBrightness(_AccentColor, 0.2F)
            TrackbarBorderColor = _BorderColor

            'Switch
            SwitchSwitchColor = _DefaultColor
            SwitchBorderColor = _BorderColor
            SwitchHoverColor = ChangeColorBrightness(_AccentColor, 0.2F)
            SwitchCheckColor = _AccentColor
            SwitchDefaultColor = _LightBorderColor

            'Combobox
            ComboboxDefaultColor = _DefaultColor
            ComboboxBorderColor = _BorderColor
            ComboboxSelectionColor = Color.FromArgb(30, _AccentColor)
            ComboboxAccentColor = _AccentColor
            ComboboxDisabledColor = ChangeColorBrightness(_DefaultColor, -0.2F)
            ComboboxForeColor = _DefaultForeColor
            ComboboxArrowColor = _BorderColor

            'Textbox
            TextboxDefaultColor = _DefaultColor
            TextboxDisabledColor = ChangeColorBrightness(_DefaultColor, -0.2F)
            TextboxBorderColor = _BorderColor
            TextboxHoverColor = _AccentColor
            TextboxForeColor = _DefaultForeColor
            ' Boolean flag, not a color. It is True here, while the light theme sets it False.
            TextboxLineOnly = True

            'Statusstrip
            StatusStripDefaultColor = _AccentColor
            StatusStripForeColor = Color.White

            'Panel
            PanelDefaultColor = _DefaultColor
            PanelAccentColor = _AccentColor
            PanelLineGradientColor = _AccentColor
            PanelGradientColor = _DefaultColor
            PanelBorderColor = _BorderColor
            PanelForeColor = _DefaultForeColor

            'NavButton
            NavButtonArrowColor = _BorderColor
            NavButtonBorderColor = _BorderColor
            NavButtonDefaultColor = _DefaultColor
            NavButtonPressedColor = ChangeColorBrightness(_AccentColor, -0.2F)
            NavButtonHoverColor = _DefaultColor
            NavButtonDisabledColor = ChangeColorBrightness(_DefaultColor, -0.2F)
            NavButtonDisabledArrowColor = ChangeColorBrightness(_DefaultColor, -0.2F)
            NavButtonBorderHoverColor = _AccentColor
            NavButtonBorderPressedColor = ChangeColorBrightness(_AccentColor, -0.2F)
            NavButtonArrowHoverColor = _AccentColor
            NavButtonArrowPressedColor = Color.White

            'Tab
            TabHoverBorderColor = _AccentColor
            TabHoverColor = _DefaultColor
            TabItemColor = _DefaultColor
            TabSelectedBorderColor = _AccentColor
            TabSelectedForeColor = Color.White
            TabSelectedItemColor = _AccentColor
            TabSelectedItemLineColor = _AccentColor
            TabBorderColor = _DefaultColor
            TabItemForeColor = _DefaultForeColor

            'TabHeader
            TabHeaderItemColor = _DefaultColor
            ' Dark base with factor +0.4, so the header text differs from the header item color
            ' set just above. The light theme applies -0.4 to white instead.
            TabHeaderForeColor = ChangeColorBrightness(_DefaultColor, 0.4F)

            'TabContainer
            TabContainerColor = _DefaultColor

            'BalloonPanel
            BalloonBorderColor = _BorderColor
            BalloonDefaultColor = _DefaultColor
            BalloonForeColor = _DefaultForeColor

            'Controlbox
            ControlboxDefaultColor = _DefaultColor
            ControlboxHighlightColor = _AccentColor
            ' Reads ButtonHoverColor from the Button block. Placed above that block, it would copy
            ' whatever the property held before being set.
            ControlboxHoverColor = ButtonHoverColor
            ControlboxPressedColor = _AccentColor
            ControlboxIconColor = Color.White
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
            ' The inner call produces the -0.2 accent variant first. FromArgb then replaces its
            ' alpha with 150 of 255, about 59 percent opacity.
            GraphGradientColor = Color.FromArgb(150, ChangeColorBrightness(_AccentColor, -0.2F))
            GraphGridColor = _BorderColor
            GraphHoverBoxBorderColor = _BorderColor
            GraphHoverBoxColor = _DefaultColor
            GraphHoverColor = ChangeColorBrightness(_AccentColor, 0.2F)
            GraphSingleLineColor = _AccentColor

            'Task Control
            TaskCircleColor = _AccentColor
            TaskFinishedColor = _BorderColor
            TaskHoverColor = ChangeColorBrightness(_AccentColor, 0.2F)
            TaskLineColor = _BorderColor

            ' Tracker
            TrackerBorderColor = _BorderColor
            ' Border gray at alpha 200 of 255, about 78 percent opacity.
            TrackerGridColor = Color.FromArgb(200, _BorderColor)
            TrackerForeColor = _DefaultForeColor
            TrackerPathColor = _AccentColor
            TrackerPathFillColor = Color.FromArgb(100, _AccentColor)
            ' Copies the FormBackColor property, which is _DefaultColor in the MetroForm block, so
            ' the tracker background follows the form.
            TrackerBackColor = FormBackColor

            'TriangelProgress
            TriProgBorderColor = _BorderColor
            TriProgDefaultColor = _DefaultColor
            ' Fixed literal with the same green and blue as the accent (200,136) but red 194
            ' instead of 108. Editing _AccentColor does not update it.
            TriProgGradientColor = Color.FromArgb(194, 200, 136)
            TriProgProgressColor = _AccentColor

            ' Expander
            ExpanderArrowColor = _DefaultForeColor
            ExpanderHoverColor = _AccentColor
            ExpanderPatternColor = _DefaultForeColor

            ' WebCharts
            WebChartFillColor = Color.FromArgb(50, _AccentColor)
            ' Factor 0.3, a larger step than the 0.2 hover variants.
            WebChartFillSecondColor = ChangeColorBrightness(_AccentColor, 0.3F)
            WebChartWebBorderColor = Color.FromArgb(100, ChangeColorBrightness(_AccentColor, -0.2F))
            WebChartOuterStructureColor = _BorderColor
            WebChartDesignModeColor = _BorderColor
            WebChartCornerBorderColor = _BorderColor
            WebChartCornerFillColor = ChangeColorBrightness(_BorderColor, 0.2F)
            ' The border gray is first changed by factor 0.2 and then set to alpha 100 of 255,
            ' about 39 percent opacity.
            WebChartInnerStructureColor = Color.FromArgb(100, ChangeColorBrightness(_BorderColor, 0.2F))

            ' Knob
            KnobBorderColor = _BorderColor
            KnobLineColor = _BorderColor
            KnobAccentColor = _AccentColor
            KnobFillColor = _AccentColor
            KnobGradientColor = _DefaultColor
            KnobDefaultColor = _DefaultColor
#End Region
        End Sub
    End Class
End Namespace
