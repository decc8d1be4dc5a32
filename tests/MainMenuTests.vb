''' <summary>
''' Opens the main menu on a new database, checks the captions of its two buttons, and checks that
''' each one opens its register as a modal dialog, which the test closes at once.
''' </summary>
Public Class MainMenuTests

    <Fact>
    Public Sub ItsButtonsOpenTheTwoRegistersModally()
        NewDatabase()
        Using menu As New frmMAIN
            menu.Show()
            Assert.Equal("Automatico", menu.Controls("Button1").Text)
            Assert.Equal("Manuale", menu.Controls("Button2").Text)
            Assert.IsType(Of Form1)(OnDialog(menu.Controls("Button1"), Sub(register) register.Close()))
            Assert.IsType(Of Form2)(OnDialog(menu.Controls("Button2"), Sub(register) register.Close()))
        End Using
    End Sub
End Class
