Namespace Design
    ''' <summary>
    ''' The colour scheme of a control. The order matches MetroSuite.Design.Style, since the themes
    ''' assign Design.Style.Custom to the Style of MetroSuite controls.
    ''' </summary>
    Public Enum Style
        Light
        Dark
        Custom
    End Enum
End Namespace
