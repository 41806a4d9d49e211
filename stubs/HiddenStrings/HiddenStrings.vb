' Stand-in for the program's hidden string tables (A.i.hh and its kin). The real tables hide the
' program's texts, messages, keys and column names behind numbers and short names. This stand-in
' decodes nothing and holds no text: it gives back a token made only from the key ("#" and the
' key), so that equal keys stay equal and the code's comparisons keep working.
Namespace Global.A

    Public Class i
        Public Shared Function hh(ByVal n As Integer) As String
            Return "#" & n
        End Function
    End Class

    ''' <summary>
    ''' The keyed table: its keys are names, not numbers.
    ''' </summary>
    Public Class StrReg
        Public Shared Function GetReg(ByVal key As String) As String
            Return "#" & key
        End Function
    End Class

    Public Class StrObj
        Public Shared Function GetObj(ByVal key As String) As Object
            Return StrReg.GetReg(key)
        End Function
    End Class

End Namespace

' The names other files give the same tables.
Namespace Configuration
    Friend Class i : Inherits Global.A.i : End Class
End Namespace

Friend Class _msg : Inherits Global.A.i : End Class

''' <summary>
''' acfg1 also holds the connection (acfg1.ConnectionString), which the shared plumbing adds.
''' </summary>
Partial Friend Class acfg1 : Inherits Global.A.i : End Class

''' <summary>
''' rptSMSList.LoadAndClosing reads named messages from Msg as well; they belong to another piece of this class.
''' </summary>
Partial Friend Class msg
    Public Shared Function Text(ByVal n As Integer) As String
        Return A.i.hh(n)
    End Function
End Class

Friend Class AppStrings
    Public Shared Function GetString(ByVal n As Integer) As String
        Return A.i.hh(n)
    End Function
    Public Shared Function GetText(ByVal n As Integer) As String
        Return A.i.hh(n)
    End Function
End Class

Friend Class StringResources : Inherits AppStrings : End Class

Friend Class Translate
    Public Shared Function Msg(ByVal n As Integer) As String
        Return A.i.hh(n)
    End Function
End Class

Friend Class L10N
    Public Shared Function Translate(ByVal key As String) As String
        Return A.StrReg.GetReg(key)
    End Function
End Class

Friend Module HiddenStrings
    Public Function GetString(ByVal n As Integer) As String
        Return A.i.hh(n)
    End Function
    Public Function LoadString(ByVal n As Integer) As String
        Return A.i.hh(n)
    End Function
    Public ReadOnly fa1811 As String = A.i.hh(1811), fa1922 As String = A.i.hh(1922), fa1927 As String = A.i.hh(1927)
End Module

''' <summary>
''' The same table under three-letter names; each gives the token of its own name.
''' </summary>
Friend NotInheritable Class trans
    Public Shared ReadOnly aaa As String = A.StrReg.GetReg(NameOf(aaa)), aad As String = A.StrReg.GetReg(NameOf(aad)), aak As String = A.StrReg.GetReg(NameOf(aak)), aco As String = A.StrReg.GetReg(NameOf(aco)), adm As String = A.StrReg.GetReg(NameOf(adm))
    Public Shared ReadOnly ahj As String = A.StrReg.GetReg(NameOf(ahj)), bjj As String = A.StrReg.GetReg(NameOf(bjj)), bjk As String = A.StrReg.GetReg(NameOf(bjk)), bmk As String = A.StrReg.GetReg(NameOf(bmk)), bof As String = A.StrReg.GetReg(NameOf(bof))
    Public Shared ReadOnly brs As String = A.StrReg.GetReg(NameOf(brs)), csh As String = A.StrReg.GetReg(NameOf(csh)), dt As String = A.StrReg.GetReg(NameOf(dt)), faz As String = A.StrReg.GetReg(NameOf(faz)), fba As String = A.StrReg.GetReg(NameOf(fba))
    Public Shared ReadOnly fg As String = A.StrReg.GetReg(NameOf(fg)), gq As String = A.StrReg.GetReg(NameOf(gq)), hi As String = A.StrReg.GetReg(NameOf(hi)), hol As String = A.StrReg.GetReg(NameOf(hol)), ims As String = A.StrReg.GetReg(NameOf(ims))
    Public Shared ReadOnly jab As String = A.StrReg.GetReg(NameOf(jab)), jam As String = A.StrReg.GetReg(NameOf(jam)), jat As String = A.StrReg.GetReg(NameOf(jat)), jbe As String = A.StrReg.GetReg(NameOf(jbe)), jbh As String = A.StrReg.GetReg(NameOf(jbh))
    Public Shared ReadOnly jda As String = A.StrReg.GetReg(NameOf(jda)), jdq As String = A.StrReg.GetReg(NameOf(jdq)), jdt As String = A.StrReg.GetReg(NameOf(jdt)), jeb As String = A.StrReg.GetReg(NameOf(jeb)), jeu As String = A.StrReg.GetReg(NameOf(jeu))
    Public Shared ReadOnly jew As String = A.StrReg.GetReg(NameOf(jew)), jfo As String = A.StrReg.GetReg(NameOf(jfo)), jgj As String = A.StrReg.GetReg(NameOf(jgj)), jid As String = A.StrReg.GetReg(NameOf(jid)), jk As String = A.StrReg.GetReg(NameOf(jk))
    Public Shared ReadOnly js As String = A.StrReg.GetReg(NameOf(js)), kee As String = A.StrReg.GetReg(NameOf(kee)), kek As String = A.StrReg.GetReg(NameOf(kek)), kez As String = A.StrReg.GetReg(NameOf(kez)), kgv As String = A.StrReg.GetReg(NameOf(kgv))
    Public Shared ReadOnly kig As String = A.StrReg.GetReg(NameOf(kig)), kij As String = A.StrReg.GetReg(NameOf(kij)), lac As String = A.StrReg.GetReg(NameOf(lac)), lad As String = A.StrReg.GetReg(NameOf(lad)), lae As String = A.StrReg.GetReg(NameOf(lae))
    Public Shared ReadOnly lah As String = A.StrReg.GetReg(NameOf(lah)), lar As String = A.StrReg.GetReg(NameOf(lar)), lat As String = A.StrReg.GetReg(NameOf(lat)), lav As String = A.StrReg.GetReg(NameOf(lav)), lay As String = A.StrReg.GetReg(NameOf(lay))
    Public Shared ReadOnly laz As String = A.StrReg.GetReg(NameOf(laz)), lbm As String = A.StrReg.GetReg(NameOf(lbm)), lbt As String = A.StrReg.GetReg(NameOf(lbt)), lbu As String = A.StrReg.GetReg(NameOf(lbu)), lbv As String = A.StrReg.GetReg(NameOf(lbv))
    Public Shared ReadOnly lbw As String = A.StrReg.GetReg(NameOf(lbw)), lbx As String = A.StrReg.GetReg(NameOf(lbx)), lby As String = A.StrReg.GetReg(NameOf(lby)), lca As String = A.StrReg.GetReg(NameOf(lca)), lcc As String = A.StrReg.GetReg(NameOf(lcc))
    Public Shared ReadOnly lcf As String = A.StrReg.GetReg(NameOf(lcf)), lco As String = A.StrReg.GetReg(NameOf(lco)), lcq As String = A.StrReg.GetReg(NameOf(lcq)), lda As String = A.StrReg.GetReg(NameOf(lda)), ldb As String = A.StrReg.GetReg(NameOf(ldb))
    Public Shared ReadOnly ldc As String = A.StrReg.GetReg(NameOf(ldc)), lee As String = A.StrReg.GetReg(NameOf(lee)), lef As String = A.StrReg.GetReg(NameOf(lef)), lei As String = A.StrReg.GetReg(NameOf(lei)), lej As String = A.StrReg.GetReg(NameOf(lej))
    Public Shared ReadOnly lfm As String = A.StrReg.GetReg(NameOf(lfm)), lpz As String = A.StrReg.GetReg(NameOf(lpz)), lrb As String = A.StrReg.GetReg(NameOf(lrb)), lre As String = A.StrReg.GetReg(NameOf(lre)), max As String = A.StrReg.GetReg(NameOf(max))
    Public Shared ReadOnly mcf As String = A.StrReg.GetReg(NameOf(mcf)), md As String = A.StrReg.GetReg(NameOf(md)), mkv As String = A.StrReg.GetReg(NameOf(mkv)), mkx As String = A.StrReg.GetReg(NameOf(mkx)), mld As String = A.StrReg.GetReg(NameOf(mld))
    Public Shared ReadOnly mle As String = A.StrReg.GetReg(NameOf(mle)), mln As String = A.StrReg.GetReg(NameOf(mln)), mqb As String = A.StrReg.GetReg(NameOf(mqb)), nzy As String = A.StrReg.GetReg(NameOf(nzy)), nzz As String = A.StrReg.GetReg(NameOf(nzz))
    Public Shared ReadOnly tat As String = A.StrReg.GetReg(NameOf(tat)), tay As String = A.StrReg.GetReg(NameOf(tay))
End Class
