<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Showlog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.map2bspcom = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.bsp2asecom = New System.Windows.Forms.TextBox
        Me.Log2 = New System.Windows.Forms.TabPage
        Me.Log2txt = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Log1 = New System.Windows.Forms.TabPage
        Me.Log1txt = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Log2.SuspendLayout()
        Me.Log1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(572, 516)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Info"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.map2bspcom)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(566, 66)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = ".map to .bsp Command"
        '
        'map2bspcom
        '
        Me.map2bspcom.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.map2bspcom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.map2bspcom.Dock = System.Windows.Forms.DockStyle.Top
        Me.map2bspcom.Location = New System.Drawing.Point(3, 17)
        Me.map2bspcom.Multiline = True
        Me.map2bspcom.Name = "map2bspcom"
        Me.map2bspcom.ReadOnly = True
        Me.map2bspcom.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.map2bspcom.Size = New System.Drawing.Size(560, 39)
        Me.map2bspcom.TabIndex = 0
        Me.map2bspcom.WordWrap = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.bsp2asecom)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Location = New System.Drawing.Point(3, 69)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(566, 70)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = ".bsp to .ase Command"
        '
        'bsp2asecom
        '
        Me.bsp2asecom.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.bsp2asecom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.bsp2asecom.Dock = System.Windows.Forms.DockStyle.Top
        Me.bsp2asecom.Location = New System.Drawing.Point(3, 17)
        Me.bsp2asecom.Multiline = True
        Me.bsp2asecom.Name = "bsp2asecom"
        Me.bsp2asecom.ReadOnly = True
        Me.bsp2asecom.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.bsp2asecom.Size = New System.Drawing.Size(560, 39)
        Me.bsp2asecom.TabIndex = 0
        Me.bsp2asecom.WordWrap = False
        '
        'Log2
        '
        Me.Log2.Controls.Add(Me.Button6)
        Me.Log2.Controls.Add(Me.Log2txt)
        Me.Log2.Location = New System.Drawing.Point(4, 22)
        Me.Log2.Name = "Log2"
        Me.Log2.Padding = New System.Windows.Forms.Padding(3)
        Me.Log2.Size = New System.Drawing.Size(572, 516)
        Me.Log2.TabIndex = 1
        Me.Log2.Text = ".bsp to .ase"
        Me.Log2.UseVisualStyleBackColor = True
        '
        'Log2txt
        '
        Me.Log2txt.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Log2txt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Log2txt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Log2txt.Location = New System.Drawing.Point(3, 3)
        Me.Log2txt.Multiline = True
        Me.Log2txt.Name = "Log2txt"
        Me.Log2txt.ReadOnly = True
        Me.Log2txt.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Log2txt.Size = New System.Drawing.Size(566, 510)
        Me.Log2txt.TabIndex = 1
        Me.Log2txt.WordWrap = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(421, 6)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(128, 23)
        Me.Button6.TabIndex = 2
        Me.Button6.Text = "Show Warnings/Errors"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Log1
        '
        Me.Log1.Controls.Add(Me.Button5)
        Me.Log1.Controls.Add(Me.Log1txt)
        Me.Log1.Location = New System.Drawing.Point(4, 22)
        Me.Log1.Name = "Log1"
        Me.Log1.Padding = New System.Windows.Forms.Padding(3)
        Me.Log1.Size = New System.Drawing.Size(572, 516)
        Me.Log1.TabIndex = 0
        Me.Log1.Text = ".map to .bsp"
        Me.Log1.UseVisualStyleBackColor = True
        '
        'Log1txt
        '
        Me.Log1txt.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Log1txt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Log1txt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Log1txt.Location = New System.Drawing.Point(3, 3)
        Me.Log1txt.Multiline = True
        Me.Log1txt.Name = "Log1txt"
        Me.Log1txt.ReadOnly = True
        Me.Log1txt.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Log1txt.Size = New System.Drawing.Size(566, 510)
        Me.Log1txt.TabIndex = 0
        Me.Log1txt.WordWrap = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(421, 6)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(128, 23)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "Show Warnings/Errors"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Log1)
        Me.TabControl1.Controls.Add(Me.Log2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(10)
        Me.TabControl1.MinimumSize = New System.Drawing.Size(580, 542)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(580, 542)
        Me.TabControl1.TabIndex = 0
        '
        'Showlog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 542)
        Me.Controls.Add(Me.TabControl1)
        Me.MinimumSize = New System.Drawing.Size(588, 572)
        Me.Name = "Showlog"
        Me.Text = "Log Viewer"
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Log2.ResumeLayout(False)
        Me.Log2.PerformLayout()
        Me.Log1.ResumeLayout(False)
        Me.Log1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents bsp2asecom As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents map2bspcom As System.Windows.Forms.TextBox
    Friend WithEvents Log2 As System.Windows.Forms.TabPage
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Log2txt As System.Windows.Forms.TextBox
    Friend WithEvents Log1 As System.Windows.Forms.TabPage
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Log1txt As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
End Class
