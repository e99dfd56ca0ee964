<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StartupForm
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
        Me.sepbutton = New System.Windows.Forms.Button()
        Me.pcbutton = New System.Windows.Forms.Button()
        Me.finbutton = New System.Windows.Forms.Button()
        Me.tempbutton = New System.Windows.Forms.Button()
        Me.itinbutton = New System.Windows.Forms.Button()
        Me.setbutton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'sepbutton
        '
        Me.sepbutton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sepbutton.Location = New System.Drawing.Point(12, 12)
        Me.sepbutton.Name = "sepbutton"
        Me.sepbutton.Size = New System.Drawing.Size(180, 30)
        Me.sepbutton.TabIndex = 0
        Me.sepbutton.Text = "Separation"
        Me.sepbutton.UseVisualStyleBackColor = True
        '
        'pcbutton
        '
        Me.pcbutton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pcbutton.Location = New System.Drawing.Point(12, 48)
        Me.pcbutton.Name = "pcbutton"
        Me.pcbutton.Size = New System.Drawing.Size(180, 30)
        Me.pcbutton.TabIndex = 1
        Me.pcbutton.Text = "Personnel Change"
        Me.pcbutton.UseVisualStyleBackColor = True
        '
        'finbutton
        '
        Me.finbutton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.finbutton.Location = New System.Drawing.Point(12, 84)
        Me.finbutton.Name = "finbutton"
        Me.finbutton.Size = New System.Drawing.Size(180, 30)
        Me.finbutton.TabIndex = 2
        Me.finbutton.Text = "Finance Change"
        Me.finbutton.UseVisualStyleBackColor = True
        '
        'tempbutton
        '
        Me.tempbutton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tempbutton.Location = New System.Drawing.Point(12, 120)
        Me.tempbutton.Name = "tempbutton"
        Me.tempbutton.Size = New System.Drawing.Size(180, 30)
        Me.tempbutton.TabIndex = 3
        Me.tempbutton.Text = "Temp Agency Hire"
        Me.tempbutton.UseVisualStyleBackColor = True
        '
        'itinbutton
        '
        Me.itinbutton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.itinbutton.Location = New System.Drawing.Point(12, 156)
        Me.itinbutton.Name = "itinbutton"
        Me.itinbutton.Size = New System.Drawing.Size(180, 30)
        Me.itinbutton.TabIndex = 4
        Me.itinbutton.Text = "Itinerary Update"
        Me.itinbutton.UseVisualStyleBackColor = True
        '
        'setbutton
        '
        Me.setbutton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.setbutton.Location = New System.Drawing.Point(12, 192)
        Me.setbutton.Name = "setbutton"
        Me.setbutton.Size = New System.Drawing.Size(180, 30)
        Me.setbutton.TabIndex = 5
        Me.setbutton.Text = "Settings"
        Me.setbutton.UseVisualStyleBackColor = True
        '
        'StartupForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(204, 228)
        Me.Controls.Add(Me.sepbutton)
        Me.Controls.Add(Me.pcbutton)
        Me.Controls.Add(Me.finbutton)
        Me.Controls.Add(Me.tempbutton)
        Me.Controls.Add(Me.itinbutton)
        Me.Controls.Add(Me.setbutton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "StartupForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HRNotifier"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents sepbutton As Button
    Friend WithEvents pcbutton As Button
    Friend WithEvents finbutton As Button
    Friend WithEvents tempbutton As Button
    Friend WithEvents itinbutton As Button
    Friend WithEvents setbutton As Button
End Class
