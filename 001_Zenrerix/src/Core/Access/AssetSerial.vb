Namespace Core.Access

    ''' <summary>
    ''' A single item of an asset, known by its serial and asset numbers.
    ''' </summary>
    Public Class AssetSerial
        Public Property Id As Integer
        Public Property SerialNumber As String
        Public Property AssetNumber As String
        Public Property Status As String
        Public Property Description As String
        Public Property InstallDate As String
        Public Property InstallPlace As String
        Public Property InitialValue As Double
        Public Property CurrentValue As Double
        Public Property WarrantyDate As String
    End Class

End Namespace
