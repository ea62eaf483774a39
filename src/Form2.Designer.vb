<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtActExtTemp = New System.Windows.Forms.TextBox()
        Me.txtActIntTemp = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblExtTempUnits = New System.Windows.Forms.Label()
        Me.lblIntTempUnits = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(78, 215)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(185, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Actual external (ambient) temperature:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(78, 240)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(188, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Actual internal enclosure temperature: "
        '
        'txtActExtTemp
        '
        Me.txtActExtTemp.Location = New System.Drawing.Point(272, 212)
        Me.txtActExtTemp.Name = "txtActExtTemp"
        Me.txtActExtTemp.Size = New System.Drawing.Size(100, 20)
        Me.txtActExtTemp.TabIndex = 5
        '
        'txtActIntTemp
        '
        Me.txtActIntTemp.Location = New System.Drawing.Point(272, 237)
        Me.txtActIntTemp.Name = "txtActIntTemp"
        Me.txtActIntTemp.Size = New System.Drawing.Size(100, 20)
        Me.txtActIntTemp.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(38, 35)
        Me.Label5.MaximumSize = New System.Drawing.Size(460, 300)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(448, 156)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = resources.GetString("Label5.Text")
        '
        'lblExtTempUnits
        '
        Me.lblExtTempUnits.AutoSize = True
        Me.lblExtTempUnits.Location = New System.Drawing.Point(373, 215)
        Me.lblExtTempUnits.Name = "lblExtTempUnits"
        Me.lblExtTempUnits.Size = New System.Drawing.Size(20, 13)
        Me.lblExtTempUnits.TabIndex = 9
        Me.lblExtTempUnits.Text = "° F"
        '
        'lblIntTempUnits
        '
        Me.lblIntTempUnits.AutoSize = True
        Me.lblIntTempUnits.Location = New System.Drawing.Point(373, 240)
        Me.lblIntTempUnits.Name = "lblIntTempUnits"
        Me.lblIntTempUnits.Size = New System.Drawing.Size(20, 13)
        Me.lblIntTempUnits.TabIndex = 10
        Me.lblIntTempUnits.Text = "° F"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(113, 313)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(271, 13)
        Me.Label24.TabIndex = 43
        Me.Label24.Text = "Copyright © 2013 GarmeNia, Inc. All rights reserved."
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCalculate
        '
        Me.btnCalculate.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnCalculate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculate.ForeColor = System.Drawing.Color.White
        Me.btnCalculate.Location = New System.Drawing.Point(193, 276)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(119, 23)
        Me.btnCalculate.TabIndex = 44
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(215, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 13)
        Me.Label6.TabIndex = 45
        Me.Label6.Text = "HEAT LOAD"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(509, 342)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.lblIntTempUnits)
        Me.Controls.Add(Me.lblExtTempUnits)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtActIntTemp)
        Me.Controls.Add(Me.txtActExtTemp)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(525, 380)
        Me.MinimumSize = New System.Drawing.Size(525, 380)
        Me.Name = "Form2"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "GarmeNia BTUH Calculator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtActExtTemp As System.Windows.Forms.TextBox
    Friend WithEvents txtActIntTemp As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblExtTempUnits As System.Windows.Forms.Label
    Friend WithEvents lblIntTempUnits As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
