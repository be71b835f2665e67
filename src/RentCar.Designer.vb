<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RentCar
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.dgvCars = New System.Windows.Forms.DataGridView()
        Me.Car_IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Car_NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Plate_NoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QuantityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Rent_DayDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rent_DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Rent_DetailsDataSet = New FinalCarRentalSystem.Rent_DetailsDataSet()
        Me.picCar = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtFirst_Name = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtLast_Name = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtAge = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCellphone_No = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtTelephone_No = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtStreet_Address = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtCity_Town = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtNo_of_Days = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtTotal_Due = New System.Windows.Forms.TextBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.dgvRents = New System.Windows.Forms.DataGridView()
        Me.RentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RentTableAdapter = New FinalCarRentalSystem.Rent_DetailsDataSetTableAdapters.RentTableAdapter()
        Me.Rent_DetailsTableAdapter = New FinalCarRentalSystem.Rent_DetailsDataSetTableAdapters.Rent_DetailsTableAdapter()
        CType(Me.dgvCars, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rent_DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rent_DetailsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvRents, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvCars
        '
        Me.dgvCars.AllowUserToAddRows = False
        Me.dgvCars.AllowUserToDeleteRows = False
        Me.dgvCars.AutoGenerateColumns = False
        Me.dgvCars.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCars.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Car_IDDataGridViewTextBoxColumn, Me.Car_NameDataGridViewTextBoxColumn, Me.Plate_NoDataGridViewTextBoxColumn, Me.ColorDataGridViewTextBoxColumn, Me.QuantityDataGridViewTextBoxColumn, Me._Rent_DayDataGridViewTextBoxColumn})
        Me.dgvCars.DataSource = Me.Rent_DetailsBindingSource
        Me.dgvCars.Location = New System.Drawing.Point(12, 12)
        Me.dgvCars.MultiSelect = False
        Me.dgvCars.Name = "dgvCars"
        Me.dgvCars.ReadOnly = True
        Me.dgvCars.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCars.Size = New System.Drawing.Size(560, 150)
        Me.dgvCars.TabIndex = 0
        '
        'Car_IDDataGridViewTextBoxColumn
        '
        Me.Car_IDDataGridViewTextBoxColumn.DataPropertyName = "Car_ID"
        Me.Car_IDDataGridViewTextBoxColumn.HeaderText = "Car_ID"
        Me.Car_IDDataGridViewTextBoxColumn.Name = "Car_IDDataGridViewTextBoxColumn"
        Me.Car_IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Car_NameDataGridViewTextBoxColumn
        '
        Me.Car_NameDataGridViewTextBoxColumn.DataPropertyName = "Car_Name"
        Me.Car_NameDataGridViewTextBoxColumn.HeaderText = "Car_Name"
        Me.Car_NameDataGridViewTextBoxColumn.Name = "Car_NameDataGridViewTextBoxColumn"
        Me.Car_NameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Plate_NoDataGridViewTextBoxColumn
        '
        Me.Plate_NoDataGridViewTextBoxColumn.DataPropertyName = "Plate_No"
        Me.Plate_NoDataGridViewTextBoxColumn.HeaderText = "Plate_No"
        Me.Plate_NoDataGridViewTextBoxColumn.Name = "Plate_NoDataGridViewTextBoxColumn"
        Me.Plate_NoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ColorDataGridViewTextBoxColumn
        '
        Me.ColorDataGridViewTextBoxColumn.DataPropertyName = "Color"
        Me.ColorDataGridViewTextBoxColumn.HeaderText = "Color"
        Me.ColorDataGridViewTextBoxColumn.Name = "ColorDataGridViewTextBoxColumn"
        Me.ColorDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QuantityDataGridViewTextBoxColumn
        '
        Me.QuantityDataGridViewTextBoxColumn.DataPropertyName = "Quantity"
        Me.QuantityDataGridViewTextBoxColumn.HeaderText = "Quantity"
        Me.QuantityDataGridViewTextBoxColumn.Name = "QuantityDataGridViewTextBoxColumn"
        Me.QuantityDataGridViewTextBoxColumn.ReadOnly = True
        '
        '_Rent_DayDataGridViewTextBoxColumn
        '
        Me._Rent_DayDataGridViewTextBoxColumn.DataPropertyName = "Rent/Day"
        Me._Rent_DayDataGridViewTextBoxColumn.HeaderText = "Rent/Day"
        Me._Rent_DayDataGridViewTextBoxColumn.Name = "_Rent_DayDataGridViewTextBoxColumn"
        Me._Rent_DayDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Rent_DetailsBindingSource
        '
        Me.Rent_DetailsBindingSource.DataMember = "Rent_Details"
        Me.Rent_DetailsBindingSource.DataSource = Me.Rent_DetailsDataSet
        '
        'Rent_DetailsDataSet
        '
        Me.Rent_DetailsDataSet.DataSetName = "Rent_DetailsDataSet"
        Me.Rent_DetailsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'picCar
        '
        Me.picCar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picCar.Location = New System.Drawing.Point(584, 12)
        Me.picCar.Name = "picCar"
        Me.picCar.Size = New System.Drawing.Size(200, 150)
        Me.picCar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCar.TabIndex = 1
        Me.picCar.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 181)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "First Name:"
        '
        'txtFirst_Name
        '
        Me.txtFirst_Name.Location = New System.Drawing.Point(112, 178)
        Me.txtFirst_Name.Name = "txtFirst_Name"
        Me.txtFirst_Name.Size = New System.Drawing.Size(170, 20)
        Me.txtFirst_Name.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 211)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Last Name:"
        '
        'txtLast_Name
        '
        Me.txtLast_Name.Location = New System.Drawing.Point(112, 208)
        Me.txtLast_Name.Name = "txtLast_Name"
        Me.txtLast_Name.Size = New System.Drawing.Size(170, 20)
        Me.txtLast_Name.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 241)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Age:"
        '
        'txtAge
        '
        Me.txtAge.Location = New System.Drawing.Point(112, 238)
        Me.txtAge.Name = "txtAge"
        Me.txtAge.Size = New System.Drawing.Size(170, 20)
        Me.txtAge.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 271)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Cellphone No.:"
        '
        'txtCellphone_No
        '
        Me.txtCellphone_No.Location = New System.Drawing.Point(112, 268)
        Me.txtCellphone_No.Name = "txtCellphone_No"
        Me.txtCellphone_No.Size = New System.Drawing.Size(170, 20)
        Me.txtCellphone_No.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 301)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Telephone No.:"
        '
        'txtTelephone_No
        '
        Me.txtTelephone_No.Location = New System.Drawing.Point(112, 298)
        Me.txtTelephone_No.Name = "txtTelephone_No"
        Me.txtTelephone_No.Size = New System.Drawing.Size(170, 20)
        Me.txtTelephone_No.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(312, 181)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Street Address:"
        '
        'txtStreet_Address
        '
        Me.txtStreet_Address.Location = New System.Drawing.Point(412, 178)
        Me.txtStreet_Address.Name = "txtStreet_Address"
        Me.txtStreet_Address.Size = New System.Drawing.Size(170, 20)
        Me.txtStreet_Address.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(312, 211)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "City/Town:"
        '
        'txtCity_Town
        '
        Me.txtCity_Town.Location = New System.Drawing.Point(412, 208)
        Me.txtCity_Town.Name = "txtCity_Town"
        Me.txtCity_Town.Size = New System.Drawing.Size(170, 20)
        Me.txtCity_Town.TabIndex = 15
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(312, 241)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Date:"
        '
        'dtpDate
        '
        Me.dtpDate.Location = New System.Drawing.Point(412, 238)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpDate.Size = New System.Drawing.Size(170, 20)
        Me.dtpDate.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(312, 271)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "No. of Days:"
        '
        'txtNo_of_Days
        '
        Me.txtNo_of_Days.Location = New System.Drawing.Point(412, 268)
        Me.txtNo_of_Days.Name = "txtNo_of_Days"
        Me.txtNo_of_Days.Size = New System.Drawing.Size(170, 20)
        Me.txtNo_of_Days.TabIndex = 19
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(312, 301)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Total Due:"
        '
        'txtTotal_Due
        '
        Me.txtTotal_Due.Location = New System.Drawing.Point(412, 298)
        Me.txtTotal_Due.Name = "txtTotal_Due"
        Me.txtTotal_Due.ReadOnly = True
        Me.txtTotal_Due.Size = New System.Drawing.Size(170, 20)
        Me.txtTotal_Due.TabIndex = 21
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(584, 296)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(200, 30)
        Me.btnSave.TabIndex = 22
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'dgvRents
        '
        Me.dgvRents.AllowUserToAddRows = False
        Me.dgvRents.AllowUserToDeleteRows = False
        Me.dgvRents.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvRents.DataSource = Me.RentBindingSource
        Me.dgvRents.Location = New System.Drawing.Point(12, 340)
        Me.dgvRents.Name = "dgvRents"
        Me.dgvRents.ReadOnly = True
        Me.dgvRents.Size = New System.Drawing.Size(772, 180)
        Me.dgvRents.TabIndex = 23
        '
        'RentBindingSource
        '
        Me.RentBindingSource.DataMember = "Rent"
        Me.RentBindingSource.DataSource = Me.Rent_DetailsDataSet
        '
        'RentCar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(796, 532)
        Me.Controls.Add(Me.dgvRents)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.txtTotal_Due)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtNo_of_Days)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.dtpDate)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtCity_Town)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtStreet_Address)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtTelephone_No)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtCellphone_No)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtAge)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtLast_Name)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtFirst_Name)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.picCar)
        Me.Controls.Add(Me.dgvCars)
        Me.Name = "RentCar"
        Me.Text = "Rent a Car"
        CType(Me.dgvCars, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rent_DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rent_DetailsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvRents, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvCars As System.Windows.Forms.DataGridView
    Friend WithEvents Car_IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Car_NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Plate_NoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Rent_DayDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rent_DetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Rent_DetailsDataSet As FinalCarRentalSystem.Rent_DetailsDataSet
    Friend WithEvents picCar As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFirst_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtLast_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtAge As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCellphone_No As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtTelephone_No As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtStreet_Address As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCity_Town As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtNo_of_Days As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtTotal_Due As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents dgvRents As System.Windows.Forms.DataGridView
    Friend WithEvents RentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RentTableAdapter As FinalCarRentalSystem.Rent_DetailsDataSetTableAdapters.RentTableAdapter
    Friend WithEvents Rent_DetailsTableAdapter As FinalCarRentalSystem.Rent_DetailsDataSetTableAdapters.Rent_DetailsTableAdapter
End Class
