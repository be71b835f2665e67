''' <summary>
''' Opens ReturnCar with every field filled in with valid values, then checks that saving writes one
''' Return row with the signed-in admin's name. It also checks that a blank field leaves both the
''' database and the grid empty.
''' </summary>
Public Class ReturnCarTests
    Inherits FormTest

    Private Shared Function OpenReturnCar() As ReturnCar
        LogIn("admin", "admin")
        Shown(Of MainMenu)().btnReturnCar.PerformClick()
        Dim form = Shown(Of ReturnCar)()
        form.txtFirst_Name.Text = "Juan"
        form.txtLast_Name.Text = "Cruz"
        form.txtCar_ID.Text = "2"
        form.txtCar_Name.Text = "Honda City"
        form.txtPlate_No.Text = "DEF 456"
        ' The borrowed date has no time part, while the returned date is given 9:00 to show that
        ' the time is dropped when saved.
        form.dtpDate_Borrowed.Value = New Date(2026, 12, 1)
        form.dtpDate_Returned.Value = New Date(2026, 12, 4, 9, 0, 0)
        Return form
    End Function

    Private Shared Function SavedReturns() As Global.FinalCarRentalSystem.ReturnDataSet.ReturnDataTable
        Dim table As New Global.FinalCarRentalSystem.ReturnDataSet.ReturnDataTable()
        ' Reads straight from the database through a new adapter, so only rows that were written
        ' show up.
        Call New Global.FinalCarRentalSystem.ReturnDataSetTableAdapters.ReturnTableAdapter().Fill(table)
        Return table
    End Function

    <Fact>
    Public Sub ReturnIsSavedAndListed()
        Dim form = OpenReturnCar()
        Assert.False(MessageShown(Sub() form.btnSave.PerformClick()))

        Dim saved = SavedReturns().Single()
        ' Car_ID is compared as the string "2" because the return form saves it as typed text.
        Assert.Equal({"Juan", "Cruz", "2", "Honda City", "DEF 456", "Administrator"},
                     {saved.First_Name, saved.Last_Name, saved.Car_ID, saved.Car_Name, saved.Plate_No, saved.Processed_By})
        Assert.Equal(New Date(2026, 12, 1), saved.Date_Borrowed)
        ' The 9:00 picked above is stored as midnight.
        Assert.Equal(New Date(2026, 12, 4), saved.Date_Returned)
        Assert.Equal(1, form.dgvReturns.Rows.Count)
        ' Plate number stands in for all the fields that saving clears.
        Assert.Equal("", form.txtPlate_No.Text)
    End Sub

    <Fact>
    Public Sub EmptyPlateNoSavesNothing()
        Dim form = OpenReturnCar()
        ' Blanking the plate number alone is enough to stop the save.
        form.txtPlate_No.Text = ""
        Assert.True(MessageShown(Sub() form.btnSave.PerformClick()))
        Assert.Empty(SavedReturns())
        Assert.Equal(0, form.dgvReturns.Rows.Count)
    End Sub
End Class
