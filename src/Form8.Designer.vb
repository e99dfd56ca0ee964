<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form8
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form8))
        Me.empnotes = New System.Windows.Forms.RichTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.empchange = New System.Windows.Forms.DateTimePicker()
        Me.empname = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.HRName = New System.Windows.Forms.Label()
        Me.hrpass = New System.Windows.Forms.TextBox()
        Me.sendbutton = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sendbutton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'empnotes
        '
        Me.empnotes.BackColor = System.Drawing.Color.White
        Me.empnotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.empnotes.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empnotes.Location = New System.Drawing.Point(161, 77)
        Me.empnotes.Name = "empnotes"
        Me.empnotes.Size = New System.Drawing.Size(188, 84)
        Me.empnotes.TabIndex = 55
        Me.empnotes.Text = ""
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(17, 83)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(93, 13)
        Me.Label17.TabIndex = 56
        Me.Label17.Text = "Itinerary Notes"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(17, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 53
        Me.Label6.Text = "Date"
        '
        'empchange
        '
        Me.empchange.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empchange.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.empchange.Location = New System.Drawing.Point(161, 39)
        Me.empchange.Name = "empchange"
        Me.empchange.Size = New System.Drawing.Size(188, 21)
        Me.empchange.TabIndex = 52
        Me.empchange.Value = New Date(2019, 9, 18, 0, 0, 0, 0)
        '
        'empname
        '
        Me.empname.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empname.Location = New System.Drawing.Point(161, 12)
        Me.empname.Name = "empname"
        Me.empname.Size = New System.Drawing.Size(188, 21)
        Me.empname.TabIndex = 51
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(17, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "Employee Name"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(113, 79)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(42, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 57
        Me.PictureBox1.TabStop = False
        '
        'HRName
        '
        Me.HRName.AutoSize = True
        Me.HRName.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.HRName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HRName.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.HRName.ForeColor = System.Drawing.Color.White
        Me.HRName.Location = New System.Drawing.Point(161, 199)
        Me.HRName.Name = "HRName"
        Me.HRName.Size = New System.Drawing.Size(55, 14)
        Me.HRName.TabIndex = 60
        Me.HRName.Text = "HRName"
        '
        'hrpass
        '
        Me.hrpass.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hrpass.Location = New System.Drawing.Point(161, 175)
        Me.hrpass.Name = "hrpass"
        Me.hrpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.hrpass.Size = New System.Drawing.Size(188, 21)
        Me.hrpass.TabIndex = 59
        '
        'sendbutton
        '
        Me.sendbutton.Image = CType(resources.GetObject("sendbutton.Image"), System.Drawing.Image)
        Me.sendbutton.Location = New System.Drawing.Point(20, 175)
        Me.sendbutton.Name = "sendbutton"
        Me.sendbutton.Size = New System.Drawing.Size(126, 36)
        Me.sendbutton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.sendbutton.TabIndex = 58
        Me.sendbutton.TabStop = False
        '
        'Form8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(368, 226)
        Me.Controls.Add(Me.HRName)
        Me.Controls.Add(Me.hrpass)
        Me.Controls.Add(Me.sendbutton)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.empnotes)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.empchange)
        Me.Controls.Add(Me.empname)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form8"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Itinerary Update"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sendbutton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents empnotes As RichTextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents empchange As DateTimePicker
    Friend WithEvents empname As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents HRName As Label
    Friend WithEvents hrpass As TextBox
    Friend WithEvents sendbutton As PictureBox
End Class
