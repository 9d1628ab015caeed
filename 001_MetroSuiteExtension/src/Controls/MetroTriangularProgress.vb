' Draws progress as two triangles sharing the bottom edge. The first is a full-height background
' triangle in DefaultColor with a BorderColor outline. The second is a progress triangle whose
' apex height follows Value divided by Maximum, filled with a gradient from ProgressColor to
' GradientColor. The Value setter caps at Maximum and raises ProgressChanged when it stores a
' change. The Style setter rewrites the color fields together for Light or Dark and repaints once.
Imports MetroSuite.Extension.Design
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace Controls
<DefaultEvent("ProgressChanged"), DesignerCategory("Code")>
<Description("Ein dreieckiges Steuerelement zum Anzeigen von Fortschritt."), ToolboxBitmap(GetType(MetroTriangularProgress))>
Public Class MetroTriangularProgress
    Inherits Control

#Region "Field Declarations"
    ''' <summary>
    ''' These starting colors equal what the Style setter assigns for Light, the default style,
    ''' including GradientColor derived from AccentBlue with the same -0.2 factor.
    ''' </summary>
    Private _ProgressColor As Color = MetroColors.AccentBlue
    Private _DefaultColor As Color = MetroColors.LightDefault
    Private _GradientColor As Color = MetroColors.ChangeColorBrightness(MetroColors.AccentBlue, -0.2)
    Private _BorderColor As Color = MetroColors.LightBorder
    Private _Style As Style = Style.Light
    Private _UseGradient As Boolean = True
    Private _Value As Integer = 50
    Private _Maximum As Integer = 100
#End Region

#Region "Constructor"
    Public Sub New()
        MyBase.New()
        Font = New System.Drawing.Font("Segoe UI", 9.0!)
        ' ResizeRedraw is needed because every triangle coordinate comes from Width and Height, so
        ' a resize must repaint the whole shape. Double buffering with all painting in WM_PAINT
        ' avoids flicker between the background and progress passes, and UpdateStyles applies the
        ' new flags.
        SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
        UpdateStyles()
    End Sub
#End Region

#Region "Hidden Properties"
    ''' <summary>
    ''' These Overloads auto-properties hide the inherited members from the designer and
    ''' IntelliSense and store only into their own backing fields, so assigning them through a
    ''' MetroTriangularProgress reference leaves the base Control's values unchanged.
    ''' </summary>
    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
    Public Overloads Property RightToLeft As RightToLeft

    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
    Public Overloads Property BackgroundImage As Image

    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
    Public Overloads Property BackgroundImageLayout As ImageLayout

    <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
    Public Overloads Property ContextMenuStrip As ContextMenuStrip
#End Region

#Region "Properties"
    ''' <summary>
    ''' Legt die Standart eigabe der <see cref="T:MetroSuite.Extension.Design.MetroColors">Farbe</see> <see cref="T:System.Drawing.Color">Color</see> für das Steuerelement fest.
    ''' </summary>
    ''' <value>Annahmewert für <see cref="T:System.Drawing.Color">Color</see></value>
    <Category("Appearance"),
    Description("Die Standardfarbe des Steuerelements.")>
    Public Property DefaultColor() As Color
        Get
            Return _DefaultColor
        End Get
        Set(value As Color)
            If value <> _DefaultColor Then
                _DefaultColor = value
                Invalidate()
            End If
        End Set
    End Property

    <Category("Appearance"),
    Description("Die Verlaufsfarbe des Steuerelements.")>
    Public Property GradientColor() As Color
        Get
            Return _GradientColor
        End Get
        Set(value As Color)
            If value <> _GradientColor Then
                _GradientColor = value
                Invalidate()
            End If
        End Set
    End Property

    <Category("Appearance"),
    Description("Die Umrandungsfarbe des Steuerelements.")>
    Public Property BorderColor() As Color
        Get
            Return _BorderColor
        End Get
        Set(value As Color)
            If value <> _BorderColor Then
                _BorderColor = value
                Invalidate()
            End If
        End Set
    End Property

    <Category("Appearance"),
    Description("Die Fortschrittsfarbe des Steuerelements.")>
    Public Property ProgressColor() As Color
        Get
            Return _ProgressColor
        End Get
        Set(v As Color)
            If v <> _ProgressColor Then
                _ProgressColor = v
                Invalidate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Legt den <see cref="T:MetroSuite.Extension.Design.Style">Stil</see> <see cref="T:MetroSuite.Extension.Design.Style">Style</see> fest, der für den Steuerelementwert angezeigt werden kann.
    ''' </summary>
    ''' <value>Annahmewert für <see cref="T:MetroSuite.Extension.Design.Style">Style</see></value>
    <Description("Das Farbschema des Steuerelements."),
    Category("Appearance"),
    Browsable(True),
    DefaultValue(Style.Light),
    RefreshProperties(RefreshProperties.All)>
    Public Property Style() As Style
        Get
            Return _Style
        End Get
        Set(v As Style)
            If v <> _Style Then
                _Style = v
                ' The branches write the backing fields directly instead of the public properties,
                ' so only the single Invalidate below runs. Both styles share ProgressColor and
                ' BorderColor and differ only in DefaultColor and ForeColor.
                Select Case v
                    Case Style.Light
                        _ProgressColor = MetroColors.AccentBlue
                        _BorderColor = MetroColors.LightBorder
                        _DefaultColor = MetroColors.LightDefault
                        ' In each branch GradientColor is recomputed from the new ProgressColor,
                        ' so a custom GradientColor set earlier is replaced by a style switch.
                        _GradientColor = MetroColors.ChangeColorBrightness(_ProgressColor, -0.2)
                        ForeColor = MetroColors.LightFont
                    Case Style.Dark
                        _ProgressColor = MetroColors.AccentBlue
                        _BorderColor = MetroColors.LightBorder
                        _DefaultColor = MetroColors.DarkDefault
                        _GradientColor = MetroColors.ChangeColorBrightness(_ProgressColor, -0.2)
                        ForeColor = MetroColors.DarkFont
                    Case Else
                        ' A Style value other than Light or Dark leaves the colors as they are and
                        ' switches AutoStyle off.
                        _AutoStyle = False
                End Select

                Invalidate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Legt den hoechsten Wert fest, für den der Fortschrittanzeiger verwendet wird.
    ''' </summary>
    ''' <value>Annahmewert ist der Standardwert 100.</value>
    <Description("Der Maximumwert der Komponente. a"),
    Category("Data"),
    DefaultValue(100)>
    Public Property Maximum() As Integer
        Get
            Return _Maximum
        End Get
        Set(v As Integer)
            If v <> _Maximum Then
                _Maximum = v
                ' Lowering Maximum below Value pulls Value down by writing the field directly, so
                ' ProgressChanged is not raised for this change.
                If _Value > _Maximum Then _Value = _Maximum
                Invalidate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Legt den aktuellen Wert der Fortschrittanzeige fest.
    ''' </summary>
    ''' <value>Annahmewert ist der Standardwert 50.</value>
    <Description("Der aktulle Wert der Komponente."),
    Category("Data"),
    DefaultValue(50)>
    Public Property Value() As Integer
        Get
            Return _Value
        End Get
        Set(v As Integer)
            If v <> _Value Then
                ' Values above Maximum are stored as Maximum. The change check compares the
                ' incoming v, so setting 150 with Maximum 100 while Value is already 100 still
                ' raises ProgressChanged with 100.
                If v > _Maximum Then
                    _Value = _Maximum
                Else
                    _Value = v

                End If

                RaiseEvent ProgressChanged(Me, _Value)
                Invalidate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Gibt den Standardverlauf
    ''' </summary>
    ''' <value>Annahmewert ist True</value>
    <Description("Gibt an, ob für die Darstellung des Fortschritts ein linearer Verlauf verwendet werden soll."),
    Category("Appearance"),
    DefaultValue(True)>
    Public Property UseGradient() As Boolean
        Get
            Return _UseGradient
        End Get
        Set(v As Boolean)
            If v <> _UseGradient Then
                _UseGradient = v
                Invalidate()
            End If
        End Set
    End Property
#End Region

#Region "Events"
    ''' <summary>
    ''' Tritt nach der Änderung des Wertes des Steuerelements auf.
    ''' </summary>
    ''' <param name="sender">Liefert das Objekt das das Ereignis ausgelöst hat.</param>
    ''' <param name="Value">Liefert den aktuellen Wert des Objektes.</param>
    Public Event ProgressChanged(ByVal sender As Object, ByVal Value As Integer)
#End Region

#Region "Painting"
    ''' <summary>
    ''' Paints the MetroTriangularProgress control.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        ' The apex height in pixels scales Height-2 by the Value/Maximum ratio and adds 2, with
        ' Maximum 0 treated as ratio 0. For Height 50, Value 50 and Maximum 100 this gives
        ' CInt(0.5*48)+2 = 26, and at Value 100 it gives the full 50.
        Dim fHeight As Integer = CInt(If(_Maximum = 0, 0, _Value / _Maximum) * (Height - 2)) + 2
        ' The progress triangle shares the background's base corners and puts its apex at y =
        ' Height - fHeight. That is 24 in the example above, 0 at full progress (matching the
        ' background apex), and Height-2 at Value 0, one pixel above the base line.
        Dim vPoints As Point() = New Point() {New Point(0, Height - 1), New Point(CInt(Width / 2), Height - fHeight), New Point(Width, Height - 1)}
        g.SmoothingMode = SmoothingMode.AntiAlias

        Using p As New Pen(_BorderColor)
            Using s As New SolidBrush(_DefaultColor)
                ' The background triangle spans the full height with its apex at the top center;
                ' it is filled before being outlined so the outline stays visible.
                g.FillPolygon(s, New Point() {New Point(0, Height - 1), New Point(CInt(Width / 2), 0), New Point(Width, Height - 1)})
            End Using

            g.DrawPolygon(p, New Point() {New Point(0, Height - 1), New Point(CInt(Width / 2), 0), New Point(Width, Height - 1)})
        End Using

        ' The gradient runs vertically from the base center at y=Height, in ProgressColor, to the
        ' progress apex in GradientColor. Since fHeight is at least 2 for non-negative values,
        ' these two points stay apart. With UseGradient off, both colors are ProgressColor, giving
        ' a solid fill through the same brush.
        Using mFrame As New LinearGradientBrush(New Point(CInt(Width / 2), Height), vPoints(1), _ProgressColor, If(_UseGradient, _GradientColor, _ProgressColor))
            ' The progress triangle is filled after the outline, so it paints over the outline
            ' along the shared base.
            g.FillPolygon(mFrame, vPoints)
        End Using

        MyBase.OnPaint(e)
    End Sub
#End Region

#Region "Extender"
    ''' <summary>
    ''' Gibt an, das auf eine Stilveränderung der Basisform automatisch reagiert werden soll.
    ''' </summary>
    <Description("Gibt an, ob auf eine Stilveränderung der Basisform automatisch reagiert werden soll."),
    DefaultValue(True),
    Category("Appearance")>
    Public Property AutoStyle() As Boolean
        Get
            Return _AutoStyle
        End Get
        Set(v As Boolean)
            If Not _AutoStyle = v Then
                _AutoStyle = v
                Invalidate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The field is declared after the AutoStyle property and starts as True. Within this class it
    ''' changes only through the AutoStyle setter, or when the Style setter receives a value other
    ''' than Light or Dark.
    ''' </summary>
    Private _AutoStyle As Boolean = True
#End Region

End Class
End Namespace
