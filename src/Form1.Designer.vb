Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents velbox As System.Windows.Forms.TextBox
    Friend WithEvents enbox As System.Windows.Forms.TextBox
    Friend WithEvents weightbox As System.Windows.Forms.TextBox
  Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents dia As System.Windows.Forms.Label
  Friend WithEvents diabox As System.Windows.Forms.TextBox
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents Label7 As System.Windows.Forms.Label
  Friend WithEvents Label8 As System.Windows.Forms.Label
  Friend WithEvents Button1 As System.Windows.Forms.Button
  Friend WithEvents Label9 As System.Windows.Forms.Label
  Friend WithEvents hatcherbox As System.Windows.Forms.TextBox
  Friend WithEvents hatchersbox As System.Windows.Forms.TextBox
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents taylorbox As System.Windows.Forms.TextBox
  Friend WithEvents pritchettbox As System.Windows.Forms.TextBox
  Friend WithEvents Button2 As System.Windows.Forms.Button
  Friend WithEvents Label10 As System.Windows.Forms.Label
  Friend WithEvents Button3 As System.Windows.Forms.Button
  Friend WithEvents Button4 As System.Windows.Forms.Button
  Friend WithEvents Button5 As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
  Private Sub InitializeComponent()
  Me.weightbox = New System.Windows.Forms.TextBox
  Me.enbox = New System.Windows.Forms.TextBox
  Me.Label1 = New System.Windows.Forms.Label
  Me.Button1 = New System.Windows.Forms.Button
  Me.Label2 = New System.Windows.Forms.Label
  Me.Label3 = New System.Windows.Forms.Label
  Me.Label4 = New System.Windows.Forms.Label
  Me.velbox = New System.Windows.Forms.TextBox
  Me.dia = New System.Windows.Forms.Label
  Me.diabox = New System.Windows.Forms.TextBox
  Me.Label5 = New System.Windows.Forms.Label
  Me.hatcherbox = New System.Windows.Forms.TextBox
  Me.hatchersbox = New System.Windows.Forms.TextBox
  Me.taylorbox = New System.Windows.Forms.TextBox
  Me.pritchettbox = New System.Windows.Forms.TextBox
  Me.Label6 = New System.Windows.Forms.Label
  Me.Label7 = New System.Windows.Forms.Label
  Me.Label8 = New System.Windows.Forms.Label
  Me.Label9 = New System.Windows.Forms.Label
  Me.Button2 = New System.Windows.Forms.Button
  Me.Button3 = New System.Windows.Forms.Button
  Me.Button4 = New System.Windows.Forms.Button
  Me.Button5 = New System.Windows.Forms.Button
  Me.Label10 = New System.Windows.Forms.Label
  Me.SuspendLayout()
  '
  'weightbox
  '
  Me.weightbox.Location = New System.Drawing.Point(120, 104)
  Me.weightbox.Name = "weightbox"
  Me.weightbox.Size = New System.Drawing.Size(160, 29)
  Me.weightbox.TabIndex = 1
  Me.weightbox.Text = ""
  '
  'enbox
  '
  Me.enbox.Location = New System.Drawing.Point(120, 288)
  Me.enbox.Name = "enbox"
  Me.enbox.Size = New System.Drawing.Size(160, 29)
  Me.enbox.TabIndex = 2
  Me.enbox.Text = ""
  '
  'Label1
  '
  Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Label1.Location = New System.Drawing.Point(8, 16)
  Me.Label1.Name = "Label1"
  Me.Label1.Size = New System.Drawing.Size(272, 32)
  Me.Label1.TabIndex = 3
  Me.Label1.Text = "Bullet Energy Calculator"
  Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
  '
  'Button1
  '
  Me.Button1.Location = New System.Drawing.Point(168, 56)
  Me.Button1.Name = "Button1"
  Me.Button1.Size = New System.Drawing.Size(264, 40)
  Me.Button1.TabIndex = 4
  Me.Button1.Text = "Click Here to Calculate"
  '
  'Label2
  '
  Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Label2.Location = New System.Drawing.Point(8, 104)
  Me.Label2.Name = "Label2"
  Me.Label2.Size = New System.Drawing.Size(104, 32)
  Me.Label2.TabIndex = 5
  Me.Label2.Text = "Enter Bullet Weight"
  '
  'Label3
  '
  Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Label3.Location = New System.Drawing.Point(8, 160)
  Me.Label3.Name = "Label3"
  Me.Label3.Size = New System.Drawing.Size(104, 32)
  Me.Label3.TabIndex = 6
  Me.Label3.Text = "Enter Muzzle Velocity"
  '
  'Label4
  '
  Me.Label4.Location = New System.Drawing.Point(8, 288)
  Me.Label4.Name = "Label4"
  Me.Label4.Size = New System.Drawing.Size(104, 48)
  Me.Label4.TabIndex = 7
  Me.Label4.Text = "Muzzle Energy"
  '
  'velbox
  '
  Me.velbox.Location = New System.Drawing.Point(120, 152)
  Me.velbox.Name = "velbox"
  Me.velbox.Size = New System.Drawing.Size(160, 29)
  Me.velbox.TabIndex = 8
  Me.velbox.Text = ""
  '
  'dia
  '
  Me.dia.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.dia.Location = New System.Drawing.Point(8, 200)
  Me.dia.Name = "dia"
  Me.dia.Size = New System.Drawing.Size(104, 72)
  Me.dia.TabIndex = 9
  Me.dia.Text = "Enter Bullet Diameter in hundreths of an inch"
  '
  'diabox
  '
  Me.diabox.Location = New System.Drawing.Point(120, 208)
  Me.diabox.Name = "diabox"
  Me.diabox.Size = New System.Drawing.Size(160, 29)
  Me.diabox.TabIndex = 10
  Me.diabox.Text = ""
  '
  'Label5
  '
  Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Label5.Location = New System.Drawing.Point(304, 16)
  Me.Label5.Name = "Label5"
  Me.Label5.Size = New System.Drawing.Size(272, 32)
  Me.Label5.TabIndex = 11
  Me.Label5.Text = "Bullet lethality Calculator"
  Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
  '
  'hatcherbox
  '
  Me.hatcherbox.Location = New System.Drawing.Point(312, 104)
  Me.hatcherbox.Name = "hatcherbox"
  Me.hatcherbox.Size = New System.Drawing.Size(160, 29)
  Me.hatcherbox.TabIndex = 12
  Me.hatcherbox.Text = ""
  '
  'hatchersbox
  '
  Me.hatchersbox.Location = New System.Drawing.Point(312, 152)
  Me.hatchersbox.Name = "hatchersbox"
  Me.hatchersbox.Size = New System.Drawing.Size(160, 29)
  Me.hatchersbox.TabIndex = 13
  Me.hatchersbox.Text = ""
  '
  'taylorbox
  '
  Me.taylorbox.Location = New System.Drawing.Point(312, 208)
  Me.taylorbox.Name = "taylorbox"
  Me.taylorbox.Size = New System.Drawing.Size(160, 29)
  Me.taylorbox.TabIndex = 14
  Me.taylorbox.Text = ""
  '
  'pritchettbox
  '
  Me.pritchettbox.Location = New System.Drawing.Point(312, 288)
  Me.pritchettbox.Name = "pritchettbox"
  Me.pritchettbox.Size = New System.Drawing.Size(160, 29)
  Me.pritchettbox.TabIndex = 15
  Me.pritchettbox.Text = ""
  '
  'Label6
  '
  Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Label6.Location = New System.Drawing.Point(496, 104)
  Me.Label6.Name = "Label6"
  Me.Label6.Size = New System.Drawing.Size(104, 32)
  Me.Label6.TabIndex = 16
  Me.Label6.Text = "Hatcher"
  Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
  '
  'Label7
  '
  Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Label7.Location = New System.Drawing.Point(496, 152)
  Me.Label7.Name = "Label7"
  Me.Label7.Size = New System.Drawing.Size(104, 32)
  Me.Label7.TabIndex = 17
  Me.Label7.Text = "Hatcher Short"
  Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
  '
  'Label8
  '
  Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Label8.Location = New System.Drawing.Point(496, 208)
  Me.Label8.Name = "Label8"
  Me.Label8.Size = New System.Drawing.Size(104, 32)
  Me.Label8.TabIndex = 18
  Me.Label8.Text = "Taylor"
  Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
  '
  'Label9
  '
  Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Label9.Location = New System.Drawing.Point(496, 288)
  Me.Label9.Name = "Label9"
  Me.Label9.Size = New System.Drawing.Size(104, 32)
  Me.Label9.TabIndex = 19
  Me.Label9.Text = "Pritchett"
  Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
  '
  'Button2
  '
  Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Button2.Location = New System.Drawing.Point(96, 368)
  Me.Button2.Name = "Button2"
  Me.Button2.Size = New System.Drawing.Size(120, 32)
  Me.Button2.TabIndex = 20
  Me.Button2.Text = "Full metal Jacket"
  '
  'Button3
  '
  Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Button3.Location = New System.Drawing.Point(224, 368)
  Me.Button3.Name = "Button3"
  Me.Button3.Size = New System.Drawing.Size(120, 32)
  Me.Button3.TabIndex = 21
  Me.Button3.Text = "Armor piercing"
  '
  'Button4
  '
  Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Button4.Location = New System.Drawing.Point(352, 368)
  Me.Button4.Name = "Button4"
  Me.Button4.Size = New System.Drawing.Size(120, 32)
  Me.Button4.TabIndex = 22
  Me.Button4.Text = "Hollow Point"
  '
  'Button5
  '
  Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Button5.Location = New System.Drawing.Point(480, 368)
  Me.Button5.Name = "Button5"
  Me.Button5.Size = New System.Drawing.Size(120, 32)
  Me.Button5.TabIndex = 23
  Me.Button5.Text = "Wadcutter"
  '
  'Label10
  '
  Me.Label10.Location = New System.Drawing.Point(192, 336)
  Me.Label10.Name = "Label10"
  Me.Label10.Size = New System.Drawing.Size(288, 23)
  Me.Label10.TabIndex = 24
  Me.Label10.Text = "Bullet type factors"
  Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
  '
  'Form1
  '
  Me.AutoScaleBaseSize = New System.Drawing.Size(10, 22)
  Me.ClientSize = New System.Drawing.Size(608, 405)
  Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label10, Me.Button5, Me.Button4, Me.Button3, Me.Button2, Me.Label9, Me.Label8, Me.Label7, Me.Label6, Me.pritchettbox, Me.taylorbox, Me.hatchersbox, Me.hatcherbox, Me.Label5, Me.diabox, Me.dia, Me.velbox, Me.Label4, Me.Label3, Me.Label2, Me.Button1, Me.Label1, Me.enbox, Me.weightbox})
  Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Name = "Form1"
  Me.Text = "Energy/Lethality Calculator"
  Me.ResumeLayout(False)

  End Sub

End Class
