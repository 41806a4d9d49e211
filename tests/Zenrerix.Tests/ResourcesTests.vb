Imports System.Reflection
Imports System.Resources
Imports System.Windows.Forms

Public Class ResourcesTests
    Inherits FormTest

    ' Each form and control of the program reads its designer values through
    ' ComponentResourceManager(GetType(form)) when it is made: none may lack one.
    <Fact>
    Public Sub EveryFormIsMadeWithItsResources()
        Dim program = GetType(Global.Zenrerix.PersonListScheme).Assembly
        Dim wanting As New List(Of String)
        ' Only concrete controls with a parameterless constructor are made, since
        ' Activator.CreateInstance(Type) needs one.
        For Each formType In program.GetTypes().Where(Function(t) GetType(Control).IsAssignableFrom(t) AndAlso Not t.IsAbstract AndAlso t.GetConstructor(Type.EmptyTypes) IsNot Nothing)
            Try
                ' Any message the constructor shows is answered, and the control is disposed at
                ' once.
                Dialogs.Answer(Sub() CType(Activator.CreateInstance(formType), Control).Dispose())
            Catch ex As TargetInvocationException
                Dim cause As Exception = ex
                While cause IsNot Nothing AndAlso Not TypeOf cause Is MissingManifestResourceException
                    cause = cause.InnerException
                End While
                If cause IsNot Nothing Then wanting.Add(formType.Name & ": " & cause.Message)
            End Try
        Next
        Assert.Empty(wanting)
    End Sub

End Class
