''' <summary>
''' Signs in through the real LogIn form using the seeded admin account and checks which form is
''' visible afterwards, whether a message appeared, and what logging out leaves behind.
''' </summary>
Public Class LogInTests
    Inherits FormTest

    <Fact>
    Public Sub RightUsernameAndPasswordHideLogInAndOpenMainMenu()
        Dim form As LogIn = Nothing
        ' With the right credentials no message appears; the seed script's admin has username and
        ' password "admin" and full name "Administrator".
        Assert.False(MessageShown(Sub() form = LogIn("admin", "admin")))
        Assert.False(form.Visible)
        Assert.NotNull(Shown(Of MainMenu)())
        Assert.Equal("Administrator", form.Processed_By)
    End Sub

    <Fact>
    Public Sub WrongPasswordShowsMessageAndStaysOnLogIn()
        Dim form As LogIn = Nothing
        Assert.True(MessageShown(Sub() form = LogIn("admin", "wrong")))
        Assert.True(form.Visible)
        Assert.Null(Shown(Of MainMenu)())
    End Sub

    <Fact>
    Public Sub EmptyFieldShowsMessageWithoutLookUp()
        ' A blank password and a blank username each show a message on their own.
        Assert.True(MessageShown(Sub() LogIn("admin", "")))
        Assert.True(MessageShown(Sub() LogIn("", "admin")))
        Assert.Null(Shown(Of MainMenu)())
    End Sub

    <Fact>
    Public Sub LogOutShowsLogInAgainWithFieldsEmptyAndClosesRentAndReturn()
        Dim form = LogIn("admin", "admin")
        ' Shown is called again on each line because the menu is looked up among the visible forms
        ' rather than kept in a variable.
        Shown(Of MainMenu)().btnRentCar.PerformClick()
        Shown(Of MainMenu)().btnReturnCar.PerformClick()
        Shown(Of MainMenu)().btnLogOut.PerformClick()
        Assert.Null(Shown(Of MainMenu)())
        Assert.Null(Shown(Of RentCar)())
        Assert.Null(Shown(Of ReturnCar)())
        ' LogIn comes back as the same hidden instance that the first sign-in returned.
        Assert.True(form.Visible)
        Assert.Equal("", form.txtUsername.Text)
        Assert.Equal("", form.txtPassword.Text)
    End Sub
End Class
