<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.empend = New System.Windows.Forms.DateTimePicker()
        Me.empadd4 = New System.Windows.Forms.TextBox()
        Me.empadd3 = New System.Windows.Forms.TextBox()
        Me.empadd2 = New System.Windows.Forms.TextBox()
        Me.empadd1 = New System.Windows.Forms.TextBox()
        Me.empsuper = New System.Windows.Forms.TextBox()
        Me.emptitle = New System.Windows.Forms.TextBox()
        Me.empname = New System.Windows.Forms.TextBox()
        Me.empreason = New System.Windows.Forms.RichTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.empcode = New System.Windows.Forms.ComboBox()
        Me.sendbutton = New System.Windows.Forms.PictureBox()
        Me.emploc = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.HRName = New System.Windows.Forms.Label()
        Me.hrpass = New System.Windows.Forms.TextBox()
        Me.empFinNote = New System.Windows.Forms.RichTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        CType(Me.sendbutton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(16, 359)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(106, 13)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Addt'l Notification"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 334)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(106, 13)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Addt'l Notification"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 307)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(106, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Addt'l Notification"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 280)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Addt'l Notification"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 252)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 13)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Supervisor"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(16, 98)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 13)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Separation Date"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Position/Title"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Employee Name"
        '
        'empend
        '
        Me.empend.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empend.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.empend.Location = New System.Drawing.Point(142, 94)
        Me.empend.Name = "empend"
        Me.empend.Size = New System.Drawing.Size(188, 21)
        Me.empend.TabIndex = 3
        '
        'empadd4
        '
        Me.empadd4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empadd4.Location = New System.Drawing.Point(142, 355)
        Me.empadd4.Name = "empadd4"
        Me.empadd4.Size = New System.Drawing.Size(188, 21)
        Me.empadd4.TabIndex = 12
        '
        'empadd3
        '
        Me.empadd3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empadd3.Location = New System.Drawing.Point(142, 329)
        Me.empadd3.Name = "empadd3"
        Me.empadd3.Size = New System.Drawing.Size(188, 21)
        Me.empadd3.TabIndex = 11
        '
        'empadd2
        '
        Me.empadd2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empadd2.Location = New System.Drawing.Point(142, 302)
        Me.empadd2.Name = "empadd2"
        Me.empadd2.Size = New System.Drawing.Size(188, 21)
        Me.empadd2.TabIndex = 10
        '
        'empadd1
        '
        Me.empadd1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empadd1.Location = New System.Drawing.Point(142, 275)
        Me.empadd1.Name = "empadd1"
        Me.empadd1.Size = New System.Drawing.Size(188, 21)
        Me.empadd1.TabIndex = 9
        '
        'empsuper
        '
        Me.empsuper.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empsuper.Location = New System.Drawing.Point(142, 248)
        Me.empsuper.Name = "empsuper"
        Me.empsuper.Size = New System.Drawing.Size(188, 21)
        Me.empsuper.TabIndex = 8
        '
        'emptitle
        '
        Me.emptitle.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emptitle.Location = New System.Drawing.Point(142, 40)
        Me.emptitle.Name = "emptitle"
        Me.emptitle.Size = New System.Drawing.Size(188, 21)
        Me.emptitle.TabIndex = 1
        '
        'empname
        '
        Me.empname.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empname.Location = New System.Drawing.Point(142, 14)
        Me.empname.Name = "empname"
        Me.empname.Size = New System.Drawing.Size(188, 21)
        Me.empname.TabIndex = 0
        '
        'empreason
        '
        Me.empreason.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.empreason.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empreason.Location = New System.Drawing.Point(142, 148)
        Me.empreason.Name = "empreason"
        Me.empreason.Size = New System.Drawing.Size(188, 44)
        Me.empreason.TabIndex = 6
        Me.empreason.Text = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 156)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(117, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Reason Description"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 127)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 13)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Reason Code"
        '
        'empcode
        '
        Me.empcode.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empcode.FormattingEnabled = True
        Me.empcode.Items.AddRange(New Object() {"Retirement", "Resignation", "Suspension", "Termination", "Immediate Suspension", "Immediate Termination"})
        Me.empcode.Location = New System.Drawing.Point(142, 121)
        Me.empcode.Name = "empcode"
        Me.empcode.Size = New System.Drawing.Size(188, 21)
        Me.empcode.TabIndex = 5
        '
        'sendbutton
        '
        Me.sendbutton.Image = CType(resources.GetObject("sendbutton.Image"), System.Drawing.Image)
        Me.sendbutton.Location = New System.Drawing.Point(17, 388)
        Me.sendbutton.Name = "sendbutton"
        Me.sendbutton.Size = New System.Drawing.Size(126, 36)
        Me.sendbutton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.sendbutton.TabIndex = 26
        Me.sendbutton.TabStop = False
        '
        'emploc
        '
        Me.emploc.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emploc.Location = New System.Drawing.Point(142, 67)
        Me.emploc.Name = "emploc"
        Me.emploc.Size = New System.Drawing.Size(188, 21)
        Me.emploc.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 71)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(54, 13)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "Location"
        '
        'HRName
        '
        Me.HRName.AutoSize = True
        Me.HRName.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.HRName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HRName.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.HRName.ForeColor = System.Drawing.Color.White
        Me.HRName.Location = New System.Drawing.Point(153, 410)
        Me.HRName.Name = "HRName"
        Me.HRName.Size = New System.Drawing.Size(55, 14)
        Me.HRName.TabIndex = 28
        Me.HRName.Text = "HRName"
        '
        'hrpass
        '
        Me.hrpass.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hrpass.Location = New System.Drawing.Point(153, 386)
        Me.hrpass.Name = "hrpass"
        Me.hrpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.hrpass.Size = New System.Drawing.Size(177, 21)
        Me.hrpass.TabIndex = 13
        '
        'empFinNote
        '
        Me.empFinNote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.empFinNote.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empFinNote.Location = New System.Drawing.Point(142, 198)
        Me.empFinNote.Name = "empFinNote"
        Me.empFinNote.Size = New System.Drawing.Size(188, 44)
        Me.empFinNote.TabIndex = 7
        Me.empFinNote.Text = ""
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(16, 207)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 13)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "Finance Only"
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(350, 437)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.empFinNote)
        Me.Controls.Add(Me.HRName)
        Me.Controls.Add(Me.hrpass)
        Me.Controls.Add(Me.sendbutton)
        Me.Controls.Add(Me.empcode)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.empreason)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.empend)
        Me.Controls.Add(Me.empadd4)
        Me.Controls.Add(Me.empadd3)
        Me.Controls.Add(Me.empadd2)
        Me.Controls.Add(Me.empadd1)
        Me.Controls.Add(Me.empsuper)
        Me.Controls.Add(Me.emploc)
        Me.Controls.Add(Me.emptitle)
        Me.Controls.Add(Me.empname)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Separation"
        CType(Me.sendbutton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents empend As DateTimePicker
    Friend WithEvents empadd4 As TextBox
    Friend WithEvents empadd3 As TextBox
    Friend WithEvents empadd2 As TextBox
    Friend WithEvents empadd1 As TextBox
    Friend WithEvents empsuper As TextBox
    Friend WithEvents emptitle As TextBox
    Friend WithEvents empname As TextBox
    Friend WithEvents empreason As RichTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents empcode As ComboBox
    Friend WithEvents sendbutton As PictureBox
    Friend WithEvents emploc As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents HRName As Label
    Friend WithEvents hrpass As TextBox
    Friend WithEvents empFinNote As RichTextBox
    Friend WithEvents Label13 As Label
End Class
