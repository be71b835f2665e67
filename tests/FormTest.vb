<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'Each test gets a fresh database made from src/CarRental.sql in a folder of its own,
'and drives the program's own forms (My.Forms) from LogIn on.
Public MustInherit Class FormTest
    Implements IDisposable

    ''' <summary>
    ''' A random name under the temp folder gives each test instance a separate database folder.
    ''' </summary>
    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        ' DataDirectory is set for the whole AppDomain, so the value is shared by every test, and
        ' tests must run one at a time.
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        ' The setup script is read from the test output folder and run against the new folder's
        ' database before any form is opened.
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CarRental.sql")))
    End Sub

    ''' <summary>
    ''' Opens a new connection on each call with the program's own connection string, so any setup
    ''' it runs is seen by the forms.
    ''' </summary>
    Protected Shared Sub Execute(sql As String, ParamArray parameters() As Mono.Data.Sqlite.SqliteParameter)
        Using connection As New Mono.Data.Sqlite.SqliteConnection(Global.FinalCarRentalSystem.My.MySettings.Default.CarRentalConnectionString)
            connection.Open()
            Using command = connection.CreateCommand()
                command.CommandText = sql
                command.Parameters.AddRange(parameters)
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' PerformClick runs the click handler at once; the form is returned even when login fails, so
    ''' tests can check whether it is still visible.
    ''' </summary>
    Protected Shared Function LogIn(username As String, password As String) As LogIn
        Dim form = Global.FinalCarRentalSystem.My.MyProject.Forms.LogIn
        form.Show()
        form.txtUsername.Text = username
        form.txtPassword.Text = password
        form.btnLogIn.PerformClick()
        Return form
    End Function

    Protected Shared Function Shown(Of T As Form)() As T
        ' Hidden forms are ignored; SingleOrDefault gives Nothing when none of that type is
        ' visible and throws if two are.
        Return Application.OpenForms.OfType(Of T)().SingleOrDefault(Function(form) form.Visible)
    End Function

    'Runs the action and tells whether it showed a MessageBox, which a timer closes.
    Protected Shared Function MessageShown(action As Action) As Boolean
        Dim seen = False
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    ' The open forms are copied to a list first because closing one changes
                    ' Application.OpenForms while it is being walked.
                    For Each form In Application.OpenForms.Cast(Of Form)().ToList()
                        If form.GetType().Name = "MessageBoxForm" Then
                            seen = True
                            form.Close()
                        End If
                    Next
                End Sub
            ' Started before the action, since a MessageBox blocks inside the action; its modal
            ' loop keeps processing ticks, so the box gets found and closed.
            timer.Start()
            action()
        End Using
        Return seen
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing every open form, the My.Forms instances included, makes the next test get new
        ' ones rather than forms left over with this test's state.
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
        Directory.Delete(Folder, True)
    End Sub
End Class
