''' <summary>
''' The forms and controls the program opens that the first commit lacked.
''' </summary>
Public Class FormsTests

    ' The help buttons open these forms, which show their text from their own resources.
    <Fact>
    Public Sub HelpFormsShowTheirText()
        Using help As New Zenrerix.hlpHelp(), law As New Zenrerix.hlpLaw()
            Assert.Equal("راهنمای گام به گام", help.Controls("Label1").Text)
            Assert.Equal("قانون هزینه های ساختمان", law.Controls("Label1").Text)
        End Using
    End Sub

End Class
