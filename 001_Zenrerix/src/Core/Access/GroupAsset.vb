Namespace Core.Access

    ''' <summary>
    ''' An asset of a group: its type, count, fund flag and low-stock threshold; when recorded, the
    ''' date, the person it came from and the serial and number of a single item.
    ''' </summary>
    Public Class GroupAsset
        Public Property Id As Integer
        Public Property AssetTypeId As Integer
        Public Property AssetTypeTitle As String
        Public Property GroupId As Integer
        Public Property Count As Double
        Public Property Description As String
        Public Property IsFund As Boolean
        Public Property StockThresholdAlarm As Double
        Public Property ActionDate As String
        Public Property PersonId As Integer
        Public Property Serial As String
        Public Property Number As String
    End Class

End Namespace
