''' <summary>
''' Plain holders, each with two integer lists for dues or cost selections; the lists start as
''' Nothing until assigned.
''' </summary>
Public Class MultiDuesKindSelectedItems
    Public SelectedDuesTypes As List(Of Integer)
    Public SelectedDuesKinds As List(Of Integer)
End Class

Public Class MultiCostKindSelectedItems
    Public SelectedCostTypes As List(Of Integer)
    Public SelectedCostKinds As List(Of Integer)
End Class
