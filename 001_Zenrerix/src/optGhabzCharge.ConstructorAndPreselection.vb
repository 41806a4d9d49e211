' Initializes designer components and holds a loading flag, initially true, plus two public
' preselection fields defaulting to zero and empty.
Partial Public Class optGhabzCharge
    Private LoadingSettings As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    Public preselectedperson As Int32 = 0
    Public preselectedunit As String = ""
End Class
