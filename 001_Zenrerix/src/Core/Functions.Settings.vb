Namespace Core

    Partial Public Class Functions

        ''' <summary>
        ''' The stored value of a setting, or defaultValue while none is stored.
        ''' </summary>
        Public Shared Function getSettingValue(ByVal key As String, ByVal defaultValue As String) As String
            Return A.l.SettingValue(key, defaultValue)
        End Function

    End Class

End Namespace
