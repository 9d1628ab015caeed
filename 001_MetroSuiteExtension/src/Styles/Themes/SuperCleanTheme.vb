' Builds a light color theme with the same layout as the dark theme: the constructor sets each
' MetroSuiteTheme property from a private palette of white surfaces, black text, pale blue accent
' 219,233,253 and gray border 207,207,207. Derived shades come from ChangeColorBrightness or from
' Color.FromArgb(alpha, color), which keeps a color's RGB and replaces its alpha. Several steps
' differ from the dark theme, such as -0.1 button shading and the border gray used for the form
' accent. Properties that copy earlier properties (tag border, control box, tracker background)
' must stay below the lines they read.
Imports MetroSuite.Extension.Design.MetroColors

Namespace Styles.Themes
    Public Class SuperCleanTheme
        Inherits MetroSuiteTheme
        ''' <summary>
        ''' Pale blue accent behind headers, selections, checks and progress. Its -0.2 and +0.2
        ''' brightness variants supply the pressed and hover shades.
        ''' </summary>
        Private _AccentColor As Color = Color.FromArgb(219, 233, 253)
        ''' <summary>
        ''' White surface for forms, panels, buttons and inputs. Negative brightness factors on it
        ''' give the hover, pressed and disabled shades.
        ''' </summary>
        Private _DefaultColor As Color = Color.White
        ''' <summary>
        ''' Black foreground for text, expander arrows and the tab close button.
        ''' </summary>
        Private _DefaultForeColor As Color = Color.Black
        Private _HoverColor As Color = Color.White
        ''' <summary>
        ''' Gray border. In this theme it also serves as the form accent and as the checker and
        ''' switch default color.
        ''' </summary>
        Private _BorderColor As Color = Color.FromArgb(207, 207, 207)
        Private _LightBorderColor As Color = Color.FromArgb(207, 207, 207)
        Public Sub New()
            Name = "SuperCleanTheme"
            Creator = "Alex Beispiel"
            Info = "Basisfarbschema der MetroSuite.Extension.dll."

#Region " Theme Colors "
            'TagControl
            TagColor = _AccentColor
            ' Black with factor -0.3. TagBorderColor copies this property on the next line, so the
            ' order matters.
            TagEffectColor = ChangeColorBrightness(_DefaultForeColor, -0.3F)
            TagBorderColor = TagEffectColor
            TagForeColor = Color.White

            'VisualStudioTabControl
            TabVSAccentColor = _AccentColor
            TabVSBackgroundColor = _DefaultColor
            TabVSCloseButtonColor = ChangeColorBrightness(_DefaultForeColor, -0.2F)
            TabVSCloseButtonHoverColor = _DefaultForeColor
            TabVSHeaderBackColor = _DefaultColor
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
            ' Accent RGB at alpha 15 of 255, about 6 percent opacity.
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
            DataGridCellSelectionColorBegin = ChangeColorBrightness(_AccentColor, -0.2F)
            DataGridCellSelectionColorEnd = ChangeColorBrightness(_AccentColor, -0.2F)

            'MetroForm
            FormBackColor = Color.White
            ' The form accent uses the border gray here, not the accent color as in the dark
            ' theme.
            FormAccentColor = _BorderColor
            FormForeColor = _DefaultForeColor

            'Button
            ButtonDefaultColor = _DefaultColor
            ' Hover uses factor -0.1, half the dark theme's step, and pressed applies -0.1 again
            ' to hover. Both are read by the control box entries below, so they must be set first.
            ButtonHoverColor = ChangeColorBrightness(_DefaultColor, -0.1F)
            ButtonPressedColor = ChangeColorBrightness(ButtonHoverColor, -0.1F)
            ButtonBorderColor = _BorderColor
            ButtonForeColor = _DefaultForeColor

            'Checker
            CheckerPressedColor = _AccentColor
            CheckerDefaultColor = _BorderColor
            CheckerCheckedBorderColor = _BorderColor
            CheckerCheckColor = _AccentColor
            ' Border gray with factor -0.2.
            CheckerHoverColor = ChangeColorBrightness(_BorderColor, -0.2F)
            CheckerForeColor = _DefaultForeColor

            'Progressbar
            ProgressbarProgressColor = _AccentColor
            ProgressbarGradientColor = _AccentColor
            ProgressbarDefaultColor = _DefaultColor
            ProgressbarBorderColor = _BorderColor
            ProgressbarForeColor = _DefaultForeColor

            'Slider
            TrackbarSliderColor = _DefaultColor
            ' The region is derived from the accent with -0.2, because this palette has no second
            ' accent field.
            TrackbarRegionColor = ChangeColorBrightness(_AccentColor, -0.2F)
            TrackbarLeftColor = _AccentColor
            TrackbarRightColor = _BorderColor
            TrackbarGradientColor = _AccentColor
            TrackbarHoverColor = ChangeColorBrightness(_AccentColor, 0.2F)
            TrackbarBorderColor = _BorderColor

            'Switch
            SwitchSwitchColor = _DefaultColor
            SwitchBorderColor = _BorderColor
            SwitchHoverColor = ChangeColorBrightness(_AccentColor, 0.2F)
            SwitchCheckColor = _AccentColor
            SwitchDefaultColor = _BorderColor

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
            ' Boolean flag, set False here and True in the dark theme.
            TextboxLineOnly = False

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
            ' White with factor -0.4, so the header text differs from the white header item color.
            ' The dark theme uses +0.4 on its dark base instead.
            TabHeaderForeColor = ChangeColorBrightness(_DefaultColor, -0.4F)

            'TabContainer
            TabContainerColor = _DefaultColor

            'BalloonPanel
            BalloonBorderColor = _BorderColor
            BalloonDefaultColor = _DefaultColor
            BalloonForeColor = _DefaultForeColor

            'Controlbox
            ControlboxDefaultColor = _DefaultColor
            ControlboxHighlightColor = _AccentColor
            ' Hover and pressed both reuse the button properties, so the control box follows the
            ' button's -0.1 and double -0.1 shades.
            ControlboxHoverColor = ButtonHoverColor
            ControlboxPressedColor = ButtonPressedColor
            ' Black icon, where the dark theme uses white.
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
            ' The -0.2 accent variant is computed first, then its alpha is set to 150 of 255,
            ' about 59 percent.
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
            ' Copies FormBackColor, which was set to white in the MetroForm block.
            TrackerBackColor = FormBackColor

            'TriangelProgress
            TriProgBorderColor = _BorderColor
            TriProgDefaultColor = _DefaultColor
            ' Fixed literal 228,215,81, not derived from the palette, so palette edits leave it
            ' unchanged.
            TriProgGradientColor = Color.FromArgb(228, 215, 81)
            TriProgProgressColor = _AccentColor

            ' Expander
            ExpanderArrowColor = _DefaultForeColor
            ExpanderHoverColor = _AccentColor
            ExpanderPatternColor = _DefaultForeColor

            ' WebCharts
            WebChartFillColor = Color.FromArgb(50, _AccentColor)
            WebChartFillSecondColor = ChangeColorBrightness(_AccentColor, 0.3F)
            WebChartWebBorderColor = Color.FromArgb(100, ChangeColorBrightness(_AccentColor, -0.2F))
            WebChartOuterStructureColor = _BorderColor
            WebChartDesignModeColor = _BorderColor
            WebChartCornerBorderColor = _BorderColor
            WebChartCornerFillColor = ChangeColorBrightness(_BorderColor, 0.2F)
            ' Border gray changed by factor 0.2, then set to alpha 100 of 255, about 39 percent
            ' opacity.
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
