' Draws a small rounded label. The shape is filled either solid with TagColor or with a hatch of
' EffectColor over TagColor, gets an optional BorderColor outline, and then shows the control's
' Text centered on top in ForeColor, optionally upper-cased. Each appearance property stores into
' a private field and calls Invalidate only when the value changes. OnPaint reads those fields on
' every repaint, so the fields are the only state shared between the setters and painting.
Imports MetroSuite.Extension.Design
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Namespace Controls
<Description("Ein Tag-Steuerelement im Metrostil um kurze Meldungen oder Status visual darzustellen."), ToolboxBitmap(GetType(MetroTag))>
<DefaultEvent("Click")>
<DesignerCategory("Code")>
Public Class MetroTag
    Inherits Control

#Region "Field Declarations"
    ''' <summary>
    ''' TagColor is the solid fill and, when hatching is on, the background color shown between the
    ''' EffectColor hatch lines.
    ''' </summary>
    Private _TagColor As Color = MetroColors.AccentBlue
    Private _EffectColor As Color = MetroColors.AccentDarkBlue
    Private _BorderColor As Color = MetroColors.AccentDarkBlue
    Private _DrawBorder As Boolean = True
    Private _DrawHatchEffect As Boolean = True
    Private _UpperText As Boolean = True
    Private _EffectStyle As HatchStyle = HatchStyle.LargeConfetti
    ''' <summary>
    ''' The rounding amount is handed unchanged to both the fill and the outline helpers, so the
    ''' border and fill corners stay matched.
    ''' </summary>
    Private _Curve As Integer = 5
#End Region

#Region "Constructor"
    ''' <summary>
    ''' The starting look is white bold 7-point text on a 75 by 20 pixel box, and each of these can
    ''' be overridden after construction.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ForeColor = Color.White
        Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Bold)
        Size = New Size(75, 20)
    End Sub
#End Region

#Region "Hidden Properties"
    ''' <summary>
    ''' These Overloads auto-properties shadow the inherited members by name and hide them from the
    ''' property grid and IntelliSense. Being auto-properties, they only store into their own
    ''' backing field, so setting one through a MetroTag reference does not reach the base Control
    ''' property, while a Control-typed reference still does.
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
    '''<summary>
    ''' Frontcolor of the MetroTag control.
    ''' </summary>
    <Category("Appearance"),
    Description("Die Hauptfarbe des MetroTags.")>
    Public Property TagColor() As Color
        Get
            Return _TagColor
        End Get
        Set(value As Color)
            ' The inequality check skips Invalidate when the color is unchanged, so assigning the
            ' same value again causes no repaint; the other setters below follow the same pattern.
            If value <> _TagColor Then
                _TagColor = value
                Invalidate()
            End If
        End Set
    End Property

    '''<summary>
    ''' Effectcolor of the MetroTag control.
    ''' </summary>
    <Category("Appearance"),
    Description("Die Effektfarbe des MetroTags wenn DrawHatchEffect True entspricht.")>
    Public Property EffectColor() As Color
        Get
            Return _EffectColor
        End Get
        Set(value As Color)
            If value <> _EffectColor Then
                _EffectColor = value
                Invalidate()
            End If
        End Set
    End Property

    '''<summary>
    ''' The color of the border.
    ''' </summary>
    <Category("Appearance"),
    Description("Die Farbe der Umrandung des MetroTags.")>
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

    '''<summary>
    ''' Should me draw the border of the MetroTag control?
    ''' </summary>
    <Category("Appearance"),
    Description("Legt fest, ob für das MetroTag eine Umrandung dargestellt werden soll."),
    DefaultValue(True)>
    Public Property DrawBorder As Boolean
        Get
            Return _DrawBorder
        End Get
        Set(v As Boolean)
            If Not v = _DrawBorder Then
                _DrawBorder = v
                Invalidate()
            End If
        End Set
    End Property

    '''<summary>
    ''' Should me draw hatch effect of the MetroTag control?
    ''' </summary>
    <Category("Appearance"),
    Description("Legt fest, ob für das MetroTag ein Hatcheffekt dargestellt werden soll. Der Effekt kann mittels der Eigenschaft EffectStyle gesetzt werden."),
    DefaultValue(True)>
    Public Property DrawHatchEffect As Boolean
        Get
            Return _DrawHatchEffect
        End Get
        Set(v As Boolean)
            If Not v = _DrawHatchEffect Then
                _DrawHatchEffect = v
                Invalidate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Convert text to uppercase fo the MetroTag control?
    ''' </summary>
    <Category("Behavior"),
    Description("Legt fest, ob der Text des MetroTags in Großbuchstaben umgewandelt werden soll."),
    DefaultValue(True)>
    Public Property UpperText As Boolean
        Get
            Return _UpperText
        End Get
        Set(v As Boolean)
            ' Changing the flag only repaints; Text itself is not modified, and the upper-casing
            ' happens at draw time in OnPaint.
            If Not v = _UpperText Then
                _UpperText = v
                Invalidate()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hatchstyle for the hatch effect of the MetroTag control.
    ''' </summary>
    <Category("Appearance"),
    Description("Legt den Effekt für die Darstellung bei DrawHatchEffect fest."),
    DefaultValue(35)>
    Public Property EffectStyle As HatchStyle
        Get
            Return _EffectStyle
        End Get
        Set(v As HatchStyle)
            If Not v = _EffectStyle Then
                _EffectStyle = v
                Invalidate()
            End If
        End Set
    End Property

    '''<summary>
    ''' Curve of Pixels for the rounded rectangle for the MetroTag control.
    ''' </summary>
    <Category("Appearance"),
    Description("Legt den Pixelwert für die Abrundung der Ecken fest."),
    DefaultValue(5)>
    Public Property Curve As Integer
        Get
            Return _Curve
        End Get
        Set(v As Integer)
            If Not v = _Curve Then
                _Curve = v
                Invalidate()
            End If
        End Set
    End Property
#End Region

#Region "Painting"
    ''' <summary>
    ''' Paints the MetroTag control.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim g As Graphics = e.Graphics
        g.SmoothingMode = SmoothingMode.AntiAlias

        ' The rectangle is one pixel narrower and shorter than the client area so the one-pixel
        ' outline's right and bottom edges stay visible; fill, outline and text all use this same
        ' rectangle.
        Dim vRect As New Rectangle(0, 0, Width - 1, Height - 1)

        ' mText starts out with TagColor for the solid fill and is later recolored for the text,
        ' so one brush serves both steps.
        Using mText As New SolidBrush(_TagColor),
            pTag As New Pen(_BorderColor)

            If _DrawHatchEffect Then
                ' HatchBrush paints the pattern lines in EffectColor over a TagColor background.
                Using bTag As New HatchBrush(_EffectStyle, _EffectColor, _TagColor)
                    g.FillRoundedPath(bTag, vRect, _Curve, True, True, True, True)
                End Using
            Else
                g.FillRoundedPath(mText, vRect, _Curve, True, True, True, True)
            End If

            ' The outline is drawn after the fill so it lies on top of the fill's edge, and the
            ' same Curve and corner flags keep its shape identical to the fill.
            If _DrawBorder = True Then g.DrawRoundedPath(pTag, vRect, _Curve, True, True, True, True)

            ' The recolor must come after the fill calls; moving it earlier would fill the tag in
            ' ForeColor.
            mText.Color = ForeColor

            Using vFormat As StringFormat = New StringFormat()
                vFormat.Alignment = StringAlignment.Center
                vFormat.LineAlignment = StringAlignment.Center
                ' Center Alignment and LineAlignment center the text both ways in vRect; ToUpper
                ' uses the current culture and converts only the drawn string.
                g.DrawString(If(_UpperText = True, Me.Text.ToUpper, Me.Text), Font, mText, vRect, vFormat)
            End Using
        End Using
        ' The base OnPaint is called last so Paint event handlers draw over the finished tag.
        MyBase.OnPaint(e)
    End Sub
#End Region

End Class
End Namespace
