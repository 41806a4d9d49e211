Namespace Core

    ''' <summary>
    ''' A whole number in Persian words, e.g. 1250 gives "یک هزار و دویست و پنجاه".
    ''' </summary>
    Public Class HumanReadableInteger

        ''' <summary>
        ''' Ones covers 0 to 19 because the teens have their own words, and its empty first entry
        ''' means a units digit of 0 adds nothing.
        ''' </summary>
        Private Shared ReadOnly Ones() As String = {"", "یک", "دو", "سه", "چهار", "پنج", "شش", "هفت", "هشت", "نه", "ده", "یازده", "دوازده", "سیزده", "چهارده", "پانزده", "شانزده", "هفده", "هجده", "نوزده"}
        Private Shared ReadOnly Tens() As String = {"", "", "بیست", "سی", "چهل", "پنجاه", "شصت", "هفتاد", "هشتاد", "نود"}
        Private Shared ReadOnly Hundreds() As String = {"", "صد", "دویست", "سیصد", "چهارصد", "پانصد", "ششصد", "هفتصد", "هشتصد", "نهصد"}
        ''' <summary>
        ''' Scales is indexed by how many three-digit groups lie below a group; each has a leading
        ''' space so it sits after the group's words.
        ''' </summary>
        Private Shared ReadOnly Scales() As String = {"", " هزار", " میلیون", " میلیارد", " تریلیون"}

        ''' <summary>
        ''' The number in words of the language; Persian is the one the program uses.
        ''' </summary>
        Public Shared Function NumberToString(ByVal number As Long, ByVal language As Language) As String
            If number = 0 Then Return "صفر"
            ' A negative number is written as the word for minus before the words of its absolute
            ' value.
            If number < 0 Then Return "منفی " & NumberToString(-number, language)
            Dim parts As New List(Of String)
            Dim scale As Integer = 0
            ' Takes three digits at a time from the right and skips zero groups, so 2,005,030
            ' gives the groups 30, 5 and 2 and reads "دو میلیون و پنج هزار و سی".
            While number > 0
                Dim group As Integer = CInt(number Mod 1000)
                If group > 0 Then parts.Insert(0, GroupToString(group) & Scales(scale))
                number \= 1000
                scale += 1
            End While
            Return String.Join(" و ", parts)
        End Function

        ' A number from 1 to 999 in words.
        Private Shared Function GroupToString(ByVal group As Integer) As String
            Dim words As New List(Of String)
            If group >= 100 Then words.Add(Hundreds(group \ 100))
            Dim rest As Integer = group Mod 100
            ' From 20 up, the tens word comes first with a nonzero units word after it (45 is
            ' Tens(4) and Ones(5)); below 20, Ones alone covers it.
            If rest >= 20 Then
                words.Add(Tens(rest \ 10))
                If rest Mod 10 > 0 Then words.Add(Ones(rest Mod 10))
            ElseIf rest > 0 Then
                words.Add(Ones(rest))
            End If
            Return String.Join(" و ", words)
        End Function

    End Class

End Namespace
