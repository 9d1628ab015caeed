' Declares the contract for a color theme: three descriptive strings, one Color property for each
' visual part of each control family, two Boolean switches, and two operations that take a control
' and a file name. The properties are grouped by control family through shared name prefixes.
' Nothing here fixes defaults or links between properties, so any color derived from another must
' be computed by the implementing type. When and in what order ApplyTheme and ToFile read these
' properties is also left to the implementer.
Imports System.Windows.Forms
Imports System.Drawing
Namespace Styles.Themes
    Public Interface IMetroSuiteTheme

        ''' <summary>
        ''' Takes a Control rather than a Form, so any control can be passed as the starting point,
        ''' whether it is a form or a container of other controls. The declaration sets no rule on a
        ''' null argument or on whether child controls are reached, so callers must rely on the
        ''' implementer for both.
        ''' </summary>
        Sub ApplyTheme(parent As Control)
        ''' <summary>
        ''' Takes only a file name string. The file format, whether an existing file is overwritten
        ''' and how a bad path is reported are all decided by the implementer, so callers should not
        ''' assume any of them from this declaration.
        ''' </summary>
        Sub ToFile(filename As String)

        ''' <summary>
        ''' Name, Creator and Info are the only String members. They describe the theme rather than
        ''' supply a color, so no color property depends on them.
        ''' </summary>
        Property Name As String
        Property Creator As String
        Property Info As String

        ''' <summary>
        ''' Every member of an interface must be implemented, so adding a property to any group
        ''' below forces every implementing type to supply it. Existing themes stop compiling until
        ''' they do.
        ''' </summary>
        Property TagColor As Color
        Property TagBorderColor As Color
        Property TagEffectColor As Color
        Property TagForeColor As Color

        ''' <summary>
        ''' The TabVS group is separate from the Tab group further down. The two prefixes name
        ''' distinct sets of properties, so setting one family never fills in the other, and a theme
        ''' must assign both.
        ''' </summary>
        Property TabVSCloseButtonColor As Color
        Property TabVSCloseButtonHoverColor As Color
        Property TabVSHeaderBackColor As Color
        Property TabVSHeaderSelectedBackColor As Color
        Property TabVSHeaderHoverBackColor As Color
        Property TabVSLineColor As Color
        Property TabVSBackgroundColor As Color
        Property TabVSHeaderForeColor As Color
        Property TabVSHeaderSelectedForeColor As Color
        Property TabVSHeaderHoverForeColor As Color
        Property TabVSAccentColor As Color

        ''' <summary>
        ''' Most DataGrid colors come as Begin/End pairs. The interface does not require the two
        ''' halves to differ, and the dark theme sets both halves of every pair to the same value.
        ''' </summary>
        Property DataGridBackgroundBegin As Color
        Property DataGridBackgroundEnd As Color
        Property DataGridBorderColor As Color
        Property DataGridCellMainBackColorBegin As Color
        Property DataGridCellMainBackColorEnd As Color
        Property DataGridCellSecondaryBackColorBegin As Color
        Property DataGridCellSecondaryBackColorEnd As Color
        Property DataGridCellSelectionColorBegin As Color
        Property DataGridCellSelectionColorEnd As Color
        Property DataGridHeaderColumnBegin As Color
        Property DataGridHeaderColumnEnd As Color
        Property DataGridHeaderRowBegin As Color
        Property DataGridHeaderRowEnd As Color
        Property DataGridSeperatorColor As Color
        Property DataGridCellForeColor As Color
        Property DataGridForeColor As Color

        Property KnobBorderColor As Color
        Property KnobLineColor As Color
        Property KnobAccentColor As Color
        Property KnobFillColor As Color
        Property KnobGradientColor As Color
        Property KnobDefaultColor As Color

        Property WebChartFillColor As Color
        Property WebChartFillSecondColor As Color
        Property WebChartWebBorderColor As Color
        Property WebChartOuterStructureColor As Color
        Property WebChartDesignModeColor As Color
        Property WebChartCornerBorderColor As Color
        Property WebChartCornerFillColor As Color
        Property WebChartInnerStructureColor As Color

        Property TriProgProgressColor As Color
        Property TriProgGradientColor As Color
        Property TriProgBorderColor As Color
        Property TriProgDefaultColor As Color

        Property TrackerGridColor As Color
        Property TrackerBorderColor As Color
        Property TrackerPathColor As Color
        Property TrackerPathFillColor As Color
        Property TrackerBackColor As Color
        Property TrackerForeColor As Color

        Property ButtonDefaultColor As Color
        Property ButtonHoverColor As Color
        Property ButtonPressedColor As Color
        Property ButtonBorderColor As Color
        Property ButtonDisabledColor As Color
        Property ButtonForeColor As Color

        Property CheckerDefaultColor As Color
        Property CheckerHoverColor As Color
        Property CheckerPressedColor As Color
        Property CheckerCheckColor As Color
        Property CheckerCheckedBorderColor As Color
        Property CheckerForeColor As Color

        Property ComboboxDefaultColor As Color
        Property ComboboxBorderColor As Color
        Property ComboboxAccentColor As Color
        Property ComboboxArrowColor As Color
        Property ComboboxDisabledColor As Color
        Property ComboboxSelectionColor As Color
        Property ComboboxForeColor As Color

        Property GraphDefaultColor As Color
        Property GraphGridColor As Color
        Property GraphSingleLineColor As Color
        Property GraphClassicLineColor As Color
        Property GraphClassicFillColor As Color
        Property GraphGradientColor As Color
        Property GraphHoverColor As Color
        Property GraphHoverBoxColor As Color
        Property GraphHoverBoxBorderColor As Color
        Property GraphBorderColor As Color

        Property ListboxSelectionColor As Color
        Property ListboxBorderColor As Color
        Property ListboxForeColor As Color
        Property ListboxSelectedForeColor As Color
        Property ListboxBackColor As Color
        Property ListboxInsertionLineColor As Color

        Property NavButtonBorderColor As Color
        Property NavButtonBorderHoverColor As Color
        Property NavButtonBorderPressedColor As Color
        Property NavButtonDefaultColor As Color
        Property NavButtonHoverColor As Color
        Property NavButtonPressedColor As Color
        Property NavButtonArrowColor As Color
        Property NavButtonArrowHoverColor As Color
        Property NavButtonArrowPressedColor As Color
        Property NavButtonDisabledColor As Color
        Property NavButtonDisabledArrowColor As Color

        ''' <summary>
        ''' Progress bar colors are split into a progress color and a gradient color. Both are plain
        ''' Color values, and a theme may set them equal, as the dark theme does with its accent.
        ''' </summary>
        Property ProgressbarProgressColor As Color
        Property ProgressbarDefaultColor As Color
        Property ProgressbarBorderColor As Color
        Property ProgressbarGradientColor As Color
        Property ProgressbarForeColor As Color

        Property StatusStripDefaultColor As Color
        Property StatusStripForeColor As Color

        Property SwitchDefaultColor As Color
        Property SwitchBorderColor As Color
        Property SwitchCheckColor As Color
        Property SwitchSwitchColor As Color
        Property SwitchHoverColor As Color

        Property TaskFinishedColor As Color
        Property TaskLineColor As Color
        Property TaskHoverColor As Color
        Property TaskCircleColor As Color

        Property TextboxBorderColor As Color
        Property TextboxHoverColor As Color
        Property TextboxDefaultColor As Color
        Property TextboxDisabledColor As Color
        Property TextboxForeColor As Color
        ''' <summary>
        ''' TextboxLineOnly is one of only two Boolean members. Every other property after the three
        ''' strings is a Color, so code that treats the members uniformly as colors has to handle
        ''' this one and ControlboxInvertColor separately.
        ''' </summary>
        Property TextboxLineOnly As Boolean

        Property TrackbarLeftColor As Color
        Property TrackbarRightColor As Color
        Property TrackbarSliderColor As Color
        Property TrackbarBorderColor As Color
        Property TrackbarHoverColor As Color
        Property TrackbarRegionColor As Color
        Property TrackbarGradientColor As Color

        Property ExpanderPatternColor As Color
        Property ExpanderArrowColor As Color
        Property ExpanderHoverColor As Color
        Property ExpanderDefaultColor As Color

        Property PanelDefaultColor As Color
        Property PanelBorderColor As Color
        Property PanelAccentColor As Color
        Property PanelGradientColor As Color
        Property PanelForeColor As Color
        Property PanelLineGradientColor As Color

        ''' <summary>
        ''' The Tab group mixes item, border, fore and hover colors for normal, selected and hovered
        ''' states. Each state is a separate property with no fallback between them, so a theme that
        ''' leaves one unset gets no inherited value from another.
        ''' </summary>
        Property TabItemColor As Color
        Property TabBorderColor As Color
        Property TabSelectedBorderColor As Color
        Property TabSelectedItemColor As Color
        Property TabSelectedForeColor As Color
        Property TabSelectedItemLineColor As Color
        Property TabItemForeColor As Color
        Property TabHoverColor As Color
        Property TabHoverBorderColor As Color
        Property TabHeaderItemColor As Color
        Property TabHeaderForeColor As Color
        Property TabContainerColor As Color

        Property BalloonBorderColor As Color
        Property BalloonDefaultColor As Color
        Property BalloonForeColor As Color

        Property ControlboxDefaultColor As Color
        Property ControlboxHoverColor As Color
        Property ControlboxPressedColor As Color
        Property ControlboxIconColor As Color
        Property ControlboxHighlightColor As Color
        ''' <summary>
        ''' This is the second Boolean member. Like TextboxLineOnly, it sits inside its control
        ''' group instead of at the end, so member order does not separate colors from switches.
        ''' </summary>
        Property ControlboxInvertColor As Boolean

        ''' <summary>
        ''' The Form group closes the interface. Implementers may reuse these values in other
        ''' groups; the dark theme copies FormBackColor into TrackerBackColor.
        ''' </summary>
        Property FormBackColor As Color
        Property FormAccentColor As Color
        Property FormForeColor As Color

    End Interface
End Namespace
