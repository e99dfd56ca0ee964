<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.Label6 = New System.Windows.Forms.Label()
        Me.empchange = New System.Windows.Forms.DateTimePicker()
        Me.empname = New System.Windows.Forms.TextBox()
        Me.sendbutton = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.emptappr = New System.Windows.Forms.TextBox()
        Me.emphw = New System.Windows.Forms.TextBox()
        Me.empsick = New System.Windows.Forms.TextBox()
        Me.empfhol = New System.Windows.Forms.TextBox()
        Me.emphol = New System.Windows.Forms.TextBox()
        Me.empvac = New System.Windows.Forms.TextBox()
        Me.empwcomp = New System.Windows.Forms.TextBox()
        Me.empsalary = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.HRName = New System.Windows.Forms.Label()
        Me.hrpass = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.empshift2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.empshift3 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.emptourbonus = New System.Windows.Forms.TextBox()
        Me.empnotes = New System.Windows.Forms.RichTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        CType(Me.sendbutton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(19, 46)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Effective Date"
        '
        'empchange
        '
        Me.empchange.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empchange.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.empchange.Location = New System.Drawing.Point(151, 41)
        Me.empchange.Name = "empchange"
        Me.empchange.Size = New System.Drawing.Size(188, 21)
        Me.empchange.TabIndex = 1
        Me.empchange.Value = New Date(2019, 9, 18, 0, 0, 0, 0)
        '
        'empname
        '
        Me.empname.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empname.Location = New System.Drawing.Point(151, 14)
        Me.empname.Name = "empname"
        Me.empname.Size = New System.Drawing.Size(188, 21)
        Me.empname.TabIndex = 0
        '
        'sendbutton
        '
        Me.sendbutton.Image = CType(resources.GetObject("sendbutton.Image"), System.Drawing.Image)
        Me.sendbutton.Location = New System.Drawing.Point(19, 456)
        Me.sendbutton.Name = "sendbutton"
        Me.sendbutton.Size = New System.Drawing.Size(126, 36)
        Me.sendbutton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.sendbutton.TabIndex = 7
        Me.sendbutton.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Employee Name"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(19, 342)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(123, 13)
        Me.Label30.TabIndex = 21
        Me.Label30.Text = "Timesheet Approver"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(19, 315)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(105, 13)
        Me.Label29.TabIndex = 22
        Me.Label29.Text = "Health / Wellness"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(19, 288)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(64, 13)
        Me.Label28.TabIndex = 23
        Me.Label28.Text = "Sick Days"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(19, 261)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(97, 13)
        Me.Label27.TabIndex = 24
        Me.Label27.Text = "Floating Holiday"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(19, 180)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(95, 13)
        Me.Label24.TabIndex = 25
        Me.Label24.Text = "Worker's Comp"
        '
        'emptappr
        '
        Me.emptappr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emptappr.Location = New System.Drawing.Point(151, 338)
        Me.emptappr.Name = "emptappr"
        Me.emptappr.Size = New System.Drawing.Size(188, 21)
        Me.emptappr.TabIndex = 12
        '
        'emphw
        '
        Me.emphw.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emphw.Location = New System.Drawing.Point(151, 311)
        Me.emphw.Name = "emphw"
        Me.emphw.Size = New System.Drawing.Size(188, 21)
        Me.emphw.TabIndex = 11
        '
        'empsick
        '
        Me.empsick.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empsick.Location = New System.Drawing.Point(151, 284)
        Me.empsick.Name = "empsick"
        Me.empsick.Size = New System.Drawing.Size(188, 21)
        Me.empsick.TabIndex = 10
        '
        'empfhol
        '
        Me.empfhol.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empfhol.Location = New System.Drawing.Point(151, 257)
        Me.empfhol.Name = "empfhol"
        Me.empfhol.Size = New System.Drawing.Size(188, 21)
        Me.empfhol.TabIndex = 9
        '
        'emphol
        '
        Me.emphol.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emphol.Location = New System.Drawing.Point(151, 230)
        Me.emphol.Name = "emphol"
        Me.emphol.Size = New System.Drawing.Size(188, 21)
        Me.emphol.TabIndex = 8
        '
        'empvac
        '
        Me.empvac.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empvac.Location = New System.Drawing.Point(151, 203)
        Me.empvac.Name = "empvac"
        Me.empvac.Size = New System.Drawing.Size(188, 21)
        Me.empvac.TabIndex = 7
        '
        'empwcomp
        '
        Me.empwcomp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empwcomp.Location = New System.Drawing.Point(151, 176)
        Me.empwcomp.Name = "empwcomp"
        Me.empwcomp.Size = New System.Drawing.Size(188, 21)
        Me.empwcomp.TabIndex = 6
        '
        'empsalary
        '
        Me.empsalary.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empsalary.Location = New System.Drawing.Point(151, 68)
        Me.empsalary.Name = "empsalary"
        Me.empsalary.Size = New System.Drawing.Size(188, 21)
        Me.empsalary.TabIndex = 2
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(19, 234)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(49, 13)
        Me.Label26.TabIndex = 26
        Me.Label26.Text = "Holiday"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(19, 207)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(55, 13)
        Me.Label25.TabIndex = 27
        Me.Label25.Text = "Vacation"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Salary"
        '
        'HRName
        '
        Me.HRName.AutoSize = True
        Me.HRName.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.HRName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HRName.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.HRName.ForeColor = System.Drawing.Color.White
        Me.HRName.Location = New System.Drawing.Point(151, 479)
        Me.HRName.Name = "HRName"
        Me.HRName.Size = New System.Drawing.Size(55, 14)
        Me.HRName.TabIndex = 42
        Me.HRName.Text = "HRName"
        '
        'hrpass
        '
        Me.hrpass.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hrpass.Location = New System.Drawing.Point(151, 455)
        Me.hrpass.Name = "hrpass"
        Me.hrpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.hrpass.Size = New System.Drawing.Size(188, 21)
        Me.hrpass.TabIndex = 41
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(19, 101)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "2nd Shift"
        '
        'empshift2
        '
        Me.empshift2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empshift2.Location = New System.Drawing.Point(151, 95)
        Me.empshift2.Name = "empshift2"
        Me.empshift2.Size = New System.Drawing.Size(188, 21)
        Me.empshift2.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(19, 129)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "3rd Shift"
        '
        'empshift3
        '
        Me.empshift3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empshift3.Location = New System.Drawing.Point(151, 122)
        Me.empshift3.Name = "empshift3"
        Me.empshift3.Size = New System.Drawing.Size(188, 21)
        Me.empshift3.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(19, 154)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(111, 13)
        Me.Label5.TabIndex = 48
        Me.Label5.Text = "End of Tour Bonus"
        '
        'emptourbonus
        '
        Me.emptourbonus.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emptourbonus.Location = New System.Drawing.Point(151, 149)
        Me.emptourbonus.Name = "emptourbonus"
        Me.emptourbonus.Size = New System.Drawing.Size(188, 21)
        Me.emptourbonus.TabIndex = 5
        '
        'empnotes
        '
        Me.empnotes.BackColor = System.Drawing.Color.White
        Me.empnotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.empnotes.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empnotes.Location = New System.Drawing.Point(151, 365)
        Me.empnotes.Name = "empnotes"
        Me.empnotes.Size = New System.Drawing.Size(188, 84)
        Me.empnotes.TabIndex = 49
        Me.empnotes.Text = ""
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(19, 367)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(99, 13)
        Me.Label17.TabIndex = 50
        Me.Label17.Text = "Additional Notes"
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(361, 506)
        Me.Controls.Add(Me.empnotes)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.emptourbonus)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.empshift3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.empshift2)
        Me.Controls.Add(Me.HRName)
        Me.Controls.Add(Me.hrpass)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.emptappr)
        Me.Controls.Add(Me.emphw)
        Me.Controls.Add(Me.empsick)
        Me.Controls.Add(Me.empfhol)
        Me.Controls.Add(Me.emphol)
        Me.Controls.Add(Me.empvac)
        Me.Controls.Add(Me.empwcomp)
        Me.Controls.Add(Me.empsalary)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.empchange)
        Me.Controls.Add(Me.empname)
        Me.Controls.Add(Me.sendbutton)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Finance Change"
        CType(Me.sendbutton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label6 As Label
    Friend WithEvents empchange As DateTimePicker
    Friend WithEvents empname As TextBox
    Friend WithEvents sendbutton As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents emptappr As TextBox
    Friend WithEvents emphw As TextBox
    Friend WithEvents empsick As TextBox
    Friend WithEvents empfhol As TextBox
    Friend WithEvents emphol As TextBox
    Friend WithEvents empvac As TextBox
    Friend WithEvents empwcomp As TextBox
    Friend WithEvents empsalary As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents HRName As Label
    Friend WithEvents hrpass As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents empshift2 As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents empshift3 As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents emptourbonus As TextBox
    Friend WithEvents empnotes As RichTextBox
    Friend WithEvents Label17 As Label
End Class
