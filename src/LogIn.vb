''' <summary>
''' Checks a typed username and password against the admin rows read into the form's dataset when it
''' first loads. On a match it records that admin's name, hides itself and shows MainMenu; otherwise
''' it stays open with a message.
''' </summary>
Public Class LogIn

    'The Full_Name of the admin who logged in; the records saved after it carry it as Processed_By.
    Friend Processed_By As String

    Private Sub LogIn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AdminTableAdapter.Fill(Me.AdminDataSet.Admin)
    End Sub

    Private Sub btnLogIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogIn.Click
        ' Either field left blank stops here, before any row is compared, so the user gets this
        ' message rather than the invalid-credentials one.
        If txtUsername.Text = "" Or txtPassword.Text = "" Then
            MessageBox.Show("Please enter both your username and your password.")
            Return
        End If
        ' Each admin row is tried in turn and the first row matching both values wins.
        For Each admin As AdminDataSet.AdminRow In AdminDataSet.Admin
            If admin.Username = txtUsername.Text And admin.Password = txtPassword.Text Then
                Processed_By = admin.Full_Name
                Me.Hide()
                MainMenu.Show()
                Return
            End If
        Next
        MessageBox.Show("Invalid username or password.")
    End Sub
End Class
