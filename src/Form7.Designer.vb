<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form7))
        Me.emphrrep = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.gen1 = New System.Windows.Forms.TextBox()
        Me.gen2 = New System.Windows.Forms.TextBox()
        Me.gen3 = New System.Windows.Forms.TextBox()
        Me.gen4 = New System.Windows.Forms.TextBox()
        Me.gen5 = New System.Windows.Forms.TextBox()
        Me.gen6 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.emphruser = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.hrpass = New System.Windows.Forms.TextBox()
        Me.fin1 = New System.Windows.Forms.TextBox()
        Me.fin2 = New System.Windows.Forms.TextBox()
        Me.fin3 = New System.Windows.Forms.TextBox()
        Me.fin4 = New System.Windows.Forms.TextBox()
        Me.fin5 = New System.Windows.Forms.TextBox()
        Me.fin6 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pii1 = New System.Windows.Forms.TextBox()
        Me.pii2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.emphrname = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.emphremail = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'emphrrep
        '
        Me.emphrrep.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emphrrep.Location = New System.Drawing.Point(196, 46)
        Me.emphrrep.Name = "emphrrep"
        Me.emphrrep.Size = New System.Drawing.Size(162, 21)
        Me.emphrrep.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Firebrick
        Me.Label1.Location = New System.Drawing.Point(18, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(148, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "HR Representative Email"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(364, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(132, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.TabStop = False
        Me.Button1.Text = "Save Settings"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'gen1
        '
        Me.gen1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gen1.Location = New System.Drawing.Point(24, 154)
        Me.gen1.Name = "gen1"
        Me.gen1.Size = New System.Drawing.Size(164, 21)
        Me.gen1.TabIndex = 5
        '
        'gen2
        '
        Me.gen2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gen2.Location = New System.Drawing.Point(24, 180)
        Me.gen2.Name = "gen2"
        Me.gen2.Size = New System.Drawing.Size(164, 21)
        Me.gen2.TabIndex = 6
        '
        'gen3
        '
        Me.gen3.BackColor = System.Drawing.SystemColors.Window
        Me.gen3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gen3.Location = New System.Drawing.Point(24, 206)
        Me.gen3.Name = "gen3"
        Me.gen3.Size = New System.Drawing.Size(164, 21)
        Me.gen3.TabIndex = 7
        '
        'gen4
        '
        Me.gen4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gen4.Location = New System.Drawing.Point(24, 232)
        Me.gen4.Name = "gen4"
        Me.gen4.Size = New System.Drawing.Size(164, 21)
        Me.gen4.TabIndex = 8
        '
        'gen5
        '
        Me.gen5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gen5.Location = New System.Drawing.Point(24, 258)
        Me.gen5.Name = "gen5"
        Me.gen5.Size = New System.Drawing.Size(164, 21)
        Me.gen5.TabIndex = 9
        '
        'gen6
        '
        Me.gen6.BackColor = System.Drawing.SystemColors.Info
        Me.gen6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gen6.Location = New System.Drawing.Point(24, 284)
        Me.gen6.Name = "gen6"
        Me.gen6.Size = New System.Drawing.Size(164, 21)
        Me.gen6.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Enabled = False
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(23, 138)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(146, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "General Dispatch Emails"
        '
        'emphruser
        '
        Me.emphruser.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emphruser.Location = New System.Drawing.Point(196, 74)
        Me.emphruser.Name = "emphruser"
        Me.emphruser.Size = New System.Drawing.Size(162, 21)
        Me.emphruser.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Firebrick
        Me.Label3.Location = New System.Drawing.Point(18, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(175, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "HR Representative Username"
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(364, 100)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(164, 23)
        Me.Button2.TabIndex = 4
        Me.Button2.TabStop = False
        Me.Button2.Text = "Test Settings"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'hrpass
        '
        Me.hrpass.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hrpass.Location = New System.Drawing.Point(364, 74)
        Me.hrpass.Name = "hrpass"
        Me.hrpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.hrpass.Size = New System.Drawing.Size(164, 21)
        Me.hrpass.TabIndex = 4
        '
        'fin1
        '
        Me.fin1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fin1.Location = New System.Drawing.Point(194, 154)
        Me.fin1.Name = "fin1"
        Me.fin1.Size = New System.Drawing.Size(164, 21)
        Me.fin1.TabIndex = 11
        '
        'fin2
        '
        Me.fin2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fin2.Location = New System.Drawing.Point(194, 180)
        Me.fin2.Name = "fin2"
        Me.fin2.Size = New System.Drawing.Size(164, 21)
        Me.fin2.TabIndex = 12
        '
        'fin3
        '
        Me.fin3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fin3.Location = New System.Drawing.Point(194, 206)
        Me.fin3.Name = "fin3"
        Me.fin3.Size = New System.Drawing.Size(164, 21)
        Me.fin3.TabIndex = 13
        '
        'fin4
        '
        Me.fin4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fin4.Location = New System.Drawing.Point(194, 232)
        Me.fin4.Name = "fin4"
        Me.fin4.Size = New System.Drawing.Size(164, 21)
        Me.fin4.TabIndex = 14
        '
        'fin5
        '
        Me.fin5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fin5.Location = New System.Drawing.Point(194, 258)
        Me.fin5.Name = "fin5"
        Me.fin5.Size = New System.Drawing.Size(164, 21)
        Me.fin5.TabIndex = 15
        '
        'fin6
        '
        Me.fin6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fin6.Location = New System.Drawing.Point(194, 284)
        Me.fin6.Name = "fin6"
        Me.fin6.Size = New System.Drawing.Size(164, 21)
        Me.fin6.TabIndex = 16
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Enabled = False
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(193, 138)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Finance Dispatch Emails"
        '
        'pii1
        '
        Me.pii1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pii1.Location = New System.Drawing.Point(364, 154)
        Me.pii1.Name = "pii1"
        Me.pii1.Size = New System.Drawing.Size(164, 21)
        Me.pii1.TabIndex = 17
        '
        'pii2
        '
        Me.pii2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pii2.Location = New System.Drawing.Point(364, 180)
        Me.pii2.Name = "pii2"
        Me.pii2.Size = New System.Drawing.Size(164, 21)
        Me.pii2.TabIndex = 18
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Enabled = False
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(363, 138)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "PII Dispatch Emails"
        '
        'emphrname
        '
        Me.emphrname.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emphrname.Location = New System.Drawing.Point(196, 17)
        Me.emphrname.Name = "emphrname"
        Me.emphrname.Size = New System.Drawing.Size(162, 21)
        Me.emphrname.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Firebrick
        Me.Label6.Location = New System.Drawing.Point(18, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "HR Representative Name"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.RichTextBox1.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.RichTextBox1.Location = New System.Drawing.Point(364, 206)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(164, 99)
        Me.RichTextBox1.TabIndex = 6
        Me.RichTextBox1.TabStop = False
        Me.RichTextBox1.Text = "HR representatives should enter their name, email address, and email username. Di" &
    "spatch emails can be a single email address or a distrobution group (recommended" &
    ")." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "https://hrapps.company.example"
        '
        'emphremail
        '
        Me.emphremail.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emphremail.Location = New System.Drawing.Point(196, 101)
        Me.emphremail.Name = "emphremail"
        Me.emphremail.Size = New System.Drawing.Size(162, 21)
        Me.emphremail.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Firebrick
        Me.Label7.Location = New System.Drawing.Point(18, 105)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "HR Group Email"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(376, 58)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(139, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Enter password to test."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(502, 17)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(26, 22)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = False
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.RichTextBox2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.RichTextBox2.Location = New System.Drawing.Point(27, 311)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(292, 82)
        Me.RichTextBox2.TabIndex = 20
        Me.RichTextBox2.TabStop = False
        Me.RichTextBox2.Text = resources.GetString("RichTextBox2.Text")
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(327, 294)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(206, 105)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 21
        Me.PictureBox2.TabStop = False
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(552, 391)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.hrpass)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.fin6)
        Me.Controls.Add(Me.fin5)
        Me.Controls.Add(Me.gen6)
        Me.Controls.Add(Me.fin4)
        Me.Controls.Add(Me.gen5)
        Me.Controls.Add(Me.fin3)
        Me.Controls.Add(Me.pii2)
        Me.Controls.Add(Me.gen4)
        Me.Controls.Add(Me.fin2)
        Me.Controls.Add(Me.pii1)
        Me.Controls.Add(Me.gen3)
        Me.Controls.Add(Me.fin1)
        Me.Controls.Add(Me.gen2)
        Me.Controls.Add(Me.gen1)
        Me.Controls.Add(Me.emphrname)
        Me.Controls.Add(Me.emphremail)
        Me.Controls.Add(Me.emphruser)
        Me.Controls.Add(Me.emphrrep)
        Me.Controls.Add(Me.PictureBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HRNotifier Settings"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents emphrrep As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents gen1 As TextBox
    Friend WithEvents gen2 As TextBox
    Friend WithEvents gen3 As TextBox
    Friend WithEvents gen4 As TextBox
    Friend WithEvents gen5 As TextBox
    Friend WithEvents gen6 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents emphruser As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents hrpass As TextBox
    Friend WithEvents fin1 As TextBox
    Friend WithEvents fin2 As TextBox
    Friend WithEvents fin3 As TextBox
    Friend WithEvents fin4 As TextBox
    Friend WithEvents fin5 As TextBox
    Friend WithEvents fin6 As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents pii1 As TextBox
    Friend WithEvents pii2 As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents emphrname As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents emphremail As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents RichTextBox2 As RichTextBox
    Friend WithEvents PictureBox2 As PictureBox
End Class
