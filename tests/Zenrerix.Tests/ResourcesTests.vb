Imports System.Drawing
Imports System.Globalization
Imports System.Resources

Public Class ResourcesTests

    ' Each form reads its designer values through ComponentResourceManager(GetType(form)), so every
    ' embedded set must open under its class's name and give back each value it holds: images as
    ' images, texts as texts.
    <Fact>
    Public Sub EveryResourceSetOpensAndGivesBackItsValues()
        Dim program = GetType(Global.Zenrerix.PersonListScheme).Assembly
        Dim names = program.GetManifestResourceNames()
        Assert.Contains("Zenrerix.optReceivedLoan.resources", names)
        For Each name In names
            Dim manager As New ResourceManager(name.Substring(0, name.Length - ".resources".Length), program)
            For Each entry As DictionaryEntry In manager.GetResourceSet(CultureInfo.InvariantCulture, True, True)
                If CStr(entry.Key).EndsWith(".Image") Then Assert.IsAssignableFrom(Of Image)(entry.Value)
            Next
        Next
        Dim issuedCheques As New ResourceManager("Zenrerix.optIssuedCheques", program)
        Assert.Equal("ChequeDate", issuedCheques.GetString("colChequeDate.FieldName"))
    End Sub

End Class
