''' <summary>
''' Records a car rental for the car selected from the Rent_Details list. Moving the selection
''' raises CurrentChanged, which both shows the car's picture and recomputes the total due; typing
''' the number of days recomputes the total too. btnSave checks the customer fields, copies the
''' chosen car's details and the signed-in admin's name into a new Rent row and writes it to the
''' database.
''' </summary>
Public Class RentCar

    Private Sub RentCar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables live in one dataset, so the car list and the saved rents are loaded together
        ' once, when the form first loads.
        Me.Rent_DetailsTableAdapter.Fill(Me.Rent_DetailsDataSet.Rent_Details)
        Me.RentTableAdapter.Fill(Me.Rent_DetailsDataSet.Rent)
    End Sub

    Private Function SelectedCar() As Rent_DetailsDataSet.Rent_DetailsRow
        ' Assumes the binding source has a current row; the picture and total handlers check
        ' Current for Nothing before calling it.
        Return CType(CType(Rent_DetailsBindingSource.Current, DataRowView).Row, Rent_DetailsDataSet.Rent_DetailsRow)
    End Function

    Private Sub Rent_DetailsBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rent_DetailsBindingSource.CurrentChanged
        ' Cleared first so a car without a picture shows blank instead of keeping the previous
        ' car's image.
        picCar.Image = Nothing
        If Rent_DetailsBindingSource.Current IsNot Nothing AndAlso Not SelectedCar().IsPictureNull() Then
            picCar.Image = Image.FromStream(New System.IO.MemoryStream(SelectedCar().Picture))
        End If
    End Sub

    ''' <summary>
    ''' Bound to both the days box and a change of car, so either one refreshes the total; e.g. a
    ''' car at 1800 a day for "3" days gives 5400.
    ''' </summary>
    Private Sub ShowTotal_Due(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNo_of_Days.TextChanged, Rent_DetailsBindingSource.CurrentChanged
        Dim days As Integer
        ' Text that is not a whole number, such as "three" or an empty box, clears the total
        ' instead of computing one.
        If Rent_DetailsBindingSource.Current IsNot Nothing AndAlso Integer.TryParse(txtNo_of_Days.Text, days) Then
            txtTotal_Due.Text = (SelectedCar()._Rent_Day * days).ToString()
        Else
            txtTotal_Due.Clear()
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim fields() As TextBox = {txtFirst_Name, txtLast_Name, txtAge, txtCellphone_No, txtTelephone_No, txtStreet_Address, txtCity_Town, txtNo_of_Days}
        Dim age, telephone, days As Integer
        For Each field As TextBox In fields
            If field.Text = "" Then
                MessageBox.Show("Please fill in all the fields.")
                Return
            End If
        Next
        ' And, not AndAlso, so all three parses run; if any one fails, nothing is saved.
        If Not (Integer.TryParse(txtAge.Text, age) And Integer.TryParse(txtTelephone_No.Text, telephone) And Integer.TryParse(txtNo_of_Days.Text, days)) Then
            MessageBox.Show("Age, Telephone No. and No. of Days must be whole numbers.")
            Return
        End If
        Dim car As Rent_DetailsDataSet.Rent_DetailsRow = SelectedCar()
        ' The total is computed again from the rate and days rather than read from txtTotal_Due,
        ' and .Date drops the picker's time of day.
        Rent_DetailsDataSet.Rent.AddRentRow(txtFirst_Name.Text, txtLast_Name.Text, age, txtCellphone_No.Text, telephone, txtStreet_Address.Text, txtCity_Town.Text, _
            car.Car_ID, car.Car_Name, car.Plate_No, car.Color, dtpDate.Value.Date, car._Rent_Day, days, car._Rent_Day * days, LogIn.Processed_By)
        RentTableAdapter.Update(Rent_DetailsDataSet.Rent)
        ' Clearing txtNo_of_Days fires its TextChanged handler, which empties the total as well.
        For Each field As TextBox In fields
            field.Clear()
        Next
    End Sub
End Class
