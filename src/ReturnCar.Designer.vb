<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReturnCar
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtFirst_Name = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtLast_Name = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtCar_ID = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCar_Name = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPlate_No = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dtpDate_Borrowed = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dtpDate_Returned = New System.Windows.Forms.DateTimePicker()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.dgvReturns = New System.Windows.Forms.DataGridView()
        Me.ReturnBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReturnDataSet = New FinalCarRentalSystem.ReturnDataSet()
        Me.ReturnTableAdapter = New FinalCarRentalSystem.ReturnDataSetTableAdapters.ReturnTableAdapter()
        CType(Me.dgvReturns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReturnBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReturnDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "First Name:"
        '
        'txtFirst_Name
        '
        Me.txtFirst_Name.Location = New System.Drawing.Point(112, 15)
        Me.txtFirst_Name.Name = "txtFirst_Name"
        Me.txtFirst_Name.Size = New System.Drawing.Size(170, 20)
        Me.txtFirst_Name.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Last Name:"
        '
        'txtLast_Name
        '
        Me.txtLast_Name.Location = New System.Drawing.Point(112, 45)
        Me.txtLast_Name.Name = "txtLast_Name"
        Me.txtLast_Name.Size = New System.Drawing.Size(170, 20)
        Me.txtLast_Name.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Car ID:"
        '
        'txtCar_ID
        '
        Me.txtCar_ID.Location = New System.Drawing.Point(112, 75)
        Me.txtCar_ID.Name = "txtCar_ID"
        Me.txtCar_ID.Size = New System.Drawing.Size(170, 20)
        Me.txtCar_ID.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Car Name:"
        '
        'txtCar_Name
        '
        Me.txtCar_Name.Location = New System.Drawing.Point(112, 105)
        Me.txtCar_Name.Name = "txtCar_Name"
        Me.txtCar_Name.Size = New System.Drawing.Size(170, 20)
        Me.txtCar_Name.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 138)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Plate No.:"
        '
        'txtPlate_No
        '
        Me.txtPlate_No.Location = New System.Drawing.Point(112, 135)
        Me.txtPlate_No.Name = "txtPlate_No"
        Me.txtPlate_No.Size = New System.Drawing.Size(170, 20)
        Me.txtPlate_No.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 168)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Date Borrowed:"
        '
        'dtpDate_Borrowed
        '
        Me.dtpDate_Borrowed.Location = New System.Drawing.Point(112, 165)
        Me.dtpDate_Borrowed.Name = "dtpDate_Borrowed"
        Me.dtpDate_Borrowed.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpDate_Borrowed.Size = New System.Drawing.Size(170, 20)
        Me.dtpDate_Borrowed.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 198)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Date Returned:"
        '
        'dtpDate_Returned
        '
        Me.dtpDate_Returned.Location = New System.Drawing.Point(112, 195)
        Me.dtpDate_Returned.Name = "dtpDate_Returned"
        Me.dtpDate_Returned.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpDate_Returned.Size = New System.Drawing.Size(170, 20)
        Me.dtpDate_Returned.TabIndex = 13
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(112, 225)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(170, 30)
        Me.btnSave.TabIndex = 14
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'dgvReturns
        '
        Me.dgvReturns.AllowUserToAddRows = False
        Me.dgvReturns.AllowUserToDeleteRows = False
        Me.dgvReturns.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvReturns.DataSource = Me.ReturnBindingSource
        Me.dgvReturns.Location = New System.Drawing.Point(300, 15)
        Me.dgvReturns.Name = "dgvReturns"
        Me.dgvReturns.ReadOnly = True
        Me.dgvReturns.Size = New System.Drawing.Size(560, 240)
        Me.dgvReturns.TabIndex = 15
        '
        'ReturnBindingSource
        '
        Me.ReturnBindingSource.DataMember = "Return"
        Me.ReturnBindingSource.DataSource = Me.ReturnDataSet
        '
        'ReturnDataSet
        '
        Me.ReturnDataSet.DataSetName = "ReturnDataSet"
        Me.ReturnDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReturnCar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(872, 270)
        Me.Controls.Add(Me.dgvReturns)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.dtpDate_Returned)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.dtpDate_Borrowed)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtPlate_No)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtCar_Name)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtCar_ID)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtLast_Name)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtFirst_Name)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ReturnCar"
        Me.Text = "Return a Car"
        CType(Me.dgvReturns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReturnBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReturnDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFirst_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtLast_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCar_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCar_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPlate_No As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dtpDate_Borrowed As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents dtpDate_Returned As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents dgvReturns As System.Windows.Forms.DataGridView
    Friend WithEvents ReturnBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReturnDataSet As FinalCarRentalSystem.ReturnDataSet
    Friend WithEvents ReturnTableAdapter As FinalCarRentalSystem.ReturnDataSetTableAdapters.ReturnTableAdapter
End Class
