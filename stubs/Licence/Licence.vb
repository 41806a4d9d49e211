' Stand-in for the program's licence check, whose code is missing: it always refuses, as for a copy
' that is not activated. It holds no key and lets nothing pass.

Public Module modCommon

    Public Enum EKargah
        Ghesmat
    End Enum

End Module

Public Module modKaryabi

    ''' <summary>
    ''' The licence found for the workshop: none, so always empty.
    ''' </summary>
    Public Function hiwkashfvjvn(ByVal kargah As modCommon.EKargah) As String
        Return ""
    End Function

    ''' <summary>
    ''' Checks that this copy may run: it is not activated, so this always throws.
    ''' </summary>
    Public Sub checkbeforerun()
        Throw New ApplicationException("این نسخه از نرم افزار فعال نشده است.")
    End Sub

End Module
