''' <summary>
''' Records a returned car from typed customer and car details and two picked dates, stamped with
''' the signed-in admin's name. Every text field must be filled in before the row is added and
''' written to the database.
''' </summary>
Public Class ReturnCar

    Private Sub ReturnCar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ReturnTableAdapter.Fill(Me.ReturnDataSet._Return)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim fields() As TextBox = {txtFirst_Name, txtLast_Name, txtCar_ID, txtCar_Name, txtPlate_No}
        For Each field As TextBox In fields
            If field.Text = "" Then
                MessageBox.Show("Please fill in all the fields.")
                Return
            End If
        Next
        ' Car_ID is stored as typed text; both dates keep only their day part, so a return picked
        ' at 9:00 is saved at midnight.
        ReturnDataSet._Return.AddReturnRow(txtFirst_Name.Text, txtLast_Name.Text, txtCar_ID.Text, txtCar_Name.Text, txtPlate_No.Text, _
            dtpDate_Borrowed.Value.Date, dtpDate_Returned.Value.Date, LogIn.Processed_By)
        ReturnTableAdapter.Update(ReturnDataSet._Return)
        For Each field As TextBox In fields
            field.Clear()
        Next
    End Sub
End Class
