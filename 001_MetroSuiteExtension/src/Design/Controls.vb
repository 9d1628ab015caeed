Namespace Design
    Public NotInheritable Class Controls
        ''' <summary>
        ''' Every control below the parent: its children, their children, and so on.
        ''' </summary>
        Public Shared Function FindAllChildren(ByVal parent As Control) As List(Of Control)
            Dim children As New List(Of Control)
            For Each child As Control In parent.Controls
                children.Add(child)
                children.AddRange(FindAllChildren(child))
            Next
            Return children
        End Function
    End Class
End Namespace
