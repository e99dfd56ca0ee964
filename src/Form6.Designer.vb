<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form6
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6))
        Me.sendbutton = New System.Windows.Forms.PictureBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.empprog = New System.Windows.Forms.TextBox()
        Me.emploc = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.emptech = New System.Windows.Forms.ComboBox()
        Me.empstart = New System.Windows.Forms.DateTimePicker()
        Me.empphone = New System.Windows.Forms.TextBox()
        Me.empadd4 = New System.Windows.Forms.TextBox()
        Me.empadd3 = New System.Windows.Forms.TextBox()
        Me.empadd2 = New System.Windows.Forms.TextBox()
        Me.empadd1 = New System.Windows.Forms.TextBox()
        Me.empsuper = New System.Windows.Forms.TextBox()
        Me.empagency = New System.Windows.Forms.TextBox()
        Me.empemail = New System.Windows.Forms.TextBox()
        Me.emptitle = New System.Windows.Forms.TextBox()
        Me.empname = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.empnotes = New System.Windows.Forms.RichTextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.emptappr = New System.Windows.Forms.TextBox()
        Me.empbillrate = New System.Windows.Forms.TextBox()
        Me.HRName = New System.Windows.Forms.Label()
        Me.hrpass = New System.Windows.Forms.TextBox()
        CType(Me.sendbutton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'sendbutton
        '
        Me.sendbutton.Image = CType(resources.GetObject("sendbutton.Image"), System.Drawing.Image)
        Me.sendbutton.Location = New System.Drawing.Point(18, 429)
        Me.sendbutton.Name = "sendbutton"
        Me.sendbutton.Size = New System.Drawing.Size(126, 36)
        Me.sendbutton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.sendbutton.TabIndex = 5
        Me.sendbutton.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(333, 409)
        Me.TabControl1.TabIndex = 9
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.empprog)
        Me.TabPage1.Controls.Add(Me.emploc)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.emptech)
        Me.TabPage1.Controls.Add(Me.empstart)
        Me.TabPage1.Controls.Add(Me.empphone)
        Me.TabPage1.Controls.Add(Me.empadd4)
        Me.TabPage1.Controls.Add(Me.empadd3)
        Me.TabPage1.Controls.Add(Me.empadd2)
        Me.TabPage1.Controls.Add(Me.empadd1)
        Me.TabPage1.Controls.Add(Me.empsuper)
        Me.TabPage1.Controls.Add(Me.empagency)
        Me.TabPage1.Controls.Add(Me.empemail)
        Me.TabPage1.Controls.Add(Me.emptitle)
        Me.TabPage1.Controls.Add(Me.empname)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(325, 383)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'empprog
        '
        Me.empprog.Location = New System.Drawing.Point(123, 193)
        Me.empprog.Name = "empprog"
        Me.empprog.Size = New System.Drawing.Size(188, 21)
        Me.empprog.TabIndex = 7
        '
        'emploc
        '
        Me.emploc.Location = New System.Drawing.Point(123, 167)
        Me.emploc.Name = "emploc"
        Me.emploc.Size = New System.Drawing.Size(188, 21)
        Me.emploc.TabIndex = 6
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(9, 198)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 13)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "Program"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(9, 172)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(54, 13)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "Location"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(9, 67)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(91, 13)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Phone Number"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(9, 354)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(110, 13)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Technology Needs"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(9, 328)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(106, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Addt'l Notification"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(9, 302)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(106, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Addt'l Notification"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(9, 277)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(106, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Addt'l Notification"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(9, 250)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 13)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Addt'l Notification"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(9, 224)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 13)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Supervisor"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(9, 146)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Start Date"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(9, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Personal Email"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Agency"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 94)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Position/Title"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Employee Name"
        '
        'emptech
        '
        Me.emptech.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emptech.FormattingEnabled = True
        Me.emptech.Items.AddRange(New Object() {"Yes", "No", "Not Sure", "Email Only"})
        Me.emptech.Location = New System.Drawing.Point(123, 349)
        Me.emptech.Name = "emptech"
        Me.emptech.Size = New System.Drawing.Size(188, 21)
        Me.emptech.TabIndex = 13
        '
        'empstart
        '
        Me.empstart.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empstart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.empstart.Location = New System.Drawing.Point(123, 141)
        Me.empstart.Name = "empstart"
        Me.empstart.Size = New System.Drawing.Size(188, 21)
        Me.empstart.TabIndex = 5
        '
        'empphone
        '
        Me.empphone.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empphone.Location = New System.Drawing.Point(123, 63)
        Me.empphone.Name = "empphone"
        Me.empphone.Size = New System.Drawing.Size(188, 21)
        Me.empphone.TabIndex = 3
        '
        'empadd4
        '
        Me.empadd4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empadd4.Location = New System.Drawing.Point(123, 323)
        Me.empadd4.Name = "empadd4"
        Me.empadd4.Size = New System.Drawing.Size(188, 21)
        Me.empadd4.TabIndex = 12
        '
        'empadd3
        '
        Me.empadd3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empadd3.Location = New System.Drawing.Point(123, 297)
        Me.empadd3.Name = "empadd3"
        Me.empadd3.Size = New System.Drawing.Size(188, 21)
        Me.empadd3.TabIndex = 11
        '
        'empadd2
        '
        Me.empadd2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empadd2.Location = New System.Drawing.Point(123, 271)
        Me.empadd2.Name = "empadd2"
        Me.empadd2.Size = New System.Drawing.Size(188, 21)
        Me.empadd2.TabIndex = 10
        '
        'empadd1
        '
        Me.empadd1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empadd1.Location = New System.Drawing.Point(123, 245)
        Me.empadd1.Name = "empadd1"
        Me.empadd1.Size = New System.Drawing.Size(188, 21)
        Me.empadd1.TabIndex = 9
        '
        'empsuper
        '
        Me.empsuper.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empsuper.Location = New System.Drawing.Point(123, 219)
        Me.empsuper.Name = "empsuper"
        Me.empsuper.Size = New System.Drawing.Size(188, 21)
        Me.empsuper.TabIndex = 8
        '
        'empagency
        '
        Me.empagency.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empagency.Location = New System.Drawing.Point(123, 115)
        Me.empagency.Name = "empagency"
        Me.empagency.Size = New System.Drawing.Size(188, 21)
        Me.empagency.TabIndex = 4
        '
        'empemail
        '
        Me.empemail.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empemail.Location = New System.Drawing.Point(123, 37)
        Me.empemail.Name = "empemail"
        Me.empemail.Size = New System.Drawing.Size(188, 21)
        Me.empemail.TabIndex = 2
        '
        'emptitle
        '
        Me.emptitle.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emptitle.Location = New System.Drawing.Point(123, 89)
        Me.emptitle.Name = "emptitle"
        Me.emptitle.Size = New System.Drawing.Size(188, 21)
        Me.emptitle.TabIndex = 1
        '
        'empname
        '
        Me.empname.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empname.Location = New System.Drawing.Point(123, 11)
        Me.empname.Name = "empname"
        Me.empname.Size = New System.Drawing.Size(188, 21)
        Me.empname.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.empnotes)
        Me.TabPage4.Controls.Add(Me.Label30)
        Me.TabPage4.Controls.Add(Me.Label23)
        Me.TabPage4.Controls.Add(Me.emptappr)
        Me.TabPage4.Controls.Add(Me.empbillrate)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(325, 383)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Finance"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(23, 245)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(277, 13)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Additional Notes - All groups will receive."
        '
        'empnotes
        '
        Me.empnotes.Location = New System.Drawing.Point(24, 265)
        Me.empnotes.Name = "empnotes"
        Me.empnotes.Size = New System.Drawing.Size(276, 96)
        Me.empnotes.TabIndex = 2
        Me.empnotes.Text = ""
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(21, 47)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(123, 13)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "Timesheet Approver"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(21, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(54, 13)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Bill Rate"
        '
        'emptappr
        '
        Me.emptappr.Location = New System.Drawing.Point(150, 43)
        Me.emptappr.Name = "emptappr"
        Me.emptappr.Size = New System.Drawing.Size(150, 21)
        Me.emptappr.TabIndex = 1
        '
        'empbillrate
        '
        Me.empbillrate.Location = New System.Drawing.Point(150, 16)
        Me.empbillrate.Name = "empbillrate"
        Me.empbillrate.Size = New System.Drawing.Size(150, 21)
        Me.empbillrate.TabIndex = 0
        '
        'HRName
        '
        Me.HRName.AutoSize = True
        Me.HRName.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.HRName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HRName.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.HRName.ForeColor = System.Drawing.Color.White
        Me.HRName.Location = New System.Drawing.Point(150, 452)
        Me.HRName.Name = "HRName"
        Me.HRName.Size = New System.Drawing.Size(55, 14)
        Me.HRName.TabIndex = 44
        Me.HRName.Text = "HRName"
        '
        'hrpass
        '
        Me.hrpass.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hrpass.Location = New System.Drawing.Point(150, 428)
        Me.hrpass.Name = "hrpass"
        Me.hrpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.hrpass.Size = New System.Drawing.Size(188, 21)
        Me.hrpass.TabIndex = 43
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(356, 479)
        Me.Controls.Add(Me.HRName)
        Me.Controls.Add(Me.hrpass)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.sendbutton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Temp Agency Hire"
        CType(Me.sendbutton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents sendbutton As PictureBox
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents empprog As TextBox
    Friend WithEvents emploc As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents emptech As ComboBox
    Friend WithEvents empstart As DateTimePicker
    Friend WithEvents empphone As TextBox
    Friend WithEvents empadd4 As TextBox
    Friend WithEvents empadd3 As TextBox
    Friend WithEvents empadd2 As TextBox
    Friend WithEvents empadd1 As TextBox
    Friend WithEvents empsuper As TextBox
    Friend WithEvents empagency As TextBox
    Friend WithEvents empemail As TextBox
    Friend WithEvents emptitle As TextBox
    Friend WithEvents empname As TextBox
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents Label17 As Label
    Friend WithEvents empnotes As RichTextBox
    Friend WithEvents Label30 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents emptappr As TextBox
    Friend WithEvents empbillrate As TextBox
    Friend WithEvents HRName As Label
    Friend WithEvents hrpass As TextBox
End Class
