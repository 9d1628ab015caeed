' Stand-in for MetroSuite.MetroDatagridView: a DataGridView with the MetroSuite gradient colour members.
Public Class MetroDatagridView
    Inherits DataGridView

    ''' <summary>
    ''' Only stored here; MetroSuite's grid paints these gradients.
    ''' </summary>
    Public Property Style As Design.Style
    Public Property BackgroundColorBegin As Color
    Public Property BackgroundColorEnd As Color
    Public Property CellMainBackColorBegin As Color
    Public Property CellMainBackColorEnd As Color
    Public Property CellSecondaryBackColorBegin As Color
    Public Property CellSecondaryBackColorEnd As Color
    Public Property CellSelectionColorBegin As Color
    Public Property CellSelectionColorEnd As Color
    Public Property HeaderColumnEnd As Color
    Public Property HeaderColumnsBegin As Color
    Public Property HeaderRowBegin As Color
    Public Property HeaderRowEnd As Color
End Class
