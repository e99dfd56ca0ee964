<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.sendbutton = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.emptech = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.empcharge = New System.Windows.Forms.ListBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.empchange = New System.Windows.Forms.DateTimePicker()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.empadd4 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.empadd3 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.empadd2 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.empadd1 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.empsuper = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.emplabor = New System.Windows.Forms.TextBox()
        Me.emploc = New System.Windows.Forms.TextBox()
        Me.emptitle = New System.Windows.Forms.TextBox()
        Me.empprog = New System.Windows.Forms.TextBox()
        Me.empname = New System.Windows.Forms.TextBox()
        Me.empcba = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.empnotes = New System.Windows.Forms.RichTextBox()
        Me.HRName = New System.Windows.Forms.Label()
        Me.hrpass = New System.Windows.Forms.TextBox()
        CType(Me.sendbutton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sendbutton
        '
        Me.sendbutton.Image = CType(resources.GetObject("sendbutton.Image"), System.Drawing.Image)
        Me.sendbutton.Location = New System.Drawing.Point(18, 455)
        Me.sendbutton.Name = "sendbutton"
        Me.sendbutton.Size = New System.Drawing.Size(126, 36)
        Me.sendbutton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.sendbutton.TabIndex = 5
        Me.sendbutton.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(13, 237)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Charge"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(13, 268)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 13)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Effective Date"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 207)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Labor Cat"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(13, 294)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 13)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "Supervisor"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Position/Title"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(13, 321)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 13)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "Addt'l Notification"
        '
        'emptech
        '
        Me.emptech.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emptech.FormattingEnabled = True
        Me.emptech.Items.AddRange(New Object() {"Yes", "No", "Not Sure", "Email Only"})
        Me.emptech.Location = New System.Drawing.Point(128, 422)
        Me.emptech.Name = "emptech"
        Me.emptech.Size = New System.Drawing.Size(214, 21)
        Me.emptech.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(13, 347)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(106, 13)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "Addt'l Notification"
        '
        'empcharge
        '
        Me.empcharge.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empcharge.FormattingEnabled = True
        Me.empcharge.Items.AddRange(New Object() {"Direct", "Indirect"})
        Me.empcharge.Location = New System.Drawing.Point(128, 229)
        Me.empcharge.Name = "empcharge"
        Me.empcharge.Size = New System.Drawing.Size(214, 30)
        Me.empcharge.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(13, 373)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(106, 13)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "Addt'l Notification"
        '
        'empchange
        '
        Me.empchange.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empchange.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.empchange.Location = New System.Drawing.Point(128, 265)
        Me.empchange.Name = "empchange"
        Me.empchange.Size = New System.Drawing.Size(214, 21)
        Me.empchange.TabIndex = 8
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(13, 399)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(106, 13)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "Addt'l Notification"
        '
        'empadd4
        '
        Me.empadd4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empadd4.Location = New System.Drawing.Point(128, 395)
        Me.empadd4.Name = "empadd4"
        Me.empadd4.Size = New System.Drawing.Size(214, 21)
        Me.empadd4.TabIndex = 13
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(13, 426)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(110, 13)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "Technology Needs"
        '
        'empadd3
        '
        Me.empadd3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empadd3.Location = New System.Drawing.Point(128, 369)
        Me.empadd3.Name = "empadd3"
        Me.empadd3.Size = New System.Drawing.Size(214, 21)
        Me.empadd3.TabIndex = 12
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(13, 68)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(54, 13)
        Me.Label14.TabIndex = 38
        Me.Label14.Text = "Location"
        '
        'empadd2
        '
        Me.empadd2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empadd2.Location = New System.Drawing.Point(128, 343)
        Me.empadd2.Name = "empadd2"
        Me.empadd2.Size = New System.Drawing.Size(214, 21)
        Me.empadd2.TabIndex = 11
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(13, 94)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 13)
        Me.Label15.TabIndex = 37
        Me.Label15.Text = "Program"
        '
        'empadd1
        '
        Me.empadd1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empadd1.Location = New System.Drawing.Point(128, 317)
        Me.empadd1.Name = "empadd1"
        Me.empadd1.Size = New System.Drawing.Size(214, 21)
        Me.empadd1.TabIndex = 10
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(13, 119)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(32, 13)
        Me.Label16.TabIndex = 36
        Me.Label16.Text = "CBA"
        '
        'empsuper
        '
        Me.empsuper.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empsuper.Location = New System.Drawing.Point(128, 291)
        Me.empsuper.Name = "empsuper"
        Me.empsuper.Size = New System.Drawing.Size(214, 21)
        Me.empsuper.TabIndex = 9
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(13, 147)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(99, 13)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "Additional Notes"
        '
        'emplabor
        '
        Me.emplabor.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emplabor.Location = New System.Drawing.Point(128, 203)
        Me.emplabor.Name = "emplabor"
        Me.emplabor.Size = New System.Drawing.Size(214, 21)
        Me.emplabor.TabIndex = 6
        '
        'emploc
        '
        Me.emploc.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emploc.Location = New System.Drawing.Point(128, 63)
        Me.emploc.Name = "emploc"
        Me.emploc.Size = New System.Drawing.Size(214, 21)
        Me.emploc.TabIndex = 2
        '
        'emptitle
        '
        Me.emptitle.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emptitle.Location = New System.Drawing.Point(128, 38)
        Me.emptitle.Name = "emptitle"
        Me.emptitle.Size = New System.Drawing.Size(214, 21)
        Me.emptitle.TabIndex = 1
        '
        'empprog
        '
        Me.empprog.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empprog.Location = New System.Drawing.Point(128, 89)
        Me.empprog.Name = "empprog"
        Me.empprog.Size = New System.Drawing.Size(214, 21)
        Me.empprog.TabIndex = 3
        '
        'empname
        '
        Me.empname.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empname.Location = New System.Drawing.Point(128, 12)
        Me.empname.Name = "empname"
        Me.empname.Size = New System.Drawing.Size(214, 21)
        Me.empname.TabIndex = 0
        '
        'empcba
        '
        Me.empcba.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empcba.Location = New System.Drawing.Point(128, 115)
        Me.empcba.Name = "empcba"
        Me.empcba.Size = New System.Drawing.Size(214, 21)
        Me.empcba.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Employee Name"
        '
        'empnotes
        '
        Me.empnotes.BackColor = System.Drawing.Color.White
        Me.empnotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.empnotes.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empnotes.Location = New System.Drawing.Point(128, 142)
        Me.empnotes.Name = "empnotes"
        Me.empnotes.Size = New System.Drawing.Size(214, 55)
        Me.empnotes.TabIndex = 5
        Me.empnotes.Text = ""
        '
        'HRName
        '
        Me.HRName.AutoSize = True
        Me.HRName.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.HRName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HRName.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.HRName.ForeColor = System.Drawing.Color.White
        Me.HRName.Location = New System.Drawing.Point(150, 477)
        Me.HRName.Name = "HRName"
        Me.HRName.Size = New System.Drawing.Size(55, 14)
        Me.HRName.TabIndex = 40
        Me.HRName.Text = "HRName"
        '
        'hrpass
        '
        Me.hrpass.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hrpass.Location = New System.Drawing.Point(150, 453)
        Me.hrpass.Name = "hrpass"
        Me.hrpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.hrpass.Size = New System.Drawing.Size(192, 21)
        Me.hrpass.TabIndex = 39
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(358, 501)
        Me.Controls.Add(Me.HRName)
        Me.Controls.Add(Me.hrpass)
        Me.Controls.Add(Me.empnotes)
        Me.Controls.Add(Me.empcba)
        Me.Controls.Add(Me.empname)
        Me.Controls.Add(Me.empprog)
        Me.Controls.Add(Me.sendbutton)
        Me.Controls.Add(Me.emptitle)
        Me.Controls.Add(Me.emploc)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.emplabor)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.empsuper)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.empadd1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.empadd2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.empadd3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.empadd4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.emptech)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.empcharge)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.empchange)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Personnel Change"
        CType(Me.sendbutton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents sendbutton As PictureBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents emptech As ComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents empcharge As ListBox
    Friend WithEvents Label10 As Label
    Friend WithEvents empchange As DateTimePicker
    Friend WithEvents Label11 As Label
    Friend WithEvents empadd4 As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents empadd3 As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents empadd2 As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents empadd1 As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents empsuper As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents emplabor As TextBox
    Friend WithEvents emploc As TextBox
    Friend WithEvents emptitle As TextBox
    Friend WithEvents empprog As TextBox
    Friend WithEvents empname As TextBox
    Friend WithEvents empcba As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents empnotes As RichTextBox
    Friend WithEvents HRName As Label
    Friend WithEvents hrpass As TextBox
End Class
