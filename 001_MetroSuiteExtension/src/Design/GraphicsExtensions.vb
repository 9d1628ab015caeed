Imports System.Drawing.Drawing2D
Imports System.Runtime.CompilerServices

Namespace Design
    ''' <summary>
    ''' Fills and outlines rectangles whose chosen corners are rounded with the radius curve.
    ''' </summary>
    Public Module GraphicsExtensions
        ''' <summary>
        ''' Fills the shape built by RoundedPath. The temporary path is disposed after the fill, but
        ''' the brush is not, so the caller still owns it.
        ''' </summary>
        <Extension()>
        Public Sub FillRoundedPath(ByVal g As Graphics, ByVal brush As Brush, ByVal rect As Rectangle, ByVal curve As Integer,
                                   ByVal topLeft As Boolean, ByVal topRight As Boolean, ByVal bottomRight As Boolean, ByVal bottomLeft As Boolean)
            Using path As GraphicsPath = RoundedPath(rect, curve, topLeft, topRight, bottomRight, bottomLeft)
                g.FillPath(brush, path)
            End Using
        End Sub

        ''' <summary>
        ''' Strokes the same outline that FillRoundedPath fills, so the same arguments give a border
        ''' that lies on the filled shape.
        ''' </summary>
        <Extension()>
        Public Sub DrawRoundedPath(ByVal g As Graphics, ByVal pen As Pen, ByVal rect As Rectangle, ByVal curve As Integer,
                                   ByVal topLeft As Boolean, ByVal topRight As Boolean, ByVal bottomRight As Boolean, ByVal bottomLeft As Boolean)
            Using path As GraphicsPath = RoundedPath(rect, curve, topLeft, topRight, bottomRight, bottomLeft)
                g.DrawPath(pen, path)
            End Using
        End Sub

        ''' <summary>
        ''' Builds one closed figure clockwise from the top left. Each corner chosen for rounding
        ''' becomes a quarter arc in a square of side 2 × curve, set inside the rectangle's corner.
        ''' Each other corner becomes a zero-length line at the exact corner point, so the straight
        ''' edges meet there. Example: rect (0,0,100,40) with curve 5 gives d = 10, and the
        ''' top-right arc fills (90,0,10,10), sweeping from 270° to 360°.
        ''' </summary>
        Private Function RoundedPath(ByVal rect As Rectangle, ByVal curve As Integer,
                                     ByVal topLeft As Boolean, ByVal topRight As Boolean, ByVal bottomRight As Boolean, ByVal bottomLeft As Boolean) As GraphicsPath
            Dim d As Integer = curve * 2
            Dim path As New GraphicsPath()
            ' A curve of 0 or less makes d zero or negative, so every corner takes the square
            ' branch, even one asked to be rounded.
            If topLeft AndAlso d > 0 Then path.AddArc(rect.X, rect.Y, d, d, 180, 90) Else path.AddLine(rect.X, rect.Y, rect.X, rect.Y)
            If topRight AndAlso d > 0 Then path.AddArc(rect.Right - d, rect.Y, d, d, 270, 90) Else path.AddLine(rect.Right, rect.Y, rect.Right, rect.Y)
            If bottomRight AndAlso d > 0 Then path.AddArc(rect.Right - d, rect.Bottom - d, d, d, 0, 90) Else path.AddLine(rect.Right, rect.Bottom, rect.Right, rect.Bottom)
            If bottomLeft AndAlso d > 0 Then path.AddArc(rect.X, rect.Bottom - d, d, d, 90, 90) Else path.AddLine(rect.X, rect.Bottom, rect.X, rect.Bottom)
            ' Consecutive segments are joined automatically. CloseFigure adds the last edge, from
            ' the bottom-left corner back up to the top-left start.
            path.CloseFigure()
            Return path
        End Function
    End Module
End Namespace
