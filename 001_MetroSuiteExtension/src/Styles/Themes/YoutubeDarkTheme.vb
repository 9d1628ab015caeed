' Builds a dark color theme by filling a base class's color properties from a small palette held
' in private fields. The palette holds a blue accent, a near-black base, a grey foreground, a red
' button color and two border greys. The constructor derives each assigned property from the
' palette in one of three ways: directly, with a new alpha through Color.FromArgb(alpha, color),
' or through Design.MetroColors.ChangeColorBrightness with a signed factor. The class has no other
' members, so its state is fixed once New returns. Some assignments read back properties set
' earlier in the same constructor, which makes their order matter.
Imports System.Windows.Forms
Imports System.Drawing
Imports MetroSuite
Namespace Styles.Themes
    ''' <summary>
    ''' Every Me.X property set in New must come from MetroSuiteTheme or its bases, since this class
    ''' declares none of its own beyond the palette fields.
    ''' </summary>
    Public Class YoutubeDarkTheme
        Inherits MetroSuiteTheme

        ''' <summary>
        ''' Accent (39, 147, 230). Most highlight, selection, check and line colors below are this
        ''' value or a variant of it, so changing it here recolors all of them at once.
        ''' </summary>
        Dim _AccentColor As Color = Color.FromArgb(39, 147, 230)
        Dim _DefaultColor As Color = Color.FromArgb(18, 18, 18)
        Dim _DefaultForeColor As Color = Color.FromArgb(137, 137, 137)
        ''' <summary>
        ''' Field initializers run in declaration order, so this reads _DefaultColor (18, 18, 18)
        ''' after it is set. Declared above _DefaultColor, it would read that field's default value
        ''' instead. The factor 0.1F is handed to ChangeColorBrightness together with the base
        ''' color.
        ''' </summary>
        Dim _HoverColor As Color = Design.MetroColors.ChangeColorBrightness(_DefaultColor, 0.1F)
        ''' <summary>
        ''' This red (255, 0, 0) is the button's resting fill as well as its border. The hover and
        ''' pressed button colors are derived from it in New with negative factors.
        ''' </summary>
        Dim _HoverButton As Color = Color.FromArgb(255, 0, 0)
        ''' <summary>
        ''' (50, 50, 50) serves borders, grids, arrows and finished or inactive parts. The darker
        ''' _LightBorderColor (30, 30, 30) below is used only for SwitchDefaultColor.
        ''' </summary>
        Dim _BorderColor As Color = Color.FromArgb(50, 50, 50)
        Dim _LightBorderColor As Color = Color.FromArgb(30, 30, 30)

        Public Sub New()

            ' The metadata strings come first. No color assignment below reads them.
            Me.Name = "YoutubeDarkTheme"
            Me.Creator = "Alex Sample"
            Me.Info = "Basisfarbschema der MetroSuite.Extension.dll."

            '------------------------------------------------------------------------------------
            ' Themed colors
            '------------------------------------------------------------------------------------
            Me.TagColor = _AccentColor
            ' TagEffectColor is computed before TagBorderColor because the next line copies it by
            ' reading the property back. Swapping the two lines would copy the effect color before
            ' it is set.
            Me.TagEffectColor = Design.MetroColors.ChangeColorBrightness(_DefaultForeColor, -0.3F)
            Me.TagBorderColor = Me.TagEffectColor
            Me.TagForeColor = Color.White
            Me.TabVSAccentColor = _AccentColor
            Me.TabVSBackgroundColor = _DefaultColor
            ' ChangeColorBrightness is given signed factors throughout this file. Negative ones
            ' such as -0.2F and -0.3F are used for muted variants like this close button, and
            ' positive ones such as 0.2F for hover variants. The helper alone decides how the
            ' factor maps to the output.
            Me.TabVSCloseButtonColor = Design.MetroColors.ChangeColorBrightness(_DefaultForeColor, -0.2F)
            Me.TabVSCloseButtonHoverColor = _DefaultForeColor
            Me.TabVSHeaderBackColor = _DefaultColor
            Me.TabVSHeaderHoverBackColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, -0.2F)
            Me.TabVSHeaderSelectedBackColor = _AccentColor
            Me.TabVSHeaderForeColor = _DefaultForeColor
            Me.TabVSHeaderHoverForeColor = _DefaultForeColor
            Me.TabVSHeaderSelectedForeColor = _DefaultForeColor
            Me.TabVSLineColor = _AccentColor
            Me.DataGridBackgroundBegin = _DefaultColor
            Me.DataGridBackgroundEnd = _DefaultColor
            Me.DataGridCellMainBackColorBegin = _DefaultColor
            Me.DataGridCellMainBackColorEnd = _DefaultColor
            ' Color.FromArgb(alpha, color) keeps the accent's RGB and replaces only its alpha, so
            ' this becomes (15, 39, 147, 230). The result is a mostly transparent accent for the
            ' secondary cells.
            Me.DataGridCellSecondaryBackColorBegin = Color.FromArgb(15, _AccentColor)
            Me.DataGridCellSecondaryBackColorEnd = Color.FromArgb(15, _AccentColor)
            Me.DataGridHeaderColumnBegin = _AccentColor
            Me.DataGridHeaderColumnEnd = _AccentColor
            Me.DataGridHeaderRowBegin = _AccentColor
            Me.DataGridHeaderRowEnd = _AccentColor
            Me.DataGridCellForeColor = _DefaultForeColor
            Me.DataGridForeColor = Color.White
            ' Alpha 50 on _BorderColor gives (50, 50, 50, 50), a faint grey for the separator.
            Me.DataGridSeperatorColor = Color.FromArgb(50, _BorderColor)
            Me.DataGridBorderColor = _BorderColor
            Me.DataGridCellSelectionColorBegin = Design.MetroColors.ChangeColorBrightness(_AccentColor, -0.2F)
            Me.DataGridCellSelectionColorEnd = Design.MetroColors.ChangeColorBrightness(_AccentColor, -0.2F)
            ' This is written as a literal equal to _DefaultColor rather than using the field, so
            ' editing _DefaultColor leaves the form background unchanged. TrackerBackColor later
            ' copies this property.
            Me.FormBackColor = Color.FromArgb(18, 18, 18)
            Me.FormAccentColor = _AccentColor
            Me.FormForeColor = _DefaultForeColor
            Me.ButtonDefaultColor = _HoverButton
            Me.ButtonHoverColor = Design.MetroColors.ChangeColorBrightness(_HoverButton, -0.1F)
            ' Derives from the ButtonHoverColor property just set, so the red base passes through
            ' ChangeColorBrightness with -0.1F twice in total. This line must stay after the hover
            ' assignment.
            Me.ButtonPressedColor = Design.MetroColors.ChangeColorBrightness(Me.ButtonHoverColor, -0.1F)
            Me.ButtonBorderColor = _HoverButton
            Me.ButtonForeColor = Color.White
            Me.CheckerPressedColor = _AccentColor
            Me.CheckerDefaultColor = _HoverColor
            Me.CheckerCheckedBorderColor = Design.MetroColors.ChangeColorBrightness(_HoverColor, -0.1F)
            Me.CheckerCheckColor = _AccentColor
            Me.CheckerHoverColor = Design.MetroColors.ChangeColorBrightness(_HoverColor, -0.1F)
            Me.CheckerForeColor = _DefaultForeColor
            Me.ProgressbarProgressColor = _AccentColor
            Me.ProgressbarGradientColor = _AccentColor
            Me.ProgressbarDefaultColor = _DefaultColor
            Me.ProgressbarBorderColor = _BorderColor
            Me.ProgressbarForeColor = _DefaultForeColor
            Me.TrackbarSliderColor = _DefaultColor
            Me.TrackbarRegionColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, -0.2F)
            Me.TrackbarLeftColor = _AccentColor
            Me.TrackbarRightColor = _BorderColor
            Me.TrackbarGradientColor = _AccentColor
            Me.TrackbarHoverColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, 0.2F)
            Me.TrackbarBorderColor = _BorderColor
            Me.SwitchSwitchColor = _DefaultColor
            Me.SwitchBorderColor = _BorderColor
            Me.SwitchHoverColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, 0.2F)
            Me.SwitchCheckColor = _AccentColor
            Me.SwitchDefaultColor = _LightBorderColor
            Me.ComboboxDefaultColor = _DefaultColor
            Me.ComboboxBorderColor = _BorderColor
            Me.ComboboxSelectionColor = Color.FromArgb(30, _AccentColor)
            Me.ComboboxAccentColor = _AccentColor
            Me.ComboboxDisabledColor = Design.MetroColors.ChangeColorBrightness(_DefaultColor, -0.2F)
            Me.ComboboxForeColor = _DefaultForeColor
            Me.ComboboxArrowColor = _BorderColor
            Me.TextboxDefaultColor = _DefaultColor
            Me.TextboxDisabledColor = Design.MetroColors.ChangeColorBrightness(_DefaultColor, -0.2F)
            Me.TextboxBorderColor = _BorderColor
            Me.TextboxHoverColor = _AccentColor
            Me.TextboxForeColor = _DefaultForeColor
            Me.TextboxLineOnly = True
            Me.StatusStripDefaultColor = _AccentColor
            Me.StatusStripForeColor = Color.White
            Me.PanelDefaultColor = _DefaultColor
            Me.PanelAccentColor = _AccentColor
            Me.PanelLineGradientColor = _AccentColor
            Me.PanelGradientColor = _DefaultColor
            Me.PanelBorderColor = _BorderColor
            Me.PanelForeColor = _DefaultForeColor
            Me.NavButtonArrowColor = _BorderColor
            Me.NavButtonBorderColor = _BorderColor
            Me.NavButtonDefaultColor = _DefaultColor
            Me.NavButtonPressedColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, -0.2F)
            Me.NavButtonHoverColor = _DefaultColor
            Me.NavButtonDisabledColor = Design.MetroColors.ChangeColorBrightness(_DefaultColor, -0.2F)
            Me.NavButtonDisabledArrowColor = Design.MetroColors.ChangeColorBrightness(_DefaultColor, -0.2F)
            Me.NavButtonBorderHoverColor = _AccentColor
            Me.NavButtonBorderPressedColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, -0.2F)
            Me.NavButtonArrowHoverColor = _AccentColor
            Me.NavButtonArrowPressedColor = Color.White
            Me.TabHoverBorderColor = _AccentColor
            Me.TabHoverColor = _DefaultColor
            Me.TabItemColor = _DefaultColor
            Me.TabSelectedBorderColor = _AccentColor
            Me.TabSelectedForeColor = Color.White
            Me.TabSelectedItemColor = _AccentColor
            Me.TabSelectedItemLineColor = _AccentColor
            Me.TabBorderColor = _DefaultColor
            Me.TabItemForeColor = _DefaultForeColor
            Me.TabHeaderItemColor = _DefaultColor
            Me.TabHeaderForeColor = Design.MetroColors.ChangeColorBrightness(_DefaultColor, 0.4F)
            Me.TabContainerColor = _DefaultColor
            Me.BalloonBorderColor = _BorderColor
            Me.BalloonDefaultColor = _DefaultColor
            Me.BalloonForeColor = _DefaultForeColor
            Me.ControlboxDefaultColor = _DefaultColor
            Me.ControlboxHighlightColor = _AccentColor
            ' The control box hover and pressed colors reuse the button values read back from
            ' their properties. They depend on the ButtonHoverColor and ButtonPressedColor
            ' assignments staying earlier in New.
            Me.ControlboxHoverColor = Me.ButtonHoverColor
            Me.ControlboxPressedColor = Me.ButtonPressedColor
            Me.ControlboxIconColor = Color.Black
            Me.ControlboxInvertColor = True
            Me.ListboxBorderColor = _BorderColor
            Me.ListboxForeColor = _DefaultForeColor
            Me.ListboxSelectionColor = _AccentColor
            Me.ListboxSelectedForeColor = Color.White
            Me.ListboxBackColor = _DefaultColor
            Me.ListboxInsertionLineColor = _AccentColor
            Me.GraphBorderColor = _BorderColor
            Me.GraphClassicFillColor = Color.FromArgb(50, _AccentColor)
            Me.GraphClassicLineColor = _AccentColor
            Me.GraphDefaultColor = _DefaultColor
            ' Nests the two helpers. ChangeColorBrightness first applies -0.2F to the accent, then
            ' alpha 150 replaces the result's alpha while keeping its RGB.
            Me.GraphGradientColor = Color.FromArgb(150, Design.MetroColors.ChangeColorBrightness(_AccentColor, -0.2F))
            Me.GraphGridColor = _BorderColor
            Me.GraphHoverBoxBorderColor = _BorderColor
            Me.GraphHoverBoxColor = _DefaultColor
            Me.GraphHoverColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, 0.2F)
            Me.GraphSingleLineColor = _AccentColor
            Me.TaskCircleColor = _AccentColor
            Me.TaskFinishedColor = _BorderColor
            Me.TaskHoverColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, 0.2F)
            Me.TaskLineColor = _BorderColor
            Me.TrackerBorderColor = _BorderColor
            ' Alpha 200 keeps the grid close to the opaque border grey. TrackerPathFillColor below
            ' uses alpha 100 on the accent, a far more transparent fill.
            Me.TrackerGridColor = Color.FromArgb(200, _BorderColor)
            Me.TrackerForeColor = _DefaultForeColor
            Me.TrackerPathColor = _AccentColor
            Me.TrackerPathFillColor = Color.FromArgb(100, _AccentColor)
            ' Copies FormBackColor, so this line must follow the FormBackColor assignment above.
            Me.TrackerBackColor = Me.FormBackColor
            Me.TriProgBorderColor = _BorderColor
            Me.TriProgDefaultColor = _DefaultColor
            ' This is a literal rather than a palette value. It differs from _AccentColor (39,
            ' 147, 230) only in red, 159 instead of 39, so editing the accent field does not move
            ' it.
            Me.TriProgGradientColor = Color.FromArgb(159, 147, 230)
            Me.TriProgProgressColor = _AccentColor
            Me.ExpanderArrowColor = _DefaultForeColor
            Me.ExpanderHoverColor = _AccentColor
            Me.ExpanderPatternColor = _DefaultForeColor
            Me.WebChartFillColor = Color.FromArgb(50, _AccentColor)
            Me.WebChartFillSecondColor = Design.MetroColors.ChangeColorBrightness(_AccentColor, 0.3F)
            ' As with GraphGradientColor, the brightness change comes first and alpha 100 is
            ' applied last to the adjusted color.
            Me.WebChartWebBorderColor = Color.FromArgb(100, Design.MetroColors.ChangeColorBrightness(_AccentColor, -0.2F))
            Me.WebChartOuterStructureColor = _BorderColor
            Me.WebChartDesignModeColor = _BorderColor
            Me.WebChartCornerBorderColor = _BorderColor
            Me.WebChartCornerFillColor = Design.MetroColors.ChangeColorBrightness(_BorderColor, 0.2F)
            ' Uses the same +0.2F border variant as WebChartCornerFillColor but with alpha 100.
            ' The two share RGB and differ only in opacity.
            Me.WebChartInnerStructureColor = Color.FromArgb(100, Design.MetroColors.ChangeColorBrightness(_BorderColor, 0.2F))
            Me.KnobBorderColor = _BorderColor
            Me.KnobLineColor = _BorderColor
            Me.KnobAccentColor = _AccentColor
            Me.KnobFillColor = _AccentColor
            Me.KnobGradientColor = _DefaultColor
            ' Both knob gradient and default take the base color, leaving the accent for the fill
            ' and accent parts.
            Me.KnobDefaultColor = _DefaultColor

        End Sub

    End Class
End Namespace
