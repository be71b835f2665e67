''' <summary>
''' Opens RentCar through login and the main menu, fills the customer fields, then checks the total
''' due, the saved Rent row and the car picture. Saved rows are read back with a fresh table
''' adapter, so the tests see what reached the database, not the form's own dataset.
''' </summary>
Public Class RentCarTests
    Inherits FormTest

    Private Shared Function OpenRentCar() As RentCar
        LogIn("admin", "admin")
        Shown(Of MainMenu)().btnRentCar.PerformClick()
        Return Shown(Of RentCar)()
    End Function

    ''' <summary>
    ''' Every field but first name and days gets a fixed valid value, so each test varies only the
    ''' two fields it is about.
    ''' </summary>
    Private Shared Sub FillCustomer(form As RentCar, first_Name As String, no_of_Days As String)
        form.txtFirst_Name.Text = first_Name
        form.txtLast_Name.Text = "Cruz"
        form.txtAge.Text = "30"
        form.txtCellphone_No.Text = "09171234567"
        form.txtTelephone_No.Text = "4561234"
        form.txtStreet_Address.Text = "12 Rizal St."
        form.txtCity_Town.Text = "Quezon City"
        form.txtNo_of_Days.Text = no_of_Days
    End Sub

    Private Shared Function SavedRents() As Global.FinalCarRentalSystem.Rent_DetailsDataSet.RentDataTable
        Dim table As New Global.FinalCarRentalSystem.Rent_DetailsDataSet.RentDataTable()
        ' A new adapter and table read straight from the database instead of using the form's
        ' dataset.
        Call New Global.FinalCarRentalSystem.Rent_DetailsDataSetTableAdapters.RentTableAdapter().Fill(table)
        Return table
    End Function

    <Fact>
    Public Sub RentOfSecondCarForThreeDaysIsSavedAndListed()
        Dim form = OpenRentCar()
        FillCustomer(form, "Juan", "3")
        ' The first car is current when the form opens; 4500 for 3 days means a rate of 1500 a
        ' day.
        Assert.Equal(4500D, CDec(form.txtTotal_Due.Text))
        ' Moving the grid's current cell changes the binding source's current row, which
        ' recomputes 1800 × 3 = 5400.
        form.dgvCars.CurrentCell = form.dgvCars.Rows(1).Cells(0)
        Assert.Equal(5400D, CDec(form.txtTotal_Due.Text))
        ' Given with a time of 15:30, which the saved date below no longer carries.
        form.dtpDate.Value = New Date(2026, 12, 1, 15, 30, 0)
        Assert.False(MessageShown(Sub() form.btnSave.PerformClick()))

        Dim rent = SavedRents().Single()
        Assert.Equal({"Juan", "Cruz", "09171234567"}, {rent.First_Name, rent.Last_Name, rent.Cellphone_No})
        Assert.Equal(30, rent.Age)
        Assert.Equal(4561234, rent.Telephone_No)
        Assert.Equal("12 Rizal St.", rent.Street_Address)
        Assert.Equal("Quezon City", rent._City_Town)
        Assert.Equal({"2", "Honda City", "DEF 456", "Red"}, {rent.Car_ID.ToString(), rent.Car_Name, rent.Plate_No, rent.Color})
        Assert.Equal(New Date(2026, 12, 1), rent._Date)
        Assert.Equal(1800D, rent._Rent_Day)
        Assert.Equal(3, rent.No_of_Days)
        Assert.Equal(5400D, rent.Total_Due)
        Assert.Equal("Administrator", rent.Processed_By)
        Assert.Equal(1, form.dgvRents.Rows.Count)
        Assert.Equal("", form.txtFirst_Name.Text)
        ' Empty because clearing the days field emptied the total.
        Assert.Equal("", form.txtTotal_Due.Text)
    End Sub

    <Fact>
    Public Sub EmptyFieldOrDaysThatAreNoNumberSaveNothing()
        Dim form = OpenRentCar()
        ' A blank first name is enough to stop the save.
        FillCustomer(form, "", "3")
        Assert.True(MessageShown(Sub() form.btnSave.PerformClick()))
        ' Non-numeric days leave the total blank and make the whole-number check show its message.
        FillCustomer(form, "Juan", "three")
        Assert.Equal("", form.txtTotal_Due.Text)
        Assert.True(MessageShown(Sub() form.btnSave.PerformClick()))
        ' Neither attempt reaches the database or the form's rents grid.
        Assert.Empty(SavedRents())
        Assert.Equal(0, form.dgvRents.Rows.Count)
    End Sub

    <Fact>
    Public Sub SelectedCarsPictureIsShownAndBlankWhereThereIsNone()
        ' A 4 by 3 PNG is stored on car 3 before the form opens, because RentCar reads the cars
        ' only when it first loads.
        Using picture As New System.Drawing.Bitmap(4, 3), stream As New MemoryStream()
            picture.Save(stream, System.Drawing.Imaging.ImageFormat.Png)
            Execute("UPDATE Rent_Details SET Picture = @Picture WHERE Car_ID = 3", New Mono.Data.Sqlite.SqliteParameter("@Picture", stream.ToArray()))
        End Using
        Dim form = OpenRentCar()
        ' The first car has no picture in the seed data, so the picture box starts empty.
        Assert.Null(form.picCar.Image)
        ' The third row is expected to hold car 3, the one given the picture.
        form.dgvCars.CurrentCell = form.dgvCars.Rows(2).Cells(0)
        Assert.Equal(New System.Drawing.Size(4, 3), form.picCar.Image.Size)
        form.dgvCars.CurrentCell = form.dgvCars.Rows(0).Cells(0)
        Assert.Null(form.picCar.Image)
    End Sub
End Class
