<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class Switcher
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.FwButton = New System.Windows.Forms.Label()
        Me.BckButton = New System.Windows.Forms.Label()
        Me.StateLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'FwButton
        '
        Me.FwButton.BackColor = System.Drawing.Color.White
        Me.FwButton.Dock = System.Windows.Forms.DockStyle.Right
        Me.FwButton.Font = New System.Drawing.Font("Wingdings 3", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.FwButton.ForeColor = System.Drawing.Color.Black
        Me.FwButton.Location = New System.Drawing.Point(160, 0)
        Me.FwButton.Name = "FwButton"
        Me.FwButton.Size = New System.Drawing.Size(40, 40)
        Me.FwButton.TabIndex = 3
        Me.FwButton.Text = "u"
        Me.FwButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BckButton
        '
        Me.BckButton.BackColor = System.Drawing.Color.White
        Me.BckButton.Dock = System.Windows.Forms.DockStyle.Left
        Me.BckButton.Enabled = False
        Me.BckButton.Font = New System.Drawing.Font("Wingdings 3", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.BckButton.ForeColor = System.Drawing.Color.Black
        Me.BckButton.Location = New System.Drawing.Point(0, 0)
        Me.BckButton.Name = "BckButton"
        Me.BckButton.Size = New System.Drawing.Size(40, 40)
        Me.BckButton.TabIndex = 4
        Me.BckButton.Text = "t"
        Me.BckButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StateLabel
        '
        Me.StateLabel.BackColor = System.Drawing.Color.White
        Me.StateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StateLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StateLabel.ForeColor = System.Drawing.Color.Black
        Me.StateLabel.Location = New System.Drawing.Point(40, 0)
        Me.StateLabel.Name = "StateLabel"
        Me.StateLabel.Size = New System.Drawing.Size(120, 40)
        Me.StateLabel.TabIndex = 5
        Me.StateLabel.Text = "Pagina 1 van 1"
        Me.StateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Switcher
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.StateLabel)
        Me.Controls.Add(Me.BckButton)
        Me.Controls.Add(Me.FwButton)
        Me.MinimumSize = New System.Drawing.Size(200, 40)
        Me.Name = "Switcher"
        Me.Size = New System.Drawing.Size(200, 40)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FwButton As System.Windows.Forms.Label
    Friend WithEvents BckButton As System.Windows.Forms.Label
    Friend WithEvents StateLabel As System.Windows.Forms.Label

End Class
