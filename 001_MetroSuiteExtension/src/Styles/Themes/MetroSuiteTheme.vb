Imports System.IO
Imports MetroSuite
Imports MetroSuite.Extension.Controls

Namespace Styles.Themes
    ''' <summary>
    ''' Holds the colors of a theme and applies them to MetroSuite controls.
    ''' Themes can be stored in and loaded from separate files.
    ''' </summary>
    Public Class MetroSuiteTheme
        Implements IMetroSuiteTheme
#Region " Private Variables "
        ''' <summary>
        ''' Shared by every instance of the class, not held per theme. Only FromFile uses it. Each
        ''' call clears and refills it, so afterwards it holds only the key=value pairs of the last
        ''' file read.
        ''' </summary>
        Private Shared data As New Dictionary(Of String, String)
#End Region

#Region " Private Subs For Coloring "
        ''' <summary>
        ''' Styles the specified Tag.
        ''' </summary>
        Private Sub StyleTag(ByVal tag As MetroTag)
            tag.TagColor = Me.TagColor
            tag.BorderColor = Me.TagBorderColor
            tag.EffectColor = Me.TagEffectColor
            tag.ForeColor = Me.TagForeColor
            tag.Invalidate()
        End Sub

        Private Sub StyleTabControlVS(ByVal tab As MetroTabControlVS)
            ' AutoBackColor is switched on for every MetroTabControlVS this theme touches. It is
            ' not stored in the theme file and cannot be turned off through it.
            tab.AutoBackColor = True
            tab.Style = Design.Style.Custom
            tab.CloseButtonColor = Me.TabVSCloseButtonColor
            tab.CloseButtonHoverColor = Me.TabVSCloseButtonHoverColor
            tab.HeaderBackColor = Me.TabVSHeaderBackColor
            tab.HeaderSelectedBackColor = Me.TabVSHeaderSelectedBackColor
            tab.HeaderHoverBackColor = Me.TabVSHeaderHoverBackColor
            tab.LineColor = Me.TabVSLineColor
            tab.BackGroundColor = Me.TabVSBackgroundColor
            tab.HeaderForeColor = Me.TabVSHeaderForeColor
            tab.HeaderSelectedForeColor = Me.TabVSHeaderSelectedForeColor
            tab.HeaderHoverForeColor = Me.TabVSHeaderHoverForeColor
            tab.AccentColor = Me.TabVSAccentColor
            ' Pages take TabVSBackgroundColor, the same value given to BackGroundColor above,
            ' while MetroTabControl pages take FormBackColor. Pages added later are not recolored
            ' until the theme is applied again.
            For Each p As TabPage In tab.TabPages
                p.BackColor = Me.TabVSBackgroundColor
            Next
        End Sub

        ''' <summary>
        ''' Styles the specified DataGrid.
        ''' </summary>
        Private Sub StyleDatagrid(ByVal Dg As MetroDatagridView)
            Dg.Style = Design.Style.Custom
            Dg.BackgroundColorBegin = Me.DataGridBackgroundBegin
            Dg.BackgroundColorEnd = Me.DataGridBackgroundEnd
            Dg.CellMainBackColorBegin = Me.DataGridCellMainBackColorBegin
            Dg.CellMainBackColorEnd = Me.DataGridCellMainBackColorEnd
            Dg.CellSecondaryBackColorBegin = Me.DataGridCellSecondaryBackColorBegin
            Dg.CellSecondaryBackColorEnd = Me.DataGridCellSecondaryBackColorEnd
            Dg.CellSelectionColorBegin = Me.DataGridCellSelectionColorBegin
            Dg.CellSelectionColorEnd = Me.DataGridCellSelectionColorEnd
            Dg.HeaderColumnsBegin = Me.DataGridHeaderColumnBegin
            Dg.HeaderColumnEnd = Me.DataGridHeaderColumnEnd
            Dg.HeaderRowBegin = Me.DataGridHeaderRowBegin
            Dg.HeaderRowEnd = Me.DataGridHeaderRowEnd

            ' To customize the elements we inherited, 
            ' Not only do we have to set the control properties, 
            ' but also the forecolor of cell-style object.
            Dg.ForeColor = Me.DataGridCellForeColor
            ' Column header text takes DataGridForeColor, while the grid's own ForeColor takes
            ' DataGridCellForeColor. The two keys are easy to swap when editing a theme file.
            Dg.ColumnHeadersDefaultCellStyle.ForeColor = Me.DataGridForeColor
            Dg.Invalidate()
        End Sub

        Private Sub StyleKnob(ByVal k As MetroKnob)
            ' Knob
            k.Style = Design.Style.Custom
            k.BorderColor = Me.KnobBorderColor
            k.LineColor = Me.KnobLineColor
            k.AccentColor = Me.KnobAccentColor
            k.FillColor = Me.KnobFillColor
            k.GradientColor = Me.KnobGradientColor
            k.DefaultColor = Me.KnobDefaultColor
            k.Invalidate()
        End Sub

        Private Sub StyleTriangularProgress(ByVal tp As MetroTriangularProgress)
            ' MetroTriangularProgress
            tp.Style = Design.Style.Custom
            tp.DefaultColor = Me.TriProgDefaultColor
            tp.BorderColor = Me.TriProgBorderColor
            tp.ProgressColor = Me.TriProgProgressColor
            tp.GradientColor = Me.TriProgGradientColor
            tp.Invalidate()
        End Sub

        ''' <summary>
        ''' Styles the specified Button.
        ''' </summary>
        Private Sub StyleButton(ByVal btn As MetroButton)
            btn.Style = Design.Style.Custom
            btn.DefaultColor = Me.ButtonDefaultColor
            btn.HoverColor = Me.ButtonHoverColor
            btn.PressedColor = Me.ButtonPressedColor
            btn.BorderColor = Me.ButtonBorderColor
            btn.ForeColor = Me.ButtonForeColor
            ' Invalidate queues a repaint, so the new colors show without waiting for some other
            ' cause to repaint the control.
            btn.Invalidate()
        End Sub

        ''' <summary>
        ''' Styles the specified Checker.
        ''' </summary>
        Private Sub StyleChecker(ByVal chr As MetroChecker)
            chr.Style = Design.Style.Custom
            chr.DefaultColor = Me.CheckerDefaultColor
            chr.HoverColor = Me.CheckerHoverColor
            chr.PressedColor = Me.CheckerPressedColor
            chr.CheckColor = Me.CheckerCheckColor
            chr.CheckedBorderColor = Me.CheckerCheckedBorderColor
            chr.ForeColor = Me.CheckerForeColor
            ' The checker takes its background from FormBackColor. No checker-specific background
            ' exists in this theme.
            chr.BackColor = Me.FormBackColor
            chr.Invalidate()
        End Sub

        ''' <summary>
        ''' Styles the specified Combobox.
        ''' </summary>
        Private Sub StyleCombobox(ByVal cb As MetroComboBox)
            cb.Style = Design.Style.Custom
            cb.DefaultColor = Me.ComboboxDefaultColor
            cb.BorderColor = Me.ComboboxBorderColor
            cb.AccentColor = Me.ComboboxAccentColor
            cb.ArrowColor = Me.ComboboxArrowColor
            cb.SelectionColor = Me.ComboboxSelectionColor
            cb.DisabledColor = Me.ComboboxDisabledColor
            cb.ForeColor = Me.ComboboxForeColor
            cb.Invalidate()
        End Sub

        ''' <summary>
        ''' Styles the specified Graph.
        ''' </summary>
        Private Sub StyleGraph(ByVal g As MetroGraph)
            g.Style = Design.Style.Custom
            g.DefaultColor = Me.GraphDefaultColor
            g.GridColor = Me.GraphGridColor
            g.SingleLineColor = Me.GraphSingleLineColor
            g.ClassicLineColor = Me.GraphClassicLineColor
            g.ClassicFillColor = Me.GraphClassicFillColor
            g.GradientColor = Me.GraphGradientColor
            g.HoverColor = Me.GraphHoverColor
            g.HoverBoxColor = Me.GraphHoverBoxColor
            g.HoverBoxBorderColor = Me.GraphHoverBoxBorderColor
            g.BorderColor = Me.GraphBorderColor
            g.Invalidate()
        End Sub


        ''' <summary>
        ''' Styles the specified ListBox.
        ''' </summary>
        Private Sub StyleListbox(ByVal lb As MetroListbox)
            lb.Style = Design.Style.Custom
            ' The listbox background comes from FormBackColor, the same value the form gets.
            lb.BackColor = Me.FormBackColor
            lb.SelectionColor = Me.ListboxSelectionColor
            lb.BorderColor = Me.ListboxBorderColor
            lb.DefaultForeColor = Me.ListboxForeColor
            lb.DefaultSelectedForeColor = Me.ListboxSelectedForeColor
            lb.InsertionLineColor = Me.ListboxInsertionLineColor
            lb.Invalidate()
        End Sub

        ''' <summary>
        ''' Styles the specified NavigationButton.
        ''' </summary>
        Private Sub StyleNavigationButton(ByVal nb As MetroNavigationButton)
            nb.Style = Design.Style.Custom
            nb.BorderColor = Me.NavButtonBorderColor
            nb.BorderHoverColor = Me.NavButtonBorderHoverColor
            nb.BorderPressedColor = Me.NavButtonBorderPressedColor
            nb.DefaultColor = Me.NavButtonDefaultColor
            nb.HoverColor = Me.NavButtonHoverColor
            nb.PressedColor = Me.NavButtonPressedColor
            nb.ArrowColor = Me.NavButtonArrowColor
            nb.ArrowHoverColor = Me.NavButtonArrowHoverColor
            nb.ArrowPressedColor = Me.NavButtonArrowPressedColor
            nb.DisabledColor = Me.NavButtonDisabledColor
            nb.DisabledArrowColor = Me.NavButtonDisabledArrowColor
            nb.Invalidate()
        End Sub

        ''' <summary>
        ''' Styles the specified Progressbar.
        ''' </summary>
        Private Sub StyleProgressbar(ByVal pb As MetroProgressbar)
            pb.Style = Design.Style.Custom
            pb.ProgressColor = Me.ProgressbarProgressColor
            pb.DefaultColor = Me.ProgressbarDefaultColor
            pb.BorderColor = Me.ProgressbarBorderColor
            pb.GradientColor = Me.ProgressbarGradientColor
            pb.ForeColor = Me.ProgressbarForeColor
            pb.Invalidate()
        End Sub

        ''' <summary>
        ''' Styles the specified StatusStrip.
        ''' </summary>
        Private Sub StyleStatusStrip(ByVal ss As MetroStatusStrip)
            ' Only the default and fore colors are set here, and Style is left as it was.
            ss.DefaultColor = Me.StatusStripDefaultColor
            ss.ForeColor = Me.StatusStripForeColor
            ss.Invalidate()
        End Sub

        ''' <summary>
        ''' Styles the specified Switch.
        ''' </summary>
        Private Sub StyleSwitch(ByVal sw As MetroSwitch)
            sw.Style = Design.Style.Custom
            sw.DefaultColor = Me.SwitchDefaultColor
            sw.BorderColor = Me.SwitchBorderColor
            sw.CheckColor = Me.SwitchCheckColor
            sw.SwitchColor = Me.SwitchSwitchColor
            sw.HoverColor = Me.SwitchHoverColor
            sw.Invalidate()
        End Sub

        ''' <summary>
        ''' Styles the specified Task.
        ''' </summary>
        Private Sub StyleTask(ByVal t As MetroTask)
            t.Style = Design.Style.Custom
            t.FinishedColor = Me.TaskFinishedColor
            t.LineColor = Me.TaskLineColor
            t.HoverColor = Me.TaskHoverColor
            ' Every existing point gets the same circle color from TaskCircleColor. Points added
            ' later are not recolored until ApplyTheme runs again.
            For Each point As MetroTaskPoint In t.Points
                point.CirceColor = Me.TaskCircleColor
            Next
            t.Invalidate()
        End Sub

        ''' <summary>
        ''' Styles the specified Textbox.
        ''' </summary>
        Private Sub StyleTextbox(ByVal tb As MetroTextbox)
            tb.Style = Design.Style.Custom
            tb.BorderColor = Me.TextboxBorderColor
            tb.HoverColor = Me.TextboxHoverColor
            tb.DefaultColor = Me.TextboxDefaultColor
            tb.DisabledColor = Me.TextboxDisabledColor
            tb.ForeColor = Me.TextboxForeColor
            ' LineOnly is a drawing flag carried by the theme and copied from TextboxLineOnly, not
            ' a color.
            tb.LineOnly = Me.TextboxLineOnly
            tb.Invalidate()
        End Sub

        ''' <summary>
        ''' Styles the specified Trackbar.
        ''' </summary>
        Private Sub StyleTrackbar(ByVal tb As MetroTrackbar)
            tb.Style = Design.Style.Custom
            tb.LeftColor = Me.TrackbarLeftColor
            tb.RightColor = Me.TrackbarRightColor
            tb.SliderColor = Me.TrackbarSliderColor
            tb.BorderColor = Me.TrackbarBorderColor
            tb.HoverColor = Me.TrackbarHoverColor
            tb.RegionColor = Me.TrackbarRegionColor
            tb.GradientColor = Me.TrackbarGradientColor
            tb.Invalidate()
        End Sub

        ''' <summary>
        ''' Styles the specified Expander.
        ''' </summary>
        Private Sub StyleExpander(ByVal ex As MetroExpander)
            ex.Style = Design.Style.Custom
            ex.PatternColor = Me.ExpanderPatternColor
            ex.ArrowColor = Me.ExpanderArrowColor
            ex.Hovercolor = Me.ExpanderHoverColor
            ' The expander's background comes from ExpanderDefaultColor.
            ex.BackColor = Me.ExpanderDefaultColor
            ex.Invalidate()
        End Sub

        ''' <summary>
        ''' Styles the specified Panel.
        ''' </summary>
        Private Sub StylePanel(ByVal p As MetroPanelCategory)
            p.Style = Design.Style.Custom
            p.ForeColor = Me.PanelForeColor
            p.DefaultColor = Me.PanelDefaultColor
            p.BorderColor = Me.PanelBorderColor
            p.AccentColor = Me.PanelAccentColor
            p.GradientColor = Me.PanelGradientColor
            p.LineGradientColor = Me.PanelLineGradientColor
            p.Invalidate()
        End Sub

        ''' <summary>
        ''' Styles the specified TabControl.
        ''' </summary>
        Private Sub StyleTabControl(ByVal tab As MetroTabControl)
            tab.Style = Design.Style.Custom
            tab.ItemColor = Me.TabItemColor
            tab.BorderColor = Me.TabBorderColor
            tab.SelectedBorderColor = Me.TabSelectedBorderColor
            tab.SelectedItemColor = Me.TabSelectedItemColor
            tab.SelectedForeColor = Me.TabSelectedForeColor
            tab.SelectedItemLineColor = Me.TabSelectedItemLineColor
            tab.ItemForeColor = Me.TabItemForeColor
            tab.HoverColor = Me.TabHoverColor
            tab.HoverBorderColor = Me.TabHoverBorderColor
            tab.HeaderItemColor = Me.TabHeaderItemColor
            tab.HeaderForeColor = Me.TabHeaderForeColor
            tab.TabContainerColor = Me.TabContainerColor

            ' MetroTabControl pages take FormBackColor, the same value as the form, and not
            ' TabContainerColor. Pages added later keep their own color until ApplyTheme runs
            ' again.
            For Each p As TabPage In tab.TabPages
                p.BackColor = Me.FormBackColor
            Next

            tab.Invalidate()
        End Sub

        ''' <summary>
        ''' Styles the specified Balloon.
        ''' </summary>
        Private Sub StyleBalloon(ByVal b As MetroBalloon)
            b.Style = Design.Style.Custom
            b.BorderColor = Me.BalloonBorderColor
            b.ForeColor = Me.BalloonForeColor
            b.DefaultColor = Me.BalloonDefaultColor
            b.Invalidate()
        End Sub

        ''' <summary>
        ''' Styles the specified ControlBox.
        ''' </summary>
        Private Sub StyleControlbox(ByVal cb As MetroControlBox)
            ' Style and colors are set on each area, not on the control box itself. With no areas,
            ' only Invalidate runs. Areas added later stay uncolored until the theme is applied
            ' again.
            For Each area As MetroControlBoxArea In cb.Areas
                area.Style = Design.Style.Custom
                area.DefaultColor = Me.ControlboxDefaultColor
                area.HoverColor = Me.ControlboxHoverColor
                area.PressedColor = Me.ControlboxPressedColor
                area.IconColor = Me.ControlboxIconColor
                area.HighlightColor = Me.ControlboxHighlightColor
                ' InvertIconColor is a flag copied from ControlboxInvertColor, not a color.
                area.InvertIconColor = Me.ControlboxInvertColor
            Next
            cb.Invalidate()
        End Sub

        ''' <summary>
        ''' Styles the specified Form.
        ''' </summary>
        Private Sub StyleForm(ByVal frm As MetroForm)
            frm.Style = Design.Style.Custom
            ' FormBackColor is also the background used for checkers, listboxes and
            ' MetroTabControl pages. Changing it in a theme changes all of them together.
            frm.BackColor = Me.FormBackColor
            frm.AccentColor = Me.FormAccentColor
            ' FormForeColor is also the text color of every MetroWebChart and of a plain Form
            ' parent.
            frm.ForeColor = Me.FormForeColor
            frm.Invalidate()
        End Sub

        ''' <summary>
        ''' Styles the specified Tracker.
        ''' </summary>
        Private Sub StyleTracker(ByVal t As MetroTracker)
            ' The tracker takes its background from TrackerBackColor rather than FormBackColor,
            ' unlike the checker and the listbox.
            t.BackColor = Me.TrackerBackColor
            t.Style = Design.Style.Custom
            t.BorderColor = Me.TrackerBorderColor
            t.GridColor = Me.TrackerGridColor
            t.ForeColor = Me.TrackerForeColor

            ' Only paths present at this moment are recolored. Paths added after this call keep
            ' their previous colors until ApplyTheme runs again. Every path gets the same fill and
            ' line color.
            For Each p As MetroTrackerPath In t.Paths
                p.FillColor = Me.TrackerPathFillColor
                p.LineColor = Me.TrackerPathColor
            Next
            t.Invalidate()
        End Sub

        Private Sub StyleWebChart(ByVal wc As MetroWebChart)
            wc.Style = Design.Style.Custom
            wc.FillColor = Me.WebChartFillColor
            wc.FillSecondColor = Me.WebChartFillSecondColor
            wc.WebBorderColor = Me.WebChartWebBorderColor
            wc.OuterStructureBorder = Me.WebChartOuterStructureColor
            wc.DesignModeColor = Me.WebChartDesignModeColor
            wc.CornerBorderColor = Me.WebChartCornerBorderColor
            wc.CornerFillColor = Me.WebChartCornerFillColor
            wc.InnerStructureColor = Me.WebChartInnerStructureColor
            ' The chart text color comes from FormForeColor. The theme has no WebChart-specific
            ' fore color.
            wc.ForeColor = Me.FormForeColor

            ' Only points present at this moment are colored. Points added later keep their own
            ' color until the theme is applied again.
            For Each p As MetroWebChartPoint In wc.Points
                ' Every point's color is derived from wc.FillColor, which is assigned above.
                ' FillColor must therefore be set before this loop, or the points follow the old
                ' fill. Each point gets the fill color passed through ChangeColorBrightness with
                ' the factor 0.3F. WebChartFillSecondColor plays no part in it.
                p.Color = Design.MetroColors.ChangeColorBrightness(wc.FillColor, 0.3F)
            Next
        End Sub
#End Region

#Region " Private Subs for Interaction "
        ''' <summary>
        ''' Returns a Color from a string value.
        ''' </summary>
        ''' <param name="sColor">Must be formatted like this: color[255,255,255,255]</param>
        ''' <returns>The recognized Color. Otherwise White.</returns>
        Private Shared Function GetColorFromString(ByVal sColor As String) As Color

            ' Text without "color[", or without any "]", is not treated as an error. The result is
            ' White, so a misspelled value silently turns that part of the theme white.
            If sColor.Contains("color[") Then
                If sColor.Contains("]") Then

                    ' Remove color[ code.
                    sColor = sColor.Remove(sColor.IndexOf("color["), 6)
                    ' This removes only the first "color[" and the first "]" left after it. Any
                    ' other text stays in and is parsed. "color[1,2,3]x" leaves "1,2,3x", and
                    ' Int32.Parse then throws FormatException. "color[]" leaves an empty string
                    ' and throws as well. Spaces around each number are accepted by Int32.Parse.
                    sColor = sColor.Remove(sColor.IndexOf("]"), 1)

                    ' Seperate RGB Values.
                    Dim rgbValues As Integer() = Array.ConvertAll(Of String, Integer)(sColor.Split(","c), Function(str As String) Int32.Parse(str))

                    ' Four numbers are read as A,R,G,B, the order PropertyToString writes them.
                    ' Three numbers are read as R,G,B at full opacity. "color[128,10,20,30]" gives
                    ' alpha 128, and "color[10,20,30]" gives alpha 255 with the same RGB. Any
                    ' other count gives White. A number outside 0 to 255 makes Color.FromArgb
                    ' throw ArgumentException, and FromFile does not catch it.
                    If rgbValues.Count = 4 Then
                        ' This looks like we have a winner.
                        Return Color.FromArgb(rgbValues(0), rgbValues(1), rgbValues(2), rgbValues(3))
                    ElseIf rgbValues.Count = 3 Then
                        ' This looks like we have a winner.
                        Return Color.FromArgb(255, rgbValues(0), rgbValues(1), rgbValues(2))
                    Else : Return Color.White
                    End If

                Else : Return Color.White
                End If
            Else : Return Color.White
            End If
        End Function

        ''' <summary>
        ''' Returns a Boolean from a string value (true/false)
        ''' </summary>
        ''' <param name="sBool">Must be true/false or True/False. (and contains)</param>
        ''' <returns>The recognized Boolean. Otherwise False.</returns>
        Private Shared Function GetBooleanFromString(ByVal sBool As String) As Boolean
            ' This returns True only for a value that Boolean.TryParse reads as true, in any
            ' letter case and with white space around it allowed. "TRUE" and " true " return True.
            ' "false", "yes", "1", and text that merely contains "true" such as "not true" all
            ' return False.
            If sBool.ToLower.Contains("true") OrElse sBool.ToLower.Contains("false") Then
                Dim result As Boolean
                ' The return value is not used here. When parsing fails, result stays False, so
                ' only a value that parsed as true reaches the next branch.
                Boolean.TryParse(sBool, result)
                If result = True Then
                    ' TryParse has already succeeded on this same string, so this call also
                    ' returns True.
                    Return Boolean.TryParse(sBool, result)
                Else : Return False
                End If
            Else : Return False
            End If
        End Function

        ''' <summary>
        ''' Returns a string from a color value.
        ''' </summary>
        ''' <param name="c">Color to convert.</param>
        ''' <returns>A readable string for MetroSuite.</returns>
        Private Function PropertyToString(ByVal c As Color) As String
            ' In Visual Basic, comparing a Color with Nothing compares it with Color.Empty, the
            ' default of an unset Color property. An unset color is therefore written as opaque
            ' white. Saving a theme and loading it back turns every unset color into White.
            ' Color.Transparent and Color.FromArgb(0,0,0,0) are not Color.Empty, so they are
            ' written with their own four numbers.
            If c = Nothing Then Return "color[255,255,255,255]"
            ' The numbers are written as A,R,G,B, the four-number order GetColorFromString
            ' expects. Color.FromArgb(200,0,120,215) is written as "color[200,0,120,215]", and
            ' alpha survives a reload.
            Return "color[" & c.A & "," & c.R & "," & c.G & "," & c.B & "]"
        End Function

        Private Function PropertyToString(ByVal [bool] As Boolean) As String
            ' False is written as "false". True comes from Boolean.ToString and is written as
            ' "True". GetBooleanFromString ignores case, so both values read back correctly.
            If [bool] = False Then Return "false"
            Return [bool].ToString
        End Function
#End Region

#Region " Interaction "
        ''' <summary>
        ''' Loads a theme to the memory from file.
        ''' </summary>
        ''' <param name="filename">The file you want to load the theme from. Eg: ClassicTheme.metrosuite</param>
        ''' <returns>The theme from the file, otherwise nothing.</returns>
        Public Function FromFile(ByVal filename As String) As MetroSuiteTheme

            ' FromFile builds and returns a new theme and leaves this instance unchanged. Any key
            ' missing from the file leaves its property at the default: Color.Empty for colors,
            ' Nothing for Name, Creator and Info, and False for the two flags. An empty file
            ' yields such a default theme, not Nothing.
            Dim theme As New MetroSuiteTheme

            ' Only reading the file is guarded here. A missing, locked or unreadable path, or a
            ' path of Nothing, returns Nothing. The parsing further down runs outside this Try, so
            ' a malformed number inside a color value throws from FromFile instead of returning
            ' Nothing.
            Try
                ' Clearing first keeps pairs from a previously loaded file out of this theme.
                data.Clear()
                ' ReadAllLines reads the whole file and closes it before any parsing starts. A
                ' file with no lines leaves the dictionary empty.
                For Each line As String In File.ReadAllLines(filename)
                    ' The key is the text before the first '='. The value is everything after it,
                    ' with any further '=' signs kept. For example, "Info=a=b" gives the key
                    ' "Info" and the value "a=b". A line with no '=', such as a separator line,
                    ' becomes a key with an empty value, which no property reads. The first
                    ' occurrence of a key wins, and later duplicates are skipped rather than
                    ' making Dictionary.Add throw. Keys are neither trimmed nor compared
                    ' case-insensitively, so " Name=x" and "name=x" never match "Name".
                    If Not data.ContainsKey(line) AndAlso Not data.ContainsKey(line.Split("="c)(0)) Then
                        data.Add(line.Split("="c)(0), String.Join("=", line.Split("="c).Skip(1).ToArray))
                    End If
                Next
            Catch ex As Exception
                ' The exception is discarded. Callers only see Nothing and must check for it
                ' before using the result.
                Return Nothing
            End Try

            ' An advanced line reader.
            ' This is to prevent misreadings of keys and ensure valid key reading from the file.

#Region "Standard Information"

            ' Name, Creator and Info are taken as raw text with no parsing. Surrounding white
            ' space and any '=' after the first are kept.
            If data.ContainsKey("Name") Then theme.Name = data("Name")
            If data.ContainsKey("Creator") Then theme.Creator = data("Creator")
            If data.ContainsKey("Info") Then theme.Info = data("Info")

#End Region

#Region "Form"
            ' From here on, each known key is looked up by its exact name. Unknown keys in the
            ' file are ignored. A key missing from the file keeps the property's default. A key
            ' that is present but holds unrecognised text without "color[" sets the property to
            ' White, not to its default.
            If data.ContainsKey("FormBackColor") Then theme.FormBackColor = GetColorFromString(data("FormBackColor"))
            If data.ContainsKey("FormAccentColor") Then theme.FormAccentColor = GetColorFromString(data("FormAccentColor"))
            If data.ContainsKey("FormForeColor") Then theme.FormForeColor = GetColorFromString(data("FormForeColor"))
#End Region

#Region "Button"
            If data.ContainsKey("ButtonDefaultColor") Then theme.ButtonDefaultColor = GetColorFromString(data("ButtonDefaultColor"))
            If data.ContainsKey("ButtonHoverColor") Then theme.ButtonHoverColor = GetColorFromString(data("ButtonHoverColor"))
            If data.ContainsKey("ButtonPressedColor") Then theme.ButtonPressedColor = GetColorFromString(data("ButtonPressedColor"))
            If data.ContainsKey("ButtonBorderColor") Then theme.ButtonBorderColor = GetColorFromString(data("ButtonBorderColor"))
            If data.ContainsKey("ButtonForeColor") Then theme.ButtonForeColor = GetColorFromString(data("ButtonForeColor"))
            If data.ContainsKey("ButtonDisabledColor") Then theme.ButtonDisabledColor = GetColorFromString(data("ButtonDisabledColor"))
#End Region

#Region "Checker"
            If data.ContainsKey("CheckerPressedColor") Then theme.CheckerPressedColor = GetColorFromString(data("CheckerPressedColor"))
            If data.ContainsKey("CheckerDefaultColor") Then theme.CheckerDefaultColor = GetColorFromString(data("CheckerDefaultColor"))
            If data.ContainsKey("CheckerCheckedBorderColor") Then theme.CheckerCheckedBorderColor = GetColorFromString(data("CheckerCheckedBorderColor"))
            If data.ContainsKey("CheckerCheckColor") Then theme.CheckerCheckColor = GetColorFromString(data("CheckerCheckColor"))
            If data.ContainsKey("CheckerHoverColor") Then theme.CheckerHoverColor = GetColorFromString(data("CheckerHoverColor"))
            If data.ContainsKey("CheckerForeColor") Then theme.CheckerForeColor = GetColorFromString(data("CheckerForeColor"))
#End Region

#Region "ProgressBar"
            If data.ContainsKey("ProgressbarProgressColor") Then theme.ProgressbarProgressColor = GetColorFromString(data("ProgressbarProgressColor"))
            If data.ContainsKey("ProgressbarGradientColor") Then theme.ProgressbarGradientColor = GetColorFromString(data("ProgressbarGradientColor"))
            If data.ContainsKey("ProgressbarDefaultColor") Then theme.ProgressbarDefaultColor = GetColorFromString(data("ProgressbarDefaultColor"))
            If data.ContainsKey("ProgressbarBorderColor") Then theme.ProgressbarBorderColor = GetColorFromString(data("ProgressbarBorderColor"))
            If data.ContainsKey("ProgressbarForeColor") Then theme.ProgressbarForeColor = GetColorFromString(data("ProgressbarForeColor"))
#End Region

#Region "TrackBar"
            If data.ContainsKey("TrackbarSliderColor") Then theme.TrackbarSliderColor = GetColorFromString(data("TrackbarSliderColor"))
            If data.ContainsKey("TrackbarRegionColor") Then theme.TrackbarRegionColor = GetColorFromString(data("TrackbarRegionColor"))
            If data.ContainsKey("TrackbarLeftColor") Then theme.TrackbarLeftColor = GetColorFromString(data("TrackbarLeftColor"))
            If data.ContainsKey("TrackbarRightColor") Then theme.TrackbarRightColor = GetColorFromString(data("TrackbarRightColor"))
            If data.ContainsKey("TrackbarGradientColor") Then theme.TrackbarGradientColor = GetColorFromString(data("TrackbarGradientColor"))
            If data.ContainsKey("TrackbarHoverColor") Then theme.TrackbarHoverColor = GetColorFromString(data("TrackbarHoverColor"))
            If data.ContainsKey("TrackbarBorderColor") Then theme.TrackbarBorderColor = GetColorFromString(data("TrackbarBorderColor"))
#End Region

#Region "Switch"
            If data.ContainsKey("SwitchSwitchColor") Then theme.SwitchSwitchColor = GetColorFromString(data("SwitchSwitchColor"))
            If data.ContainsKey("SwitchBorderColor") Then theme.SwitchBorderColor = GetColorFromString(data("SwitchBorderColor"))
            If data.ContainsKey("SwitchHoverColor") Then theme.SwitchHoverColor = GetColorFromString(data("SwitchHoverColor"))
            If data.ContainsKey("SwitchCheckColor") Then theme.SwitchCheckColor = GetColorFromString(data("SwitchCheckColor"))
            If data.ContainsKey("SwitchDefaultColor") Then theme.SwitchDefaultColor = GetColorFromString(data("SwitchDefaultColor"))
#End Region

#Region "Combobox"
            If data.ContainsKey("ComboboxDefaultColor") Then theme.ComboboxDefaultColor = GetColorFromString(data("ComboboxDefaultColor"))
            If data.ContainsKey("ComboboxBorderColor") Then theme.ComboboxBorderColor = GetColorFromString(data("ComboboxBorderColor"))
            If data.ContainsKey("ComboboxSelectionColor") Then theme.ComboboxSelectionColor = GetColorFromString(data("ComboboxSelectionColor"))
            If data.ContainsKey("ComboboxAccentColor") Then theme.ComboboxAccentColor = GetColorFromString(data("ComboboxAccentColor"))
            If data.ContainsKey("ComboboxDisabledColor") Then theme.ComboboxDisabledColor = GetColorFromString(data("ComboboxDisabledColor"))
            If data.ContainsKey("ComboboxForeColor") Then theme.ComboboxForeColor = GetColorFromString(data("ComboboxForeColor"))
            If data.ContainsKey("ComboboxArrowColor") Then theme.ComboboxArrowColor = GetColorFromString(data("ComboboxArrowColor"))
#End Region

#Region "Textbox"
            If data.ContainsKey("TextboxDefaultColor") Then theme.TextboxDefaultColor = GetColorFromString(data("TextboxDefaultColor"))
            If data.ContainsKey("TextboxDisabledColor") Then theme.TextboxDisabledColor = GetColorFromString(data("TextboxDisabledColor"))
            If data.ContainsKey("TextboxBorderColor") Then theme.TextboxBorderColor = GetColorFromString(data("TextboxBorderColor"))
            If data.ContainsKey("TextboxHoverColor") Then theme.TextboxHoverColor = GetColorFromString(data("TextboxHoverColor"))
            If data.ContainsKey("TextboxForeColor") Then theme.TextboxForeColor = GetColorFromString(data("TextboxForeColor"))
            ' This is a flag, not a color. Only "true", in any case, sets it. Any other value,
            ' including a color string, sets it to False.
            If data.ContainsKey("TextboxLineOnly") Then theme.TextboxLineOnly = GetBooleanFromString(data("TextboxLineOnly"))
#End Region

#Region "Status Strip"
            If data.ContainsKey("StatusStripDefaultColor") Then theme.StatusStripDefaultColor = GetColorFromString(data("StatusStripDefaultColor"))
            If data.ContainsKey("StatusStripForeColor") Then theme.StatusStripForeColor = GetColorFromString(data("StatusStripForeColor"))
#End Region

#Region "Panel"
            If data.ContainsKey("PanelDefaultColor") Then theme.PanelDefaultColor = GetColorFromString(data("PanelDefaultColor"))
            If data.ContainsKey("PanelAccentColor") Then theme.PanelAccentColor = GetColorFromString(data("PanelAccentColor"))
            If data.ContainsKey("PanelGradientColor") Then theme.PanelGradientColor = GetColorFromString(data("PanelGradientColor"))
            If data.ContainsKey("PanelBorderColor") Then theme.PanelBorderColor = GetColorFromString(data("PanelBorderColor"))
            If data.ContainsKey("PanelForeColor") Then theme.PanelForeColor = GetColorFromString(data("PanelForeColor"))
            If data.ContainsKey("PanelLineGradientColor") Then theme.PanelLineGradientColor = GetColorFromString(data("PanelLineGradientColor"))
#End Region

#Region "NavButton"
            If data.ContainsKey("NavButtonArrowColor") Then theme.NavButtonArrowColor = GetColorFromString(data("NavButtonArrowColor"))
            If data.ContainsKey("NavButtonBorderColor") Then theme.NavButtonBorderColor = GetColorFromString(data("NavButtonBorderColor"))
            If data.ContainsKey("NavButtonDefaultColor") Then theme.NavButtonDefaultColor = GetColorFromString(data("NavButtonDefaultColor"))
            If data.ContainsKey("NavButtonPressedColor") Then theme.NavButtonPressedColor = GetColorFromString(data("NavButtonPressedColor"))
            If data.ContainsKey("NavButtonHoverColor") Then theme.NavButtonHoverColor = GetColorFromString(data("NavButtonHoverColor"))
            If data.ContainsKey("NavButtonDisabledColor") Then theme.NavButtonDisabledColor = GetColorFromString(data("NavButtonDisabledColor"))
            If data.ContainsKey("NavButtonDisabledArrowColor") Then theme.NavButtonDisabledArrowColor = GetColorFromString(data("NavButtonDisabledArrowColor"))
            If data.ContainsKey("NavButtonBorderHoverColor") Then theme.NavButtonBorderHoverColor = GetColorFromString(data("NavButtonBorderHoverColor"))
            If data.ContainsKey("NavButtonBorderPressedColor") Then theme.NavButtonBorderPressedColor = GetColorFromString(data("NavButtonBorderPressedColor"))
            If data.ContainsKey("NavButtonArrowHoverColor") Then theme.NavButtonArrowHoverColor = GetColorFromString(data("NavButtonArrowHoverColor"))
            If data.ContainsKey("NavButtonArrowPressedColor") Then theme.NavButtonArrowPressedColor = GetColorFromString(data("NavButtonArrowPressedColor"))
#End Region

#Region "Tabcontrol"
            If data.ContainsKey("TabHoverBorderColor") Then theme.TabHoverBorderColor = GetColorFromString(data("TabHoverBorderColor"))
            If data.ContainsKey("TabHoverColor") Then theme.TabHoverColor = GetColorFromString(data("TabHoverColor"))
            If data.ContainsKey("TabItemColor") Then theme.TabItemColor = GetColorFromString(data("TabItemColor"))
            If data.ContainsKey("TabSelectedBorderColor") Then theme.TabSelectedBorderColor = GetColorFromString(data("TabSelectedBorderColor"))
            If data.ContainsKey("TabSelectedForeColor") Then theme.TabSelectedForeColor = GetColorFromString(data("TabSelectedForeColor"))
            If data.ContainsKey("TabSelectedItemColor") Then theme.TabSelectedItemColor = GetColorFromString(data("TabSelectedItemColor"))
            If data.ContainsKey("TabSelectedItemLineColor") Then theme.TabSelectedItemLineColor = GetColorFromString(data("TabSelectedItemLineColor"))
            If data.ContainsKey("TabBorderColor") Then theme.TabBorderColor = GetColorFromString(data("TabBorderColor"))
            If data.ContainsKey("TabItemForeColor") Then theme.TabItemForeColor = GetColorFromString(data("TabItemForeColor"))
            If data.ContainsKey("TabHeaderItemColor") Then theme.TabHeaderItemColor = GetColorFromString(data("TabHeaderItemColor"))
            If data.ContainsKey("TabHeaderForeColor") Then theme.TabHeaderForeColor = GetColorFromString(data("TabHeaderForeColor"))
            If data.ContainsKey("TabContainerColor") Then theme.TabContainerColor = GetColorFromString(data("TabContainerColor"))
#End Region

#Region "Balloon"
            If data.ContainsKey("BalloonBorderColor") Then theme.BalloonBorderColor = GetColorFromString(data("BalloonBorderColor"))
            If data.ContainsKey("BalloonDefaultColor") Then theme.BalloonDefaultColor = GetColorFromString(data("BalloonDefaultColor"))
            If data.ContainsKey("BalloonForeColor") Then theme.BalloonForeColor = GetColorFromString(data("BalloonForeColor"))
#End Region

#Region "ControlBox"
            If data.ContainsKey("ControlboxDefaultColor") Then theme.ControlboxDefaultColor = GetColorFromString(data("ControlboxDefaultColor"))
            If data.ContainsKey("ControlboxHighlightColor") Then theme.ControlboxHighlightColor = GetColorFromString(data("ControlboxHighlightColor"))
            If data.ContainsKey("ControlboxHoverColor") Then theme.ControlboxHoverColor = GetColorFromString(data("ControlboxHoverColor"))
            If data.ContainsKey("ControlboxPressedColor") Then theme.ControlboxPressedColor = GetColorFromString(data("ControlboxPressedColor"))
            If data.ContainsKey("ControlboxIconColor") Then theme.ControlboxIconColor = GetColorFromString(data("ControlboxIconColor"))
            ' The key is spelled "ControlBoxInvertColor" with a capital B, matching what ToFile
            ' writes rather than the property name. Keys are case-sensitive, so this lookup and
            ' the ToFile line must change together. The value is a flag, so it goes through
            ' GetBooleanFromString, not the color parser.
            If data.ContainsKey("ControlBoxInvertColor") Then theme.ControlboxInvertColor = GetBooleanFromString(data("ControlBoxInvertColor"))
#End Region

#Region "Listbox"
            If data.ContainsKey("ListboxBorderColor") Then theme.ListboxBorderColor = GetColorFromString(data("ListboxBorderColor"))
            If data.ContainsKey("ListboxForeColor") Then theme.ListboxForeColor = GetColorFromString(data("ListboxForeColor"))
            If data.ContainsKey("ListboxSelectedForeColor") Then theme.ListboxSelectedForeColor = GetColorFromString(data("ListboxSelectedForeColor"))
            If data.ContainsKey("ListboxSelectionColor") Then theme.ListboxSelectionColor = GetColorFromString(data("ListboxSelectionColor"))
            If data.ContainsKey("ListboxBackColor") Then theme.ListboxBackColor = GetColorFromString(data("ListboxBackColor"))
            If data.ContainsKey("ListboxInsertionLineColor") Then theme.ListboxInsertionLineColor = GetColorFromString(data("ListboxInsertionLineColor"))
#End Region

#Region "Graph"
            If data.ContainsKey("GraphBorderColor") Then theme.GraphBorderColor = GetColorFromString(data("GraphBorderColor"))
            If data.ContainsKey("GraphClassicFillColor") Then theme.GraphClassicFillColor = GetColorFromString(data("GraphClassicFillColor"))
            If data.ContainsKey("GraphClassicLineColor") Then theme.GraphClassicLineColor = GetColorFromString(data("GraphClassicLineColor"))
            If data.ContainsKey("GraphDefaultColor") Then theme.GraphDefaultColor = GetColorFromString(data("GraphDefaultColor"))
            If data.ContainsKey("GraphGradientColor") Then theme.GraphGradientColor = GetColorFromString(data("GraphGradientColor"))
            If data.ContainsKey("GraphGridColor") Then theme.GraphGridColor = GetColorFromString(data("GraphGridColor"))
            If data.ContainsKey("GraphHoverBoxBorderColor") Then theme.GraphHoverBoxBorderColor = GetColorFromString(data("GraphHoverBoxBorderColor"))
            If data.ContainsKey("GraphHoverBoxColor") Then theme.GraphHoverBoxColor = GetColorFromString(data("GraphHoverBoxColor"))
            If data.ContainsKey("GraphHoverColor") Then theme.GraphHoverColor = GetColorFromString(data("GraphHoverColor"))
            If data.ContainsKey("GraphSingleLineColor") Then theme.GraphSingleLineColor = GetColorFromString(data("GraphSingleLineColor"))
#End Region

#Region "Task"
            If data.ContainsKey("TaskCircleColor") Then theme.TaskCircleColor = GetColorFromString(data("TaskCircleColor"))
            If data.ContainsKey("TaskFinishedColor") Then theme.TaskFinishedColor = GetColorFromString(data("TaskFinishedColor"))
            If data.ContainsKey("TaskHoverColor") Then theme.TaskHoverColor = GetColorFromString(data("TaskHoverColor"))
            If data.ContainsKey("TaskLineColor") Then theme.TaskLineColor = GetColorFromString(data("TaskLineColor"))
#End Region

#Region "Trackers"
            If data.ContainsKey("TrackerGridColor") Then theme.TrackerGridColor = GetColorFromString(data("TrackerGridColor"))
            If data.ContainsKey("TrackerBorderColor") Then theme.TrackerBorderColor = GetColorFromString(data("TrackerBorderColor"))
            If data.ContainsKey("TrackerPathColor") Then theme.TrackerPathColor = GetColorFromString(data("TrackerPathColor"))
            If data.ContainsKey("TrackerPathFillColor") Then theme.TrackerPathFillColor = GetColorFromString(data("TrackerPathFillColor"))
            If data.ContainsKey("TrackerBackColor") Then theme.TrackerBackColor = GetColorFromString(data("TrackerBackColor"))
            If data.ContainsKey("TrackerForeColor") Then theme.TrackerForeColor = GetColorFromString(data("TrackerForeColor"))
#End Region

#Region "Triangular Progress"
            If data.ContainsKey("TriProgProgressColor") Then theme.TriProgProgressColor = GetColorFromString(data("TriProgProgressColor"))
            If data.ContainsKey("TriProgGradientColor") Then theme.TriProgGradientColor = GetColorFromString(data("TriProgGradientColor"))
            If data.ContainsKey("TriProgDefaultColor") Then theme.TriProgDefaultColor = GetColorFromString(data("TriProgDefaultColor"))
            If data.ContainsKey("TriProgBorderColor") Then theme.TriProgBorderColor = GetColorFromString(data("TriProgBorderColor"))
#End Region

#Region "WebChart"
            If data.ContainsKey("WebChartFillColor") Then theme.WebChartFillColor = GetColorFromString(data("WebChartFillColor"))
            If data.ContainsKey("WebChartFillSecondColor") Then theme.WebChartFillSecondColor = GetColorFromString(data("WebChartFillSecondColor"))
            If data.ContainsKey("WebChartWebBorderColor") Then theme.WebChartWebBorderColor = GetColorFromString(data("WebChartWebBorderColor"))
            If data.ContainsKey("WebChartOuterStructureColor") Then theme.WebChartOuterStructureColor = GetColorFromString(data("WebChartOuterStructureColor"))
            If data.ContainsKey("WebChartDesignModeColor") Then theme.WebChartDesignModeColor = GetColorFromString(data("WebChartDesignModeColor"))
            If data.ContainsKey("WebChartCornerBorderColor") Then theme.WebChartCornerBorderColor = GetColorFromString(data("WebChartCornerBorderColor"))
            If data.ContainsKey("WebChartCornerFillColor") Then theme.WebChartCornerFillColor = GetColorFromString(data("WebChartCornerFillColor"))
            If data.ContainsKey("WebChartInnerStructureColor") Then theme.WebChartInnerStructureColor = GetColorFromString(data("WebChartInnerStructureColor"))
#End Region

#Region "Knob"
            If data.ContainsKey("KnobBorderColor") Then theme.KnobBorderColor = GetColorFromString(data("KnobBorderColor"))
            If data.ContainsKey("KnobLineColor") Then theme.KnobLineColor = GetColorFromString(data("KnobLineColor"))
            If data.ContainsKey("KnobAccentColor") Then theme.KnobAccentColor = GetColorFromString(data("KnobAccentColor"))
            If data.ContainsKey("KnobFillColor") Then theme.KnobFillColor = GetColorFromString(data("KnobFillColor"))
            If data.ContainsKey("KnobGradientColor") Then theme.KnobGradientColor = GetColorFromString(data("KnobGradientColor"))
            If data.ContainsKey("KnobDefaultColor") Then theme.KnobDefaultColor = GetColorFromString(data("KnobDefaultColor"))
#End Region

#Region "DataGrid"
            ' Begin and End colors are read independently, so a file may set one of a pair and
            ' leave the other at Color.Empty.
            If data.ContainsKey("DataGridBackgroundBegin") Then theme.DataGridBackgroundBegin = GetColorFromString(data("DataGridBackgroundBegin"))
            If data.ContainsKey("DataGridBackgroundEnd") Then theme.DataGridBackgroundEnd = GetColorFromString(data("DataGridBackgroundEnd"))
            If data.ContainsKey("DataGridBorderColor") Then theme.DataGridBorderColor = GetColorFromString(data("DataGridBorderColor"))
            If data.ContainsKey("DataGridCellMainBackColorBegin") Then theme.DataGridCellMainBackColorBegin = GetColorFromString(data("DataGridCellMainBackColorBegin"))
            If data.ContainsKey("DataGridCellMainBackColorEnd") Then theme.DataGridCellMainBackColorEnd = GetColorFromString(data("DataGridCellMainBackColorEnd"))
            If data.ContainsKey("DataGridCellSecondaryBackColorBegin") Then theme.DataGridCellSecondaryBackColorBegin = GetColorFromString(data("DataGridCellSecondaryBackColorBegin"))
            If data.ContainsKey("DataGridCellSecondaryBackColorEnd") Then theme.DataGridCellSecondaryBackColorEnd = GetColorFromString(data("DataGridCellSecondaryBackColorEnd"))
            If data.ContainsKey("DataGridHeaderColumnBegin") Then theme.DataGridHeaderColumnBegin = GetColorFromString(data("DataGridHeaderColumnBegin"))
            If data.ContainsKey("DataGridHeaderColumnEnd") Then theme.DataGridHeaderColumnEnd = GetColorFromString(data("DataGridHeaderColumnEnd"))
            If data.ContainsKey("DataGridHeaderRowBegin") Then theme.DataGridHeaderRowBegin = GetColorFromString(data("DataGridHeaderRowBegin"))
            If data.ContainsKey("DataGridHeaderRowEnd") Then theme.DataGridHeaderRowEnd = GetColorFromString(data("DataGridHeaderRowEnd"))
            If data.ContainsKey("DataGridSeperatorColor") Then theme.DataGridSeperatorColor = GetColorFromString(data("DataGridSeperatorColor"))
            If data.ContainsKey("DataGridCellForeColor") Then theme.DataGridCellForeColor = GetColorFromString(data("DataGridCellForeColor"))
            If data.ContainsKey("DataGridForeColor") Then theme.DataGridForeColor = GetColorFromString(data("DataGridForeColor"))
            If data.ContainsKey("DataGridCellSelectionColorBegin") Then theme.DataGridCellSelectionColorBegin = GetColorFromString(data("DataGridCellSelectionColorBegin"))
            If data.ContainsKey("DataGridCellSelectionColorEnd") Then theme.DataGridCellSelectionColorEnd = GetColorFromString(data("DataGridCellSelectionColorEnd"))
#End Region

#Region "TabControlVS"
            ' The TabVS keys are separate from the Tab keys above. MetroTabControl and
            ' MetroTabControlVS take their colors from different properties, and changing one set
            ' leaves the other control unchanged.
            If data.ContainsKey("TabVSCloseButtonColor") Then theme.TabVSCloseButtonColor = GetColorFromString(data("TabVSCloseButtonColor"))
            If data.ContainsKey("TabVSCloseButtonHoverColor") Then theme.TabVSCloseButtonHoverColor = GetColorFromString(data("TabVSCloseButtonHoverColor"))
            If data.ContainsKey("TabVSHeaderBackColor") Then theme.TabVSHeaderBackColor = GetColorFromString(data("TabVSHeaderBackColor"))
            If data.ContainsKey("TabVSHeaderSelectedBackColor") Then theme.TabVSHeaderSelectedBackColor = GetColorFromString(data("TabVSHeaderSelectedBackColor"))
            If data.ContainsKey("TabVSHeaderHoverBackColor") Then theme.TabVSHeaderHoverBackColor = GetColorFromString(data("TabVSHeaderHoverBackColor"))
            If data.ContainsKey("TabVSLineColor") Then theme.TabVSLineColor = GetColorFromString(data("TabVSLineColor"))
            If data.ContainsKey("TabVSBackgroundColor") Then theme.TabVSBackgroundColor = GetColorFromString(data("TabVSBackgroundColor"))
            If data.ContainsKey("TabVSHeaderForeColor") Then theme.TabVSHeaderForeColor = GetColorFromString(data("TabVSHeaderForeColor"))
            If data.ContainsKey("TabVSHeaderSelectedForeColor") Then theme.TabVSHeaderSelectedForeColor = GetColorFromString(data("TabVSHeaderSelectedForeColor"))
            If data.ContainsKey("TabVSHeaderHoverForeColor") Then theme.TabVSHeaderHoverForeColor = GetColorFromString(data("TabVSHeaderHoverForeColor"))
            If data.ContainsKey("TabVSAccentColor") Then theme.TabVSAccentColor = GetColorFromString(data("TabVSAccentColor"))
#End Region

#Region "Tag"
            If data.ContainsKey("TagColor") Then theme.TagColor = GetColorFromString(data("TagColor"))
            If data.ContainsKey("TagBorderColor") Then theme.TagBorderColor = GetColorFromString(data("TagBorderColor"))
            If data.ContainsKey("TagEffectColor") Then theme.TagEffectColor = GetColorFromString(data("TagEffectColor"))
            If data.ContainsKey("TagForeColor") Then theme.TagForeColor = GetColorFromString(data("TagForeColor"))
#End Region

#Region "Expander"
            If data.ContainsKey("ExpanderArrowColor") Then theme.ExpanderArrowColor = GetColorFromString(data("ExpanderArrowColor"))
            If data.ContainsKey("ExpanderHoverColor") Then theme.ExpanderHoverColor = GetColorFromString(data("ExpanderHoverColor"))
            If data.ContainsKey("ExpanderPatternColor") Then theme.ExpanderPatternColor = GetColorFromString(data("ExpanderPatternColor"))
#End Region

            ' This is returned even when no key matched, for example when the file holds unrelated
            ' text.
            Return theme
        End Function

        ''' <summary>
        ''' Applies the theme to the specified Parent.
        ''' </summary>
        ''' <param name="parent">This will usually be a Form. Can also be any control or group.</param>
        Public Sub ApplyTheme(ByVal parent As Control) Implements IMetroSuiteTheme.ApplyTheme
            ' ElseIf takes only the first match, so a MetroForm is handled by StyleForm and never
            ' reaches the plain Form branch. A plain Form gets only its back and fore colors. A
            ' parent that is neither gets no colors from this block, and only its children are
            ' styled below.
            If TypeOf parent Is MetroForm Then
                ' We have none style Forms in MetroSuite. MetroForm or nothing. (MetroMessageBox fall here too)
                ' Compatability note: If you want to make a theme, look for custom controls that support it. 
                ' You can add them and style it as you want.
                StyleForm(DirectCast(parent, MetroForm))
            ElseIf TypeOf parent Is Form Then
                ' Just in case, compatability.
                parent.BackColor = Me.FormBackColor
                ' A plain Form gets only these two colors. Its Metro children are still styled by
                ' the loop below.
                parent.ForeColor = Me.FormForeColor
            End If

            ' A list of controls to style, from the recursive control-finder.
            Dim children As List(Of Control) = Design.Controls.FindAllChildren(parent)

            ' Apply theme on children.
            For Each child As Control In children
                ' These are separate If statements, not ElseIf. A control that is an instance of
                ' more than one listed type is styled by every matching routine, in this order.
                ' Where two routines set the same property, the later one's value wins. Controls
                ' of any other type are left untouched. A new control type needs its own Style
                ' routine, a line here, its theme properties, and matching keys in both ToFile and
                ' FromFile.
                If TypeOf child Is MetroButton Then StyleButton(DirectCast(child, MetroButton))
                If TypeOf child Is MetroChecker Then StyleChecker(DirectCast(child, MetroChecker))
                If TypeOf child Is MetroComboBox Then StyleCombobox(DirectCast(child, MetroComboBox))
                If TypeOf child Is MetroGraph Then StyleGraph(DirectCast(child, MetroGraph))
                If TypeOf child Is MetroListbox Then StyleListbox(DirectCast(child, MetroListbox))
                If TypeOf child Is MetroNavigationButton Then StyleNavigationButton(DirectCast(child, MetroNavigationButton))
                If TypeOf child Is MetroProgressbar Then StyleProgressbar(DirectCast(child, MetroProgressbar))
                If TypeOf child Is MetroStatusStrip Then StyleStatusStrip(DirectCast(child, MetroStatusStrip))
                If TypeOf child Is MetroSwitch Then StyleSwitch(DirectCast(child, MetroSwitch))
                If TypeOf child Is MetroTask Then StyleTask(DirectCast(child, MetroTask))
                If TypeOf child Is MetroTextbox Then StyleTextbox(DirectCast(child, MetroTextbox))
                If TypeOf child Is MetroTrackbar Then StyleTrackbar(DirectCast(child, MetroTrackbar))
                If TypeOf child Is MetroExpander Then StyleExpander(DirectCast(child, MetroExpander))
                If TypeOf child Is MetroPanelCategory Then StylePanel(DirectCast(child, MetroPanelCategory))
                If TypeOf child Is MetroTabControl Then StyleTabControl(DirectCast(child, MetroTabControl))
                If TypeOf child Is MetroBalloon Then StyleBalloon(DirectCast(child, MetroBalloon))
                If TypeOf child Is MetroTracker Then StyleTracker(DirectCast(child, MetroTracker))
                If TypeOf child Is MetroControlBox Then StyleControlbox(DirectCast(child, MetroControlBox))
                If TypeOf child Is MetroTriangularProgress Then StyleTriangularProgress(DirectCast(child, MetroTriangularProgress))
                If TypeOf child Is MetroWebChart Then StyleWebChart(DirectCast(child, MetroWebChart))
                If TypeOf child Is MetroKnob Then StyleKnob(DirectCast(child, MetroKnob))
                If TypeOf child Is MetroDatagridView Then StyleDatagrid(DirectCast(child, MetroDatagridView))
                If TypeOf child Is MetroTabControlVS Then StyleTabControlVS(DirectCast(child, MetroTabControlVS))
                If TypeOf child Is MetroTag Then StyleTag(DirectCast(child, MetroTag))
            Next
        End Sub

        ''' <summary>
        ''' Saves the theme to a file with the specified filename.
        ''' </summary>
        ''' <param name="filename">The name of the new file.</param>
        Public Sub ToFile(ByVal filename As String) Implements IMetroSuiteTheme.ToFile
            ' A StreamWriter given only a path creates the file or overwrites an existing one, and
            ' writes UTF-8. Line order does not matter to FromFile, because every line becomes its
            ' own key.
            Using writer As New StreamWriter(filename)
                ' Name, Creator and Info are written as they are. An '=' inside them survives a
                ' reload, because FromFile rejoins the value. A line break inside them would push
                ' the remaining text onto a new line, which is then read as a separate key. A
                ' value of Nothing is written as an empty value and loads back as an empty string,
                ' not Nothing.
                writer.WriteLine("Name=" & Me.Name)
                writer.WriteLine("Creator=" & Me.Creator)
                writer.WriteLine("Info=" & Me.Info)
                ' Separator lines only make the file easier to read by eye. FromFile stores the
                ' first one as a key with an empty value, skips the identical ones after it, and
                ' never looks any of them up.
                writer.WriteLine("-----------------------------------------")
                ' Every color goes through PropertyToString, so each color line carries four
                ' numbers, for example "FormBackColor=color[255,30,30,30]".
                writer.WriteLine("FormBackColor=" & PropertyToString(Me.FormBackColor))
                writer.WriteLine("FormAccentColor=" & PropertyToString(Me.FormAccentColor))
                writer.WriteLine("FormForeColor=" & PropertyToString(Me.FormForeColor))
                writer.WriteLine("-----------------------------------------")
                writer.WriteLine("ButtonDefaultColor=" & PropertyToString(Me.ButtonDefaultColor))
                writer.WriteLine("ButtonHoverColor=" & PropertyToString(Me.ButtonHoverColor))
                writer.WriteLine("ButtonPressedColor=" & PropertyToString(Me.ButtonPressedColor))
                writer.WriteLine("ButtonBorderColor=" & PropertyToString(Me.ButtonBorderColor))
                writer.WriteLine("ButtonForeColor=" & PropertyToString(Me.ButtonForeColor))
                writer.WriteLine("ButtonDisabledColor=" & PropertyToString(Me.ButtonDisabledColor))
                writer.WriteLine("-----------------------------------------")
                writer.WriteLine("CheckerPressedColor=" & PropertyToString(Me.CheckerPressedColor))
                writer.WriteLine("CheckerDefaultColor=" & PropertyToString(Me.CheckerDefaultColor))
                writer.WriteLine("CheckerCheckedBorderColor=" & PropertyToString(Me.CheckerCheckedBorderColor))
                writer.WriteLine("CheckerCheckColor=" & PropertyToString(Me.CheckerCheckColor))
                writer.WriteLine("CheckerHoverColor=" & PropertyToString(Me.CheckerHoverColor))
                writer.WriteLine("CheckerForeColor=" & PropertyToString(Me.CheckerForeColor))
                writer.WriteLine("-----------------------------------------")
                writer.WriteLine("ProgressbarProgressColor=" & PropertyToString(Me.ProgressbarProgressColor))
                writer.WriteLine("ProgressbarGradientColor=" & PropertyToString(Me.ProgressbarGradientColor))
                writer.WriteLine("ProgressbarDefaultColor=" & PropertyToString(Me.ProgressbarDefaultColor))
                writer.WriteLine("ProgressbarBorderColor=" & PropertyToString(Me.ProgressbarBorderColor))
                writer.WriteLine("ProgressbarForeColor=" & PropertyToString(Me.ProgressbarForeColor))
                writer.WriteLine("-----------------------------------------")
                writer.WriteLine("TrackbarSliderColor=" & PropertyToString(Me.TrackbarSliderColor))
                writer.WriteLine("TrackbarRegionColor=" & PropertyToString(Me.TrackbarRegionColor))
                writer.WriteLine("TrackbarLeftColor=" & PropertyToString(Me.TrackbarLeftColor))
                writer.WriteLine("TrackbarRightColor=" & PropertyToString(Me.TrackbarRightColor))
                writer.WriteLine("TrackbarGradientColor=" & PropertyToString(Me.TrackbarGradientColor))
                writer.WriteLine("TrackbarHoverColor=" & PropertyToString(Me.TrackbarHoverColor))
                writer.WriteLine("TrackbarBorderColor=" & PropertyToString(Me.TrackbarBorderColor))
                writer.WriteLine("-----------------------------------------")
                writer.WriteLine("SwitchSwitchColor=" & PropertyToString(Me.SwitchSwitchColor))
                writer.WriteLine("SwitchBorderColor=" & PropertyToString(Me.SwitchBorderColor))
                writer.WriteLine("SwitchHoverColor=" & PropertyToString(Me.SwitchHoverColor))
                writer.WriteLine("SwitchCheckColor=" & PropertyToString(Me.SwitchCheckColor))
                writer.WriteLine("SwitchDefaultColor=" & PropertyToString(Me.SwitchDefaultColor))
                writer.WriteLine("-----------------------------------------")
                writer.WriteLine("ComboboxDefaultColor=" & PropertyToString(Me.ComboboxDefaultColor))
                writer.WriteLine("ComboboxBorderColor=" & PropertyToString(Me.ComboboxBorderColor))
                writer.WriteLine("ComboboxSelectionColor=" & PropertyToString(Me.ComboboxSelectionColor))
                writer.WriteLine("ComboboxAccentColor=" & PropertyToString(Me.ComboboxAccentColor))
                writer.WriteLine("ComboboxDisabledColor=" & PropertyToString(Me.ComboboxDisabledColor))
                writer.WriteLine("ComboboxForeColor=" & PropertyToString(Me.ComboboxForeColor))
                writer.WriteLine("ComboboxArrowColor=" & PropertyToString(Me.ComboboxArrowColor))
                writer.WriteLine("-----------------------------------------")
                writer.WriteLine("TextboxDefaultColor=" & PropertyToString(Me.TextboxDefaultColor))
                writer.WriteLine("TextboxDisabledColor=" & PropertyToString(Me.TextboxDisabledColor))
                writer.WriteLine("TextboxBorderColor=" & PropertyToString(Me.TextboxBorderColor))
                writer.WriteLine("TextboxHoverColor=" & PropertyToString(Me.TextboxHoverColor))
                writer.WriteLine("TextboxForeColor=" & PropertyToString(Me.TextboxForeColor))
                ' This flag is written as "false" or "True" and read back through
                ' GetBooleanFromString.
                writer.WriteLine("TextboxLineOnly=" & PropertyToString(Me.TextboxLineOnly))
                writer.WriteLine("-----------------------------------------")
                writer.WriteLine("StatusStripDefaultColor=" & PropertyToString(Me.StatusStripDefaultColor))
                writer.WriteLine("StatusStripForeColor=" & PropertyToString(Me.StatusStripForeColor))
                writer.WriteLine("-----------------------------------------")
                writer.WriteLine("PanelDefaultColor=" & PropertyToString(Me.PanelDefaultColor))
                writer.WriteLine("PanelAccentColor=" & PropertyToString(Me.PanelAccentColor))
                writer.WriteLine("PanelGradientColor=" & PropertyToString(Me.PanelGradientColor))
                writer.WriteLine("PanelBorderColor=" & PropertyToString(Me.PanelBorderColor))
                writer.WriteLine("PanelForeColor=" & PropertyToString(Me.PanelForeColor))
                writer.WriteLine("PanelLineGradientColor=" & PropertyToString(Me.PanelLineGradientColor))
                writer.WriteLine("-----------------------------------------")
                writer.WriteLine("NavButtonArrowColor=" & PropertyToString(Me.NavButtonArrowColor))
                writer.WriteLine("NavButtonBorderColor=" & PropertyToString(Me.NavButtonBorderColor))
                writer.WriteLine("NavButtonDefaultColor=" & PropertyToString(Me.NavButtonDefaultColor))
                writer.WriteLine("NavButtonPressedColor=" & PropertyToString(Me.NavButtonPressedColor))
                writer.WriteLine("NavButtonHoverColor=" & PropertyToString(Me.NavButtonHoverColor))
                writer.WriteLine("NavButtonDisabledColor=" & PropertyToString(Me.NavButtonDisabledColor))
                writer.WriteLine("NavButtonDisabledArrowColor=" & PropertyToString(Me.NavButtonDisabledArrowColor))
                writer.WriteLine("NavButtonBorderHoverColor=" & PropertyToString(Me.NavButtonBorderHoverColor))
                writer.WriteLine("NavButtonBorderPressedColor=" & PropertyToString(Me.NavButtonBorderPressedColor))
                writer.WriteLine("NavButtonArrowHoverColor=" & PropertyToString(Me.NavButtonArrowHoverColor))
                writer.WriteLine("NavButtonArrowPressedColor=" & PropertyToString(Me.NavButtonArrowPressedColor))
                writer.WriteLine("-----------------------------------------")
                writer.WriteLine("TabHoverBorderColor=" & PropertyToString(Me.TabHoverBorderColor))
                writer.WriteLine("TabHoverColor=" & PropertyToString(Me.TabHoverColor))
                writer.WriteLine("TabSelectedBorderColor=" & PropertyToString(Me.TabSelectedBorderColor))
                writer.WriteLine("TabSelectedForeColor=" & PropertyToString(Me.TabSelectedForeColor))
                writer.WriteLine("TabSelectedItemColor=" & PropertyToString(Me.TabSelectedItemColor))
                writer.WriteLine("TabSelectedItemLineColor=" & PropertyToString(Me.TabSelectedItemLineColor))
                writer.WriteLine("TabBorderColor=" & PropertyToString(Me.TabBorderColor))
                writer.WriteLine("TabItemForeColor=" & PropertyToString(Me.TabItemForeColor))
                writer.WriteLine("TabItemColor=" & PropertyToString(Me.TabItemColor))
                writer.WriteLine("TabHeaderItemColor=" & PropertyToString(Me.TabHeaderItemColor))
                writer.WriteLine("TabHeaderForeColor=" & PropertyToString(Me.TabHeaderForeColor))
                writer.WriteLine("TabContainerColor=" & PropertyToString(Me.TabContainerColor))
                writer.WriteLine("-----------------------------------------")
                writer.WriteLine("BalloonBorderColor=" & PropertyToString(Me.BalloonBorderColor))
                writer.WriteLine("BalloonDefaultColor=" & PropertyToString(Me.BalloonDefaultColor))
                writer.WriteLine("BalloonForeColor=" & PropertyToString(Me.BalloonForeColor))
                writer.WriteLine("-----------------------------------------")
                writer.WriteLine("ControlboxDefaultColor=" & PropertyToString(Me.ControlboxDefaultColor))
                writer.WriteLine("ControlboxHighlightColor=" & PropertyToString(Me.ControlboxHighlightColor))
                writer.WriteLine("ControlboxHoverColor=" & PropertyToString(Me.ControlboxHoverColor))
                writer.WriteLine("ControlboxPressedColor=" & PropertyToString(Me.ControlboxPressedColor))
                writer.WriteLine("ControlboxIconColor=" & PropertyToString(Me.ControlboxIconColor))
                ' This key has a capital B, unlike the property name. FromFile looks up this exact
                ' spelling, and keys are case-sensitive, so both places must keep the same text.
                writer.WriteLine("ControlBoxInvertColor=" & PropertyToString(Me.ControlboxInvertColor))
                writer.WriteLine("-----------------------------------------")
                writer.WriteLine("ListboxBorderColor=" & PropertyToString(Me.ListboxBorderColor))
                writer.WriteLine("ListboxForeColor=" & PropertyToString(Me.ListboxForeColor))
                writer.WriteLine("ListboxSelectedForeColor=" & PropertyToString(Me.ListboxSelectedForeColor))
                writer.WriteLine("ListboxSelectionColor=" & PropertyToString(Me.ListboxSelectionColor))
                writer.WriteLine("ListboxBackColor=" & PropertyToString(Me.ListboxBackColor))
                writer.WriteLine("ListboxInsertionLineColor=" & PropertyToString(Me.ListboxInsertionLineColor))
                writer.WriteLine("-----------------------------------------")
                writer.WriteLine("GraphBorderColor=" & PropertyToString(Me.GraphBorderColor))
                writer.WriteLine("GraphClassicFillColor=" & PropertyToString(Me.GraphClassicFillColor))
                writer.WriteLine("GraphClassicLineColor=" & PropertyToString(Me.GraphClassicLineColor))
                writer.WriteLine("GraphDefaultColor=" & PropertyToString(Me.GraphDefaultColor))
                writer.WriteLine("GraphGradientColor=" & PropertyToString(Me.GraphGradientColor))
                writer.WriteLine("GraphGridColor=" & PropertyToString(Me.GraphGridColor))
                writer.WriteLine("GraphHoverBoxBorderColor=" & PropertyToString(Me.GraphHoverBoxBorderColor))
                writer.WriteLine("GraphHoverBoxColor=" & PropertyToString(Me.GraphHoverBoxColor))
                writer.WriteLine("GraphHoverColor=" & PropertyToString(Me.GraphHoverColor))
                writer.WriteLine("GraphSingleLineColor=" & PropertyToString(Me.GraphSingleLineColor))
                writer.WriteLine("-----------------------------------------")
                writer.WriteLine("TaskCircleColor=" & PropertyToString(Me.TaskCircleColor))
                writer.WriteLine("TaskFinishedColor=" & PropertyToString(Me.TaskFinishedColor))
                writer.WriteLine("TaskHoverColor=" & PropertyToString(Me.TaskHoverColor))
                writer.WriteLine("TaskLineColor=" & PropertyToString(Me.TaskLineColor))
                writer.WriteLine("-----------------------------------------")
                writer.WriteLine("TrackerGridColor=" & PropertyToString(Me.TrackerGridColor))
                writer.WriteLine("TrackerBorderColor=" & PropertyToString(Me.TrackerBorderColor))
                writer.WriteLine("TrackerPathColor=" & PropertyToString(Me.TrackerPathColor))
                writer.WriteLine("TrackerPathFillColor=" & PropertyToString(Me.TrackerPathFillColor))
                writer.WriteLine("TrackerBackColor=" & PropertyToString(Me.TrackerBackColor))
                writer.WriteLine("TrackerForeColor=" & PropertyToString(Me.TrackerForeColor))
                writer.WriteLine("-----------------------------------------")
                writer.WriteLine("TriProgProgressColor=" & PropertyToString(Me.TriProgProgressColor))
                writer.WriteLine("TriProgGradientColor=" & PropertyToString(Me.TriProgGradientColor))
                writer.WriteLine("TriProgDefaultColor=" & PropertyToString(Me.TriProgDefaultColor))
                writer.WriteLine("TriProgBorderColor=" & PropertyToString(Me.TriProgBorderColor))
                writer.WriteLine("-----------------------------------------")
                writer.WriteLine("WebChartFillColor=" & PropertyToString(Me.WebChartFillColor))
                writer.WriteLine("WebChartFillSecondColor=" & PropertyToString(Me.WebChartFillSecondColor))
                writer.WriteLine("WebChartWebBorderColor=" & PropertyToString(Me.WebChartWebBorderColor))
                writer.WriteLine("WebChartOuterStructureColor=" & PropertyToString(Me.WebChartOuterStructureColor))
                writer.WriteLine("WebChartDesignModeColor=" & PropertyToString(Me.WebChartDesignModeColor))
                writer.WriteLine("WebChartCornerBorderColor=" & PropertyToString(Me.WebChartCornerBorderColor))
                writer.WriteLine("WebChartCornerFillColor=" & PropertyToString(Me.WebChartCornerFillColor))
                writer.WriteLine("WebChartInnerStructureColor=" & PropertyToString(Me.WebChartInnerStructureColor))
                writer.WriteLine("-----------------------------------------")
                writer.WriteLine("KnobBorderColor=" & PropertyToString(Me.KnobBorderColor))
                writer.WriteLine("KnobLineColor=" & PropertyToString(Me.KnobLineColor))
                writer.WriteLine("KnobAccentColor=" & PropertyToString(Me.KnobAccentColor))
                writer.WriteLine("KnobFillColor=" & PropertyToString(Me.KnobFillColor))
                writer.WriteLine("KnobGradientColor=" & PropertyToString(Me.KnobGradientColor))
                writer.WriteLine("KnobDefaultColor=" & PropertyToString(Me.KnobDefaultColor))
                writer.WriteLine("-----------------------------------------")
                writer.WriteLine("DataGridBackgroundBegin=" & PropertyToString(Me.DataGridBackgroundBegin))
                writer.WriteLine("DataGridBackgroundEnd=" & PropertyToString(Me.DataGridBackgroundEnd))
                writer.WriteLine("DataGridBorderColor=" & PropertyToString(Me.DataGridBorderColor))
                writer.WriteLine("DataGridCellMainBackColorBegin=" & PropertyToString(Me.DataGridCellMainBackColorBegin))
                writer.WriteLine("DataGridCellMainBackColorEnd=" & PropertyToString(Me.DataGridCellMainBackColorEnd))
                writer.WriteLine("DataGridCellSecondaryBackColorBegin=" & PropertyToString(Me.DataGridCellSecondaryBackColorBegin))
                writer.WriteLine("DataGridCellSecondaryBackColorEnd=" & PropertyToString(Me.DataGridCellSecondaryBackColorEnd))
                writer.WriteLine("DataGridHeaderColumnBegin=" & PropertyToString(Me.DataGridHeaderColumnBegin))
                writer.WriteLine("DataGridHeaderColumnEnd=" & PropertyToString(Me.DataGridHeaderColumnEnd))
                writer.WriteLine("DataGridHeaderRowBegin=" & PropertyToString(Me.DataGridHeaderRowBegin))
                writer.WriteLine("DataGridHeaderRowEnd=" & PropertyToString(Me.DataGridHeaderRowEnd))
                writer.WriteLine("DataGridSeperatorColor=" & PropertyToString(Me.DataGridSeperatorColor))
                writer.WriteLine("DataGridCellForeColor=" & PropertyToString(Me.DataGridCellForeColor))
                writer.WriteLine("DataGridForeColor=" & PropertyToString(Me.DataGridForeColor))
                writer.WriteLine("DataGridCellSelectionColorBegin=" & PropertyToString(Me.DataGridCellSelectionColorBegin))
                writer.WriteLine("DataGridCellSelectionColorEnd=" & PropertyToString(Me.DataGridCellSelectionColorEnd))
                writer.WriteLine("-----------------------------------------")
                writer.WriteLine("TabVSCloseButtonColor=" & PropertyToString(Me.TabVSCloseButtonColor))
                writer.WriteLine("TabVSCloseButtonHoverColor=" & PropertyToString(Me.TabVSCloseButtonHoverColor))
                writer.WriteLine("TabVSHeaderBackColor=" & PropertyToString(Me.TabVSHeaderBackColor))
                writer.WriteLine("TabVSHeaderSelectedBackColor=" & PropertyToString(Me.TabVSHeaderSelectedBackColor))
                writer.WriteLine("TabVSHeaderHoverBackColor=" & PropertyToString(Me.TabVSHeaderHoverBackColor))
                writer.WriteLine("TabVSLineColor=" & PropertyToString(Me.TabVSLineColor))
                writer.WriteLine("TabVSBackgroundColor=" & PropertyToString(Me.TabVSBackgroundColor))
                writer.WriteLine("TabVSHeaderForeColor=" & PropertyToString(Me.TabVSHeaderForeColor))
                writer.WriteLine("TabVSHeaderSelectedForeColor=" & PropertyToString(Me.TabVSHeaderSelectedForeColor))
                writer.WriteLine("TabVSHeaderHoverForeColor=" & PropertyToString(Me.TabVSHeaderHoverForeColor))
                writer.WriteLine("TabVSAccentColor=" & PropertyToString(Me.TabVSAccentColor))
                writer.WriteLine("-----------------------------------------")
                writer.WriteLine("TagColor=" & PropertyToString(Me.TagColor))
                writer.WriteLine("TagBorderColor=" & PropertyToString(Me.TagBorderColor))
                writer.WriteLine("TagEffectColor=" & PropertyToString(Me.TagEffectColor))
                writer.WriteLine("TagForeColor=" & PropertyToString(Me.TagForeColor))
                writer.WriteLine("-----------------------------------------")
                ' ExpanderDefaultColor is left out: no ready-made theme sets it, and written unset
                ' it would load back as White, behind the expander's white arrow and pattern.
                writer.WriteLine("ExpanderArrowColor=" & PropertyToString(Me.ExpanderArrowColor))
                writer.WriteLine("ExpanderHoverColor=" & PropertyToString(Me.ExpanderHoverColor))
                writer.WriteLine("ExpanderPatternColor=" & PropertyToString(Me.ExpanderPatternColor))
                writer.WriteLine("-----------------------------------------")
                writer.Close()
            End Using
        End Sub
#End Region

#Region "Properties"
        ''' <summary>
        ''' Gets or sets the tag color.
        ''' </summary>
        ''' <value>The tag color.</value>
        Public Property TagColor() As Color Implements IMetroSuiteTheme.TagColor

        ''' <summary>
        ''' Gets or sets the color of the tag border.
        ''' </summary>
        ''' <value>The color of the tag border.</value>
        Public Property TagBorderColor() As Color Implements IMetroSuiteTheme.TagBorderColor

        ''' <summary>
        ''' Gets or sets the tag effect color.
        ''' </summary>
        ''' <value>The tag effect color.</value>
        Public Property TagEffectColor() As Color Implements IMetroSuiteTheme.TagEffectColor

        ''' <summary>
        ''' Gets or sets the tag fore color.
        ''' </summary>
        ''' <value>The tag fore color.</value>
        Public Property TagForeColor() As Color Implements IMetroSuiteTheme.TagForeColor

        ''' <summary>
        ''' Gets or sets the color of the close button.
        ''' </summary>
        ''' <value>The color of the close button.</value>
        Public Property TabVSCloseButtonColor() As Color Implements IMetroSuiteTheme.TabVSCloseButtonColor

        ''' <summary>
        ''' Gets or sets the color of the hover close button.
        ''' </summary>
        ''' <value>The color of the hover close button.</value>
        Public Property TabVSCloseButtonHoverColor() As Color Implements IMetroSuiteTheme.TabVSCloseButtonHoverColor

        ''' <summary>
        ''' Gets or sets the color of the header background.
        ''' </summary>
        ''' <value>The color of the header background.</value>
        Public Property TabVSHeaderBackColor() As Color Implements IMetroSuiteTheme.TabVSHeaderBackColor

        ''' <summary>
        ''' Gets or sets the color of the selected header background.
        ''' </summary>
        ''' <value>The color of the selected header background.</value>
        Public Property TabVSHeaderSelectedBackColor() As Color Implements IMetroSuiteTheme.TabVSHeaderSelectedBackColor

        ''' <summary>
        ''' Gets or sets the color of the hover header back.
        ''' </summary>
        ''' <value>The color of the hover header back.</value>
        Public Property TabVSHeaderHoverBackColor() As Color Implements IMetroSuiteTheme.TabVSHeaderHoverBackColor

        ''' <summary>
        ''' Gets or sets the color of the line.
        ''' </summary>
        ''' <value>The color of the line.</value>
        Public Property TabVSLineColor() As Color Implements IMetroSuiteTheme.TabVSLineColor

        ''' <summary>
        ''' Gets or sets the color of the background.
        ''' </summary>
        ''' <value>The color of the background.</value>
        Public Property TabVSBackgroundColor() As Color Implements IMetroSuiteTheme.TabVSBackgroundColor

        ''' <summary>
        ''' Gets or sets the color of the header fore.
        ''' </summary>
        ''' <value>The color of the header fore.</value>
        Public Property TabVSHeaderForeColor() As Color Implements IMetroSuiteTheme.TabVSHeaderForeColor

        ''' <summary>
        ''' Gets or sets the color of the selected header fore.
        ''' </summary>
        ''' <value>The color of the selected header fore.</value>
        Public Property TabVSHeaderSelectedForeColor() As Color Implements IMetroSuiteTheme.TabVSHeaderSelectedForeColor

        ''' <summary>
        ''' Gets or sets the color of the hover header fore.
        ''' </summary>
        ''' <value>The color of the hover header fore.</value>
        Public Property TabVSHeaderHoverForeColor() As Color Implements IMetroSuiteTheme.TabVSHeaderHoverForeColor

        ''' <summary>
        ''' Gets or sets the color of the accent.
        ''' </summary>
        ''' <value>The color of the accent.</value>
        Public Property TabVSAccentColor() As Color Implements IMetroSuiteTheme.TabVSAccentColor

        ''' <summary>
        ''' Gets or sets the color of the background begin.
        ''' </summary>
        ''' <value>The color of the background begin.</value>
        Public Property DataGridBackgroundBegin() As Color Implements IMetroSuiteTheme.DataGridBackgroundBegin

        ''' <summary>
        ''' Gets or sets the color of the background end.
        ''' </summary>
        ''' <value>The color of the background end.</value>
        Public Property DataGridBackgroundEnd() As Color Implements IMetroSuiteTheme.DataGridBackgroundEnd

        ''' <summary>
        ''' Gets or sets the color of the border.
        ''' </summary>
        ''' <value>The color of the border.</value>
        Public Property DataGridBorderColor() As Color Implements IMetroSuiteTheme.DataGridBorderColor

        ''' <summary>
        ''' Gets or sets the color of the cell main back begin.
        ''' </summary>
        ''' <value>The color of the cell main back begin.</value>
        Public Property DataGridCellMainBackColorBegin() As Color Implements IMetroSuiteTheme.DataGridCellMainBackColorBegin

        ''' <summary>
        ''' Gets or sets the color of the cell main back end.
        ''' </summary>
        ''' <value>The color of the cell main back end.</value>
        Public Property DataGridCellMainBackColorEnd() As Color Implements IMetroSuiteTheme.DataGridCellMainBackColorEnd

        ''' <summary>
        ''' Gets or sets the color of the cell secondary back begin.
        ''' </summary>
        ''' <value>The color of the cell secondary back begin.</value>
        Public Property DataGridCellSecondaryBackColorBegin() As Color Implements IMetroSuiteTheme.DataGridCellSecondaryBackColorBegin

        ''' <summary>
        ''' Gets or sets the color of the cell secondary back end.
        ''' </summary>
        ''' <value>The color of the cell secondary back end.</value>
        Public Property DataGridCellSecondaryBackColorEnd() As Color Implements IMetroSuiteTheme.DataGridCellSecondaryBackColorEnd

        ''' <summary>
        ''' Gets or sets the color of the cell selection begin.
        ''' </summary>
        ''' <value>The color of the cell selection begin.</value>
        Public Property DataGridCellSelectionColorBegin() As Color Implements IMetroSuiteTheme.DataGridCellSelectionColorBegin

        ''' <summary>
        ''' Gets or sets the color of the cell selection end.
        ''' </summary>
        ''' <value>The color of the cell selection end.</value>
        Public Property DataGridCellSelectionColorEnd() As Color Implements IMetroSuiteTheme.DataGridCellSelectionColorEnd

        ''' <summary>
        ''' Gets or sets the color of the header column Begin.
        ''' </summary>
        ''' <value>The color of the header column Begin.</value>
        Public Property DataGridHeaderColumnBegin() As Color Implements IMetroSuiteTheme.DataGridHeaderColumnBegin

        ''' <summary>
        ''' Gets or sets the color of the header column end.
        ''' </summary>
        ''' <value>The color of the header column end.</value>
        Public Property DataGridHeaderColumnEnd() As Color Implements IMetroSuiteTheme.DataGridHeaderColumnEnd

        ''' <summary>
        ''' Gets or sets the color of the header Begin.
        ''' </summary>
        ''' <value>The color of the header Begin.</value>
        Public Property DataGridHeaderRowBegin() As Color Implements IMetroSuiteTheme.DataGridHeaderRowBegin

        ''' <summary>
        ''' Gets or sets the color of the header end.
        ''' </summary>
        ''' <value>The color of the header end.</value>
        Public Property DataGridHeaderRowEnd() As Color Implements IMetroSuiteTheme.DataGridHeaderRowEnd

        ''' <summary>
        ''' Gets or sets the color of the seperator.
        ''' </summary>
        ''' <value>The color of the seperator.</value>
        Public Property DataGridSeperatorColor() As Color Implements IMetroSuiteTheme.DataGridSeperatorColor

        ''' <summary>
        ''' Gets or sets the color of the cell fore.
        ''' </summary>
        ''' <value>The color of the cell fore.</value>
        Public Property DataGridCellForeColor() As Color Implements IMetroSuiteTheme.DataGridCellForeColor

        ''' <summary>
        ''' Gets or sets the color of the fore.
        ''' </summary>
        ''' <value>The color of the fore.</value>
        Public Property DataGridForeColor() As Color Implements IMetroSuiteTheme.DataGridForeColor

        ''' <summary>
        ''' Gets or sets the panel line gradient color.
        ''' </summary>
        Public Property PanelLineGradientColor() As Color Implements IMetroSuiteTheme.PanelLineGradientColor

        ''' <summary>
        ''' Gets or sets the knob border color.
        ''' </summary>
        Public Property KnobBorderColor() As Color Implements IMetroSuiteTheme.KnobBorderColor

        ''' <summary>
        ''' Gets or sets the knob line color.
        ''' </summary>
        Public Property KnobLineColor() As Color Implements IMetroSuiteTheme.KnobLineColor

        ''' <summary>
        ''' Gets or sets the knob accent color.
        ''' </summary>
        Public Property KnobAccentColor() As Color Implements IMetroSuiteTheme.KnobAccentColor

        ''' <summary>
        ''' Gets or sets the knob fill color.
        ''' </summary>
        Public Property KnobFillColor() As Color Implements IMetroSuiteTheme.KnobFillColor

        ''' <summary>
        ''' Gets or sets the knob gradient color.
        ''' </summary>
        Public Property KnobGradientColor() As Color Implements IMetroSuiteTheme.KnobGradientColor

        ''' <summary>
        ''' Gets or sets the knob default color.
        ''' </summary>
        Public Property KnobDefaultColor() As Color Implements IMetroSuiteTheme.KnobDefaultColor


        ''' <summary>
        ''' This is applied to MetroTabControl.HeaderItemColor. It is saved and loaded under the key
        ''' "TabHeaderItemColor".
        ''' </summary>
        Public Property TabHeaderItemColor() As System.Drawing.Color Implements IMetroSuiteTheme.TabHeaderItemColor

        ''' <summary>
        ''' This is applied to MetroTabControl.HeaderForeColor. It is saved and loaded under the key
        ''' "TabHeaderForeColor".
        ''' </summary>
        Public Property TabHeaderForeColor() As System.Drawing.Color Implements IMetroSuiteTheme.TabHeaderForeColor

        ''' <summary>
        ''' This is applied to MetroTabControl.TabContainerColor. Tab pages do not use it; they take
        ''' FormBackColor.
        ''' </summary>
        Public Property TabContainerColor() As System.Drawing.Color Implements IMetroSuiteTheme.TabContainerColor

        ''' <summary>
        ''' Gets or sets the fill color.
        ''' </summary>
        Public Property WebChartFillColor() As Color Implements IMetroSuiteTheme.WebChartFillColor

        ''' <summary>
        ''' Gets or sets the fill second color.
        ''' </summary>
        Public Property WebChartFillSecondColor() As Color Implements IMetroSuiteTheme.WebChartFillSecondColor

        ''' <summary>
        ''' Gets or sets the web border color.
        ''' </summary>
        Public Property WebChartWebBorderColor() As Color Implements IMetroSuiteTheme.WebChartWebBorderColor

        ''' <summary>
        ''' Gets or sets the outer structure color.
        ''' </summary>
        Public Property WebChartOuterStructureColor() As Color Implements IMetroSuiteTheme.WebChartOuterStructureColor

        ''' <summary>
        ''' Gets or sets the color of the design mode.
        ''' </summary>
        Public Property WebChartDesignModeColor() As Color Implements IMetroSuiteTheme.WebChartDesignModeColor

        ''' <summary>
        ''' Gets or sets the color of the corner border.
        ''' </summary>
        Public Property WebChartCornerBorderColor() As Color Implements IMetroSuiteTheme.WebChartCornerBorderColor

        ''' <summary>
        ''' Gets or sets the color of the corner fill.
        ''' </summary>
        Public Property WebChartCornerFillColor() As Color Implements IMetroSuiteTheme.WebChartCornerFillColor

        ''' <summary>
        ''' Gets or sets the color of the inner structure.
        ''' </summary>
        Public Property WebChartInnerStructureColor() As Color Implements IMetroSuiteTheme.WebChartInnerStructureColor

        ''' <summary>
        ''' Gets or sets the triprogress progress color.
        ''' </summary>
        Public Property TriProgProgressColor() As Color Implements IMetroSuiteTheme.TriProgProgressColor

        ''' <summary>
        ''' Gets or sets the gradient color.
        ''' </summary>
        Public Property TriProgGradientColor() As Color Implements IMetroSuiteTheme.TriProgGradientColor

        ''' <summary>
        ''' Gets or sets the triprogress default color.
        ''' </summary>
        Public Property TriProgDefaultColor() As Color Implements IMetroSuiteTheme.TriProgDefaultColor

        ''' <summary>
        ''' Gets or sets the triprogress border color.
        ''' </summary>
        Public Property TriProgBorderColor() As Color Implements IMetroSuiteTheme.TriProgBorderColor

        ''' <summary>
        ''' Gets or sets the tracker fore color.
        ''' </summary>
        Public Property TrackerForeColor() As Color Implements IMetroSuiteTheme.TrackerForeColor

        ''' <summary>
        ''' Gets or sets the tracker back color.
        ''' </summary>
        Public Property TrackerBackColor() As Color Implements IMetroSuiteTheme.TrackerBackColor

        ''' <summary>
        ''' Gets or sets the grid color.
        ''' </summary>
        Public Property TrackerGridColor() As Color Implements IMetroSuiteTheme.TrackerGridColor

        ''' <summary>
        ''' Gets or sets the border color.
        ''' </summary>
        Public Property TrackerBorderColor() As Color Implements IMetroSuiteTheme.TrackerBorderColor

        ''' <summary>
        ''' Gets or sets the path color.
        ''' </summary>
        Public Property TrackerPathColor() As Color Implements IMetroSuiteTheme.TrackerPathColor

        ''' <summary>
        ''' Gets or sets the path fill color.
        ''' </summary>
        Public Property TrackerPathFillColor() As Color Implements IMetroSuiteTheme.TrackerPathFillColor

        ''' <summary>
        ''' Gets or sets the fore color.
        ''' </summary>
        Public Property FormForeColor() As Color Implements IMetroSuiteTheme.FormForeColor

        ''' <summary>
        ''' Gets or sets a value indicating whether [textbox line only].
        ''' </summary>
        Public Property TextboxLineOnly() As [Boolean] Implements IMetroSuiteTheme.TextboxLineOnly

        ''' <summary>
        ''' Gets or sets a value indicating whether [controlbox invert color].
        ''' </summary>
        Public Property ControlboxInvertColor() As [Boolean] Implements IMetroSuiteTheme.ControlboxInvertColor

        ''' <summary>
        ''' Gets or sets the balloon border color.
        ''' </summary>
        Public Property BalloonBorderColor() As Color Implements IMetroSuiteTheme.BalloonBorderColor

        ''' <summary>
        ''' Gets or sets the default color.
        ''' </summary>
        Public Property BalloonDefaultColor() As Color Implements IMetroSuiteTheme.BalloonDefaultColor

        ''' <summary>
        ''' Gets or sets the balloon fore color.
        ''' </summary>
        Public Property BalloonForeColor() As Color Implements IMetroSuiteTheme.BalloonForeColor

        ''' <summary>
        ''' Gets or sets the default color.
        ''' </summary>
        Public Property ButtonDefaultColor() As Color Implements IMetroSuiteTheme.ButtonDefaultColor

        ''' <summary>
        ''' Gets or sets the disabled color.
        ''' </summary>
        Public Property ButtonDisabledColor() As Color Implements IMetroSuiteTheme.ButtonDisabledColor

        ''' <summary>
        ''' Gets or sets the fore color.
        ''' </summary>
        Public Property ButtonForeColor() As Color Implements IMetroSuiteTheme.ButtonForeColor

        ''' <summary>
        ''' Gets or sets the color of the border.
        ''' </summary>
        Public Property ButtonBorderColor() As Color Implements IMetroSuiteTheme.ButtonBorderColor

        ''' <summary>
        ''' Gets or sets the hover color.
        ''' </summary>
        Public Property ButtonHoverColor() As Color Implements IMetroSuiteTheme.ButtonHoverColor

        ''' <summary>
        ''' Gets or sets the pressed color.
        ''' </summary>
        Public Property ButtonPressedColor() As Color Implements IMetroSuiteTheme.ButtonPressedColor

        ''' <summary>
        ''' Gets or sets the color of the check.
        ''' </summary>
        Public Property CheckerCheckColor() As Color Implements IMetroSuiteTheme.CheckerCheckColor

        ''' <summary>
        ''' Gets or sets the color of the checked border.
        ''' </summary>
        Public Property CheckerCheckedBorderColor() As Color Implements IMetroSuiteTheme.CheckerCheckedBorderColor

        ''' <summary>
        ''' Gets or sets the default color.
        ''' </summary>
        Public Property CheckerDefaultColor() As Color Implements IMetroSuiteTheme.CheckerDefaultColor

        ''' <summary>
        ''' Gets or sets the fore color.
        ''' </summary>
        Public Property CheckerForeColor() As Color Implements IMetroSuiteTheme.CheckerForeColor

        ''' <summary>
        ''' Gets or sets the hover color.
        ''' </summary>
        Public Property CheckerHoverColor() As Color Implements IMetroSuiteTheme.CheckerHoverColor

        ''' <summary>
        ''' Gets or sets the color of the pressed.
        ''' </summary>
        Public Property CheckerPressedColor() As Color Implements IMetroSuiteTheme.CheckerPressedColor

        ''' <summary>
        ''' Gets or sets the color of the accent.
        ''' </summary>
        Public Property ComboboxAccentColor() As Color Implements IMetroSuiteTheme.ComboboxAccentColor

        ''' <summary>
        ''' Gets or sets the color of the arrow.
        ''' </summary>
        Public Property ComboboxArrowColor() As Color Implements IMetroSuiteTheme.ComboboxArrowColor

        ''' <summary>
        ''' Gets or sets the color of the border.
        ''' </summary>
        Public Property ComboboxBorderColor() As Color Implements IMetroSuiteTheme.ComboboxBorderColor

        ''' <summary>
        ''' Gets or sets the color of the default.
        ''' </summary>
        Public Property ComboboxDefaultColor() As Color Implements IMetroSuiteTheme.ComboboxDefaultColor

        ''' <summary>
        ''' Gets or sets the color of the disabled.
        ''' </summary>
        Public Property ComboboxDisabledColor() As Color Implements IMetroSuiteTheme.ComboboxDisabledColor

        ''' <summary>
        ''' Gets or sets the fore color.
        ''' </summary>
        Public Property ComboboxForeColor() As Color Implements IMetroSuiteTheme.ComboboxForeColor

        ''' <summary>
        ''' Gets or sets the color of the selection.
        ''' </summary>
        Public Property ComboboxSelectionColor() As Color Implements IMetroSuiteTheme.ComboboxSelectionColor

        ''' <summary>
        ''' Gets or sets the color of the default.
        ''' </summary>
        Public Property ControlboxDefaultColor() As Color Implements IMetroSuiteTheme.ControlboxDefaultColor

        ''' <summary>
        ''' Gets or sets the color of the highlight.
        ''' </summary>
        Public Property ControlboxHighlightColor() As Color Implements IMetroSuiteTheme.ControlboxHighlightColor

        ''' <summary>
        ''' Gets or sets the color of the hover.
        ''' </summary>
        Public Property ControlboxHoverColor() As Color Implements IMetroSuiteTheme.ControlboxHoverColor

        ''' <summary>
        ''' Gets or sets the color of the icon.
        ''' </summary>
        Public Property ControlboxIconColor() As Color Implements IMetroSuiteTheme.ControlboxIconColor

        ''' <summary>
        ''' Gets or sets the color of the pressed.
        ''' </summary>
        Public Property ControlboxPressedColor() As Color Implements IMetroSuiteTheme.ControlboxPressedColor

        ''' <summary>
        ''' Gets or sets the creator.
        ''' </summary>
        Public Property Creator() As String Implements IMetroSuiteTheme.Creator

        ''' <summary>
        ''' Gets or sets the color of the arrow.
        ''' </summary>
        Public Property ExpanderArrowColor() As Color Implements IMetroSuiteTheme.ExpanderArrowColor

        ''' <summary>
        ''' Gets or sets the default color.
        ''' </summary>
        Public Property ExpanderDefaultColor() As Color Implements IMetroSuiteTheme.ExpanderDefaultColor

        ''' <summary>
        ''' Gets or sets the color of the hover.
        ''' </summary>
        Public Property ExpanderHoverColor() As Color Implements IMetroSuiteTheme.ExpanderHoverColor

        ''' <summary>
        ''' Gets or sets the color of the pattern.
        ''' </summary>
        Public Property ExpanderPatternColor() As Color Implements IMetroSuiteTheme.ExpanderPatternColor

        ''' <summary>
        ''' Gets or sets the color of the accent.
        ''' </summary>
        Public Property FormAccentColor() As Color Implements IMetroSuiteTheme.FormAccentColor

        ''' <summary>
        ''' Gets or sets the color of the back.
        ''' </summary>
        Public Property FormBackColor() As Color Implements IMetroSuiteTheme.FormBackColor

        ''' <summary>
        ''' Gets or sets the color of the border.
        ''' </summary>
        Public Property GraphBorderColor() As Color Implements IMetroSuiteTheme.GraphBorderColor

        ''' <summary>
        ''' Gets or sets the color of the classic fill.
        ''' </summary>
        Public Property GraphClassicFillColor() As Color Implements IMetroSuiteTheme.GraphClassicFillColor

        ''' <summary>
        ''' Gets or sets the color of the classic line.
        ''' </summary>
        Public Property GraphClassicLineColor() As Color Implements IMetroSuiteTheme.GraphClassicLineColor

        ''' <summary>
        ''' Gets or sets the color of the default.
        ''' </summary>
        Public Property GraphDefaultColor() As Color Implements IMetroSuiteTheme.GraphDefaultColor

        ''' <summary>
        ''' Gets or sets the color of the gradient.
        ''' </summary>
        Public Property GraphGradientColor() As Color Implements IMetroSuiteTheme.GraphGradientColor

        ''' <summary>
        ''' Gets or sets the color of the grid.
        ''' </summary>
        Public Property GraphGridColor() As Color Implements IMetroSuiteTheme.GraphGridColor

        ''' <summary>
        ''' Gets or sets the color of the hover box border.
        ''' </summary>
        Public Property GraphHoverBoxBorderColor() As Color Implements IMetroSuiteTheme.GraphHoverBoxBorderColor

        ''' <summary>
        ''' Gets or sets the color of the hover box.
        ''' </summary>
        Public Property GraphHoverBoxColor() As Color Implements IMetroSuiteTheme.GraphHoverBoxColor

        ''' <summary>
        ''' Gets or sets the color of the hover.
        ''' </summary>
        Public Property GraphHoverColor() As Color Implements IMetroSuiteTheme.GraphHoverColor

        ''' <summary>
        ''' Gets or sets the color of the single line.
        ''' </summary>
        Public Property GraphSingleLineColor() As Color Implements IMetroSuiteTheme.GraphSingleLineColor

        ''' <summary>
        ''' Gets or sets the info.
        ''' </summary>
        Public Property Info() As String Implements IMetroSuiteTheme.Info

        ''' <summary>
        ''' Gets or sets the color of the border.
        ''' </summary>
        Public Property ListboxBorderColor() As Color Implements IMetroSuiteTheme.ListboxBorderColor

        ''' <summary>
        ''' Gets or sets the fore color.
        ''' </summary>
        Public Property ListboxForeColor() As Color Implements IMetroSuiteTheme.ListboxForeColor

        ''' <summary>
        ''' Gets or sets the color of the selection.
        ''' </summary>
        Public Property ListboxSelectionColor() As Color Implements IMetroSuiteTheme.ListboxSelectionColor

        ''' <summary>
        ''' Gets or sets the color of the selected fore.
        ''' </summary>
        Public Property ListboxSelectedForeColor() As Color Implements IMetroSuiteTheme.ListboxSelectedForeColor

        ''' <summary>
        ''' Gets or sets the color of the back.
        ''' </summary>
        Public Property ListboxBackColor() As Color Implements IMetroSuiteTheme.ListboxBackColor

        ''' <summary>
        ''' This is applied to MetroListbox.InsertionLineColor. It is saved and loaded under the key
        ''' "ListboxInsertionLineColor".
        ''' </summary>
        Public Property ListboxInsertionLineColor() As System.Drawing.Color Implements IMetroSuiteTheme.ListboxInsertionLineColor

        ''' <summary>
        ''' This is written as the first line of a theme file and read back as raw text. A theme
        ''' loaded from a file without a Name line leaves it Nothing.
        ''' </summary>
        Public Property Name() As String Implements IMetroSuiteTheme.Name

        ''' <summary>
        ''' Gets or sets the color of the arrow.
        ''' </summary>
        Public Property NavButtonArrowColor() As Color Implements IMetroSuiteTheme.NavButtonArrowColor

        ''' <summary>
        ''' Gets or sets the color of the arrow hover.
        ''' </summary>
        Public Property NavButtonArrowHoverColor() As Color Implements IMetroSuiteTheme.NavButtonArrowHoverColor

        ''' <summary>
        ''' Gets or sets the color of the arrow pressed.
        ''' </summary>
        Public Property NavButtonArrowPressedColor() As Color Implements IMetroSuiteTheme.NavButtonArrowPressedColor

        ''' <summary>
        ''' Gets or sets the color of the border.
        ''' </summary>
        Public Property NavButtonBorderColor() As Color Implements IMetroSuiteTheme.NavButtonBorderColor

        ''' <summary>
        ''' Gets or sets the color of the border hover.
        ''' </summary>
        Public Property NavButtonBorderHoverColor() As Color Implements IMetroSuiteTheme.NavButtonBorderHoverColor

        ''' <summary>
        ''' Gets or sets the color of the border pressed.
        ''' </summary>
        Public Property NavButtonBorderPressedColor() As Color Implements IMetroSuiteTheme.NavButtonBorderPressedColor

        ''' <summary>
        ''' Gets or sets the color of the default.
        ''' </summary>
        Public Property NavButtonDefaultColor() As Color Implements IMetroSuiteTheme.NavButtonDefaultColor

        ''' <summary>
        ''' Gets or sets the color of the disabled arrow.
        ''' </summary>
        Public Property NavButtonDisabledArrowColor() As Color Implements IMetroSuiteTheme.NavButtonDisabledArrowColor

        ''' <summary>
        ''' Gets or sets the color of the disabled.
        ''' </summary>
        Public Property NavButtonDisabledColor() As Color Implements IMetroSuiteTheme.NavButtonDisabledColor

        ''' <summary>
        ''' Gets or sets the color of the hover.
        ''' </summary>
        Public Property NavButtonHoverColor() As Color Implements IMetroSuiteTheme.NavButtonHoverColor

        ''' <summary>
        ''' Gets or sets the color of the pressed.
        ''' </summary>
        Public Property NavButtonPressedColor() As Color Implements IMetroSuiteTheme.NavButtonPressedColor

        ''' <summary>
        ''' Gets or sets the color of the accent.
        ''' </summary>
        Public Property PanelAccentColor() As Color Implements IMetroSuiteTheme.PanelAccentColor

        ''' <summary>
        ''' Gets or sets the color of the border.
        ''' </summary>
        Public Property PanelBorderColor() As Color Implements IMetroSuiteTheme.PanelBorderColor

        ''' <summary>
        ''' Gets or sets the color of the default.
        ''' </summary>
        Public Property PanelDefaultColor() As Color Implements IMetroSuiteTheme.PanelDefaultColor

        ''' <summary>
        ''' Gets or sets the fore color.
        ''' </summary>
        Public Property PanelForeColor() As Color Implements IMetroSuiteTheme.PanelForeColor

        ''' <summary>
        ''' Gets or sets the gradient color.
        ''' </summary>
        Public Property PanelGradientColor() As Color Implements IMetroSuiteTheme.PanelGradientColor

        ''' <summary>
        ''' Gets or sets the color of the border.
        ''' </summary>
        Public Property ProgressbarBorderColor() As Color Implements IMetroSuiteTheme.ProgressbarBorderColor

        ''' <summary>
        ''' Gets or sets the color of the default.
        ''' </summary>
        Public Property ProgressbarDefaultColor() As Color Implements IMetroSuiteTheme.ProgressbarDefaultColor

        ''' <summary>
        ''' Gets or sets the fore color.
        ''' </summary>
        Public Property ProgressbarForeColor() As Color Implements IMetroSuiteTheme.ProgressbarForeColor

        ''' <summary>
        ''' Gets or sets the gradient color.
        ''' </summary>
        Public Property ProgressbarGradientColor() As Color Implements IMetroSuiteTheme.ProgressbarGradientColor

        ''' <summary>
        ''' Gets or sets the progress color.
        ''' </summary>
        Public Property ProgressbarProgressColor() As Color Implements IMetroSuiteTheme.ProgressbarProgressColor

        ''' <summary>
        ''' Gets or sets the default color.
        ''' </summary>
        Public Property StatusStripDefaultColor() As Color Implements IMetroSuiteTheme.StatusStripDefaultColor

        ''' <summary>
        ''' Gets or sets the fore color.
        ''' </summary>
        Public Property StatusStripForeColor() As Color Implements IMetroSuiteTheme.StatusStripForeColor

        ''' <summary>
        ''' Gets or sets the color of the border.
        ''' </summary>
        Public Property SwitchBorderColor() As Color Implements IMetroSuiteTheme.SwitchBorderColor

        ''' <summary>
        ''' Gets or sets the color of the check.
        ''' </summary>
        Public Property SwitchCheckColor() As Color Implements IMetroSuiteTheme.SwitchCheckColor

        ''' <summary>
        ''' Gets or sets the default color.
        ''' </summary>
        Public Property SwitchDefaultColor() As Color Implements IMetroSuiteTheme.SwitchDefaultColor

        ''' <summary>
        ''' Gets or sets the color of the hover.
        ''' </summary>
        Public Property SwitchHoverColor() As Color Implements IMetroSuiteTheme.SwitchHoverColor

        ''' <summary>
        ''' Gets or sets the color of the switch.
        ''' </summary>
        Public Property SwitchSwitchColor() As Color Implements IMetroSuiteTheme.SwitchSwitchColor

        ''' <summary>
        ''' Gets or sets the color of the border.
        ''' </summary>
        Public Property TabBorderColor() As Color Implements IMetroSuiteTheme.TabBorderColor

        ''' <summary>
        ''' Gets or sets the color of the hover border.
        ''' </summary>
        Public Property TabHoverBorderColor() As Color Implements IMetroSuiteTheme.TabHoverBorderColor

        ''' <summary>
        ''' Gets or sets the color of the hover.
        ''' </summary>
        Public Property TabHoverColor() As Color Implements IMetroSuiteTheme.TabHoverColor

        ''' <summary>
        ''' Gets or sets the color of the item.
        ''' </summary>
        Public Property TabItemColor() As Color Implements IMetroSuiteTheme.TabItemColor

        ''' <summary>
        ''' Gets or sets the color of the item fore.
        ''' </summary>
        Public Property TabItemForeColor() As Color Implements IMetroSuiteTheme.TabItemForeColor

        ''' <summary>
        ''' Gets or sets the color of the selected border.
        ''' </summary>
        Public Property TabSelectedBorderColor() As Color Implements IMetroSuiteTheme.TabSelectedBorderColor

        ''' <summary>
        ''' Gets or sets the color of the selected fore.
        ''' </summary>
        Public Property TabSelectedForeColor() As Color Implements IMetroSuiteTheme.TabSelectedForeColor

        ''' <summary>
        ''' Gets or sets the color of the selected item.
        ''' </summary>
        Public Property TabSelectedItemColor() As Color Implements IMetroSuiteTheme.TabSelectedItemColor

        ''' <summary>
        ''' Gets or sets the color of the selected item line.
        ''' </summary>
        Public Property TabSelectedItemLineColor() As Color Implements IMetroSuiteTheme.TabSelectedItemLineColor

        ''' <summary>
        ''' Gets or sets the color of the circle.
        ''' </summary>
        Public Property TaskCircleColor() As Color Implements IMetroSuiteTheme.TaskCircleColor

        ''' <summary>
        ''' Gets or sets the color of the finished.
        ''' </summary>
        Public Property TaskFinishedColor() As Color Implements IMetroSuiteTheme.TaskFinishedColor

        ''' <summary>
        ''' Gets or sets the color of the hover.
        ''' </summary>
        Public Property TaskHoverColor() As Color Implements IMetroSuiteTheme.TaskHoverColor

        ''' <summary>
        ''' Gets or sets the color of the line.
        ''' </summary>
        Public Property TaskLineColor() As Color Implements IMetroSuiteTheme.TaskLineColor

        ''' <summary>
        ''' Gets or sets the color of the border.
        ''' </summary>
        Public Property TextboxBorderColor() As Color Implements IMetroSuiteTheme.TextboxBorderColor

        ''' <summary>
        ''' Gets or sets the color of the default.
        ''' </summary>
        Public Property TextboxDefaultColor() As Color Implements IMetroSuiteTheme.TextboxDefaultColor

        ''' <summary>
        ''' Gets or sets the color of the disabled.
        ''' </summary>
        Public Property TextboxDisabledColor() As Color Implements IMetroSuiteTheme.TextboxDisabledColor

        ''' <summary>
        ''' Gets or sets the fore color.
        ''' </summary>
        Public Property TextboxForeColor() As Color Implements IMetroSuiteTheme.TextboxForeColor

        ''' <summary>
        ''' Gets or sets the color of the hover.
        ''' </summary>
        Public Property TextboxHoverColor() As Color Implements IMetroSuiteTheme.TextboxHoverColor

        ''' <summary>
        ''' Gets or sets the color of the border.
        ''' </summary>
        Public Property TrackbarBorderColor() As Color Implements IMetroSuiteTheme.TrackbarBorderColor

        ''' <summary>
        ''' Gets or sets the color of the gradient.
        ''' </summary>
        Public Property TrackbarGradientColor() As Color Implements IMetroSuiteTheme.TrackbarGradientColor

        ''' <summary>
        ''' Gets or sets the color of the hover.
        ''' </summary>
        Public Property TrackbarHoverColor() As Color Implements IMetroSuiteTheme.TrackbarHoverColor

        ''' <summary>
        ''' Gets or sets the color of the left.
        ''' </summary>
        Public Property TrackbarLeftColor() As Color Implements IMetroSuiteTheme.TrackbarLeftColor

        ''' <summary>
        ''' Gets or sets the color of the region.
        ''' </summary>
        Public Property TrackbarRegionColor() As Color Implements IMetroSuiteTheme.TrackbarRegionColor

        ''' <summary>
        ''' Gets or sets the color of the right.
        ''' </summary>
        Public Property TrackbarRightColor() As Color Implements IMetroSuiteTheme.TrackbarRightColor

        ''' <summary>
        ''' Gets or sets the color of the slider.
        ''' </summary>
        Public Property TrackbarSliderColor() As Color Implements IMetroSuiteTheme.TrackbarSliderColor
#End Region
    End Class
End Namespace
