<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Numbers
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
        Me.Switcher1 = New SwitchControls.Switcher()
        Me.TabLessTabControl1 = New SwitchControls.TabLessTabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabLessTabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Switcher1
        '
        Me.Switcher1.BackColor = System.Drawing.Color.White
        Me.Switcher1.ButtonBackColor = System.Drawing.Color.Empty
        Me.Switcher1.ButtonForeColor = System.Drawing.Color.Black
        Me.Switcher1.ButtonHoverColor = System.Drawing.Color.Gray
        Me.Switcher1.ButtonMouseDownColor = System.Drawing.Color.DimGray
        Me.Switcher1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Switcher1.ExcludedCornersFromRadius = SwitchControls.Switcher.ExCorners.None
        Me.Switcher1.LabelBackColor = System.Drawing.Color.White
        Me.Switcher1.LabelBorder = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Switcher1.LabelForeColor = System.Drawing.Color.Black
        Me.Switcher1.Language = SwitchControls.Switcher.Lang.English
        Me.Switcher1.Location = New System.Drawing.Point(0, 0)
        Me.Switcher1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Switcher1.MinimumSize = New System.Drawing.Size(267, 49)
        Me.Switcher1.Name = "Switcher1"
        Me.Switcher1.Radius = 20
        Me.Switcher1.Size = New System.Drawing.Size(539, 49)
        Me.Switcher1.TabIndex = 1
        Me.Switcher1.TabLessTabControl = Me.TabLessTabControl1
        '
        'TabLessTabControl1
        '
        Me.TabLessTabControl1.Controls.Add(Me.TabPage1)
        Me.TabLessTabControl1.Controls.Add(Me.TabPage2)
        Me.TabLessTabControl1.Controls.Add(Me.TabPage3)
        Me.TabLessTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabLessTabControl1.Location = New System.Drawing.Point(0, 49)
        Me.TabLessTabControl1.Name = "TabLessTabControl1"
        Me.TabLessTabControl1.SelectedIndex = 0
        Me.TabLessTabControl1.Size = New System.Drawing.Size(539, 214)
        Me.TabLessTabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(531, 185)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(240, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Label1"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(531, 165)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(240, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Label2"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Button2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(531, 185)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(228, 71)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Text"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Numbers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(539, 263)
        Me.Controls.Add(Me.TabLessTabControl1)
        Me.Controls.Add(Me.Switcher1)
        Me.Name = "Numbers"
        Me.Text = "Numbers"
        Me.TabLessTabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabLessTabControl1 As TabLessTabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Switcher1 As Switcher
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
