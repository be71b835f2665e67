''' <summary>
''' Opens the rent and return forms and handles logging out. Closing the menu in any way closes both
''' of those forms and returns to a cleared LogIn.
''' </summary>
Public Class MainMenu

    Private Sub btnRentCar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRentCar.Click
        RentCar.Show()
    End Sub

    Private Sub btnReturnCar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturnCar.Click
        ReturnCar.Show()
    End Sub

    Private Sub btnLogOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogOut.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' LogIn was only hidden at sign-in, so showing it here brings back the same instance with its
    ''' fields emptied for the next user.
    ''' </summary>
    Private Sub MainMenu_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        RentCar.Close()
        ReturnCar.Close()
        LogIn.txtUsername.Clear()
        LogIn.txtPassword.Clear()
        LogIn.Show()
    End Sub
End Class
