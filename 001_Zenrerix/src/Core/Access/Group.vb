Namespace Core.Access

    ''' <summary>
    ''' A group (block) of the complex. Group 1 is the complex itself.
    ''' </summary>
    Public Class Group
        Public Property Id As Integer
        Public Property Name As String = ""
    End Class

End Namespace
