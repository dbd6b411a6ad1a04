<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Text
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
        Me.TabLessTabControl1 = New SwitchControls.TabLessTabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SwitcherText1 = New SwitchControls.SwitcherText()
        Me.TabLessTabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabLessTabControl1
        '
        Me.TabLessTabControl1.Controls.Add(Me.TabPage1)
        Me.TabLessTabControl1.Controls.Add(Me.TabPage2)
        Me.TabLessTabControl1.Controls.Add(Me.TabPage3)
        Me.TabLessTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabLessTabControl1.Location = New System.Drawing.Point(0, 50)
        Me.TabLessTabControl1.Name = "TabLessTabControl1"
        Me.TabLessTabControl1.SelectedIndex = 0
        Me.TabLessTabControl1.Size = New System.Drawing.Size(517, 236)
        Me.TabLessTabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(509, 207)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(229, 95)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Label1"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(509, 207)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(229, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Label2"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(509, 207)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(217, 92)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Numbers"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'SwitcherText1
        '
        Me.SwitcherText1.BackColor = System.Drawing.Color.White
        Me.SwitcherText1.ButtonBackColor = System.Drawing.Color.Empty
        Me.SwitcherText1.ButtonForeColor = System.Drawing.Color.Black
        Me.SwitcherText1.ButtonHoverColor = System.Drawing.Color.Gray
        Me.SwitcherText1.ButtonMouseDownColor = System.Drawing.Color.DimGray
        Me.SwitcherText1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SwitcherText1.EnableAnimation = True
        Me.SwitcherText1.ExcludedCornersFromRadius = SwitchControls.SwitcherText.ExCorners.None
        Me.SwitcherText1.LabelBackColor = System.Drawing.Color.White
        Me.SwitcherText1.LabelBorder = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SwitcherText1.LabelForeColor = System.Drawing.Color.Black
        Me.SwitcherText1.Language = SwitchControls.SwitcherText.Lang.English
        Me.SwitcherText1.Location = New System.Drawing.Point(0, 0)
        Me.SwitcherText1.Margin = New System.Windows.Forms.Padding(4)
        Me.SwitcherText1.MinimumSize = New System.Drawing.Size(267, 50)
        Me.SwitcherText1.Name = "SwitcherText1"
        Me.SwitcherText1.OtherLabelsForeColor = System.Drawing.Color.Gray
        Me.SwitcherText1.Radius = 20
        Me.SwitcherText1.Size = New System.Drawing.Size(517, 50)
        Me.SwitcherText1.TabIndex = 0
        Me.SwitcherText1.TabLessTabControl = Me.TabLessTabControl1
        '
        'Text
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(517, 286)
        Me.Controls.Add(Me.TabLessTabControl1)
        Me.Controls.Add(Me.SwitcherText1)
        Me.Name = "Text"
        Me.Text = "Text"
        Me.TabLessTabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabLessTabControl1 As SwitchControls.TabLessTabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents SwitcherText1 As SwitchControls.SwitcherText
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
