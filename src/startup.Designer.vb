<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class startup
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    'Làm Form trở nên cắm dây Windows Form.
    'NOTE: Thủ tục sau đây là yêu cầu bởi Windows Form Designer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    'Có thể sửa đổi sử dụng thủ tục Windows Form Designer. 
    ' Không nên sửa đổi nó sử dụng các phương tiện Code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(startup))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SelectButton = New System.Windows.Forms.Button
        Me.Win7_x86 = New System.Windows.Forms.RadioButton
        Me.Win7_x64 = New System.Windows.Forms.RadioButton
        Me.Win7Label = New System.Windows.Forms.Label
        Me.Win8Label = New System.Windows.Forms.Label
        Me.Win8_x64 = New System.Windows.Forms.RadioButton
        Me.Win8_x86 = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'SelectButton
        '
        Me.SelectButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SelectButton.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectButton.Location = New System.Drawing.Point(72, 217)
        Me.SelectButton.Name = "SelectButton"
        Me.SelectButton.Size = New System.Drawing.Size(239, 39)
        Me.SelectButton.TabIndex = 4
        Me.SelectButton.Text = "Install USB Driver"
        Me.SelectButton.UseVisualStyleBackColor = False
        '
        'Win7_x86
        '
        Me.Win7_x86.AutoSize = True
        Me.Win7_x86.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Win7_x86.Location = New System.Drawing.Point(87, 41)
        Me.Win7_x86.Name = "Win7_x86"
        Me.Win7_x86.Size = New System.Drawing.Size(111, 19)
        Me.Win7_x86.TabIndex = 5
        Me.Win7_x86.TabStop = True
        Me.Win7_x86.Text = "32-Bit Windows"
        Me.Win7_x86.UseVisualStyleBackColor = True
        '
        'Win7_x64
        '
        Me.Win7_x64.AutoSize = True
        Me.Win7_x64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Win7_x64.Location = New System.Drawing.Point(87, 67)
        Me.Win7_x64.Name = "Win7_x64"
        Me.Win7_x64.Size = New System.Drawing.Size(110, 19)
        Me.Win7_x64.TabIndex = 6
        Me.Win7_x64.TabStop = True
        Me.Win7_x64.Text = "64-bit Windows"
        Me.Win7_x64.UseVisualStyleBackColor = True
        '
        'Win7Label
        '
        Me.Win7Label.AutoSize = True
        Me.Win7Label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Win7Label.Location = New System.Drawing.Point(54, 13)
        Me.Win7Label.Name = "Win7Label"
        Me.Win7Label.Size = New System.Drawing.Size(283, 16)
        Me.Win7Label.TabIndex = 7
        Me.Win7Label.Text = "Windows XP, Vista and 7 (unsigned drivers)"
        '
        'Win8Label
        '
        Me.Win8Label.AutoSize = True
        Me.Win8Label.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Win8Label.Location = New System.Drawing.Point(54, 101)
        Me.Win8Label.Name = "Win8Label"
        Me.Win8Label.Size = New System.Drawing.Size(224, 16)
        Me.Win8Label.TabIndex = 8
        Me.Win8Label.Text = "Windows 8 and 10 (signed drivers)"
        '
        'Win8_x64
        '
        Me.Win8_x64.AutoSize = True
        Me.Win8_x64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Win8_x64.Location = New System.Drawing.Point(86, 168)
        Me.Win8_x64.Name = "Win8_x64"
        Me.Win8_x64.Size = New System.Drawing.Size(110, 19)
        Me.Win8_x64.TabIndex = 10
        Me.Win8_x64.TabStop = True
        Me.Win8_x64.Text = "64-bit Windows"
        Me.Win8_x64.UseVisualStyleBackColor = True
        '
        'Win8_x86
        '
        Me.Win8_x86.AutoSize = True
        Me.Win8_x86.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Win8_x86.Location = New System.Drawing.Point(86, 142)
        Me.Win8_x86.Name = "Win8_x86"
        Me.Win8_x86.Size = New System.Drawing.Size(111, 19)
        Me.Win8_x86.TabIndex = 9
        Me.Win8_x86.TabStop = True
        Me.Win8_x86.Text = "32-Bit Windows"
        Me.Win8_x86.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(54, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(257, 14)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "(Also for XP, Vista or 7 that demand signed drivers)"
        '
        'startup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(369, 288)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Win8_x64)
        Me.Controls.Add(Me.Win8_x86)
        Me.Controls.Add(Me.Win8Label)
        Me.Controls.Add(Me.Win7Label)
        Me.Controls.Add(Me.Win7_x64)
        Me.Controls.Add(Me.Win7_x86)
        Me.Controls.Add(Me.SelectButton)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "startup"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Please Select Your Operating System"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SelectButton As System.Windows.Forms.Button
    Friend WithEvents Win7_x86 As System.Windows.Forms.RadioButton
    Friend WithEvents Win7_x64 As System.Windows.Forms.RadioButton
    Friend WithEvents Win7Label As System.Windows.Forms.Label
    Friend WithEvents Win8_x64 As System.Windows.Forms.RadioButton
    Friend WithEvents Win8_x86 As System.Windows.Forms.RadioButton
    Friend WithEvents Win8Label As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
