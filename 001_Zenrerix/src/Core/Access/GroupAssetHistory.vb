Namespace Core.Access

    ''' <summary>
    ''' An action on an asset (its AssetActions name), on a date, of a count, with the person, the
    ''' cost and the serial it concerns (0 for none).
    ''' </summary>
    Public Class GroupAssetHistory
        Public Property Id As Integer
        Public Property AssetId As Integer
        Public Property Action As String
        Public Property ActionDate As String
        Public Property Count As Double
        Public Property PersonId As Integer
        Public Property CostId As Integer
        Public Property SerialId As Integer
    End Class

End Namespace
