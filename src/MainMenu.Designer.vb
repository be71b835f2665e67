<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainMenu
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
        Me.btnRentCar = New System.Windows.Forms.Button()
        Me.btnReturnCar = New System.Windows.Forms.Button()
        Me.btnLogOut = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnRentCar
        '
        Me.btnRentCar.Location = New System.Drawing.Point(40, 25)
        Me.btnRentCar.Name = "btnRentCar"
        Me.btnRentCar.Size = New System.Drawing.Size(200, 35)
        Me.btnRentCar.TabIndex = 0
        Me.btnRentCar.Text = "Rent a Car"
        Me.btnRentCar.UseVisualStyleBackColor = True
        '
        'btnReturnCar
        '
        Me.btnReturnCar.Location = New System.Drawing.Point(40, 70)
        Me.btnReturnCar.Name = "btnReturnCar"
        Me.btnReturnCar.Size = New System.Drawing.Size(200, 35)
        Me.btnReturnCar.TabIndex = 1
        Me.btnReturnCar.Text = "Return a Car"
        Me.btnReturnCar.UseVisualStyleBackColor = True
        '
        'btnLogOut
        '
        Me.btnLogOut.Location = New System.Drawing.Point(40, 115)
        Me.btnLogOut.Name = "btnLogOut"
        Me.btnLogOut.Size = New System.Drawing.Size(200, 35)
        Me.btnLogOut.TabIndex = 2
        Me.btnLogOut.Text = "Log Out"
        Me.btnLogOut.UseVisualStyleBackColor = True
        '
        'MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(280, 175)
        Me.Controls.Add(Me.btnLogOut)
        Me.Controls.Add(Me.btnReturnCar)
        Me.Controls.Add(Me.btnRentCar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "MainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Main Menu"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnRentCar As System.Windows.Forms.Button
    Friend WithEvents btnReturnCar As System.Windows.Forms.Button
    Friend WithEvents btnLogOut As System.Windows.Forms.Button
End Class
