<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SwitcherText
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.rArrow = New System.Windows.Forms.Label()
        Me.StateLabel = New System.Windows.Forms.Label()
        Me.lArrow = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FwButton
        '
        Me.FwButton.BackColor = System.Drawing.Color.White
        Me.FwButton.Dock = System.Windows.Forms.DockStyle.Right
        Me.FwButton.Font = New System.Drawing.Font("Wingdings 3", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.FwButton.ForeColor = System.Drawing.Color.Black
        Me.FwButton.Location = New System.Drawing.Point(443, 0)
        Me.FwButton.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FwButton.Name = "FwButton"
        Me.FwButton.Size = New System.Drawing.Size(53, 50)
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
        Me.BckButton.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BckButton.Name = "BckButton"
        Me.BckButton.Size = New System.Drawing.Size(53, 50)
        Me.BckButton.TabIndex = 4
        Me.BckButton.Text = "t"
        Me.BckButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.rArrow, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.StateLabel, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lArrow, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(53, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(390, 50)
        Me.TableLayoutPanel1.TabIndex = 5
        '
        'rArrow
        '
        Me.rArrow.BackColor = System.Drawing.Color.Transparent
        Me.rArrow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rArrow.ForeColor = System.Drawing.Color.Gray
        Me.rArrow.Location = New System.Drawing.Point(263, 0)
        Me.rArrow.Name = "rArrow"
        Me.rArrow.Size = New System.Drawing.Size(124, 50)
        Me.rArrow.TabIndex = 2
        Me.rArrow.Text = "Tab -->"
        Me.rArrow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StateLabel
        '
        Me.StateLabel.BackColor = System.Drawing.Color.Transparent
        Me.StateLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StateLabel.Location = New System.Drawing.Point(133, 0)
        Me.StateLabel.Name = "StateLabel"
        Me.StateLabel.Size = New System.Drawing.Size(124, 50)
        Me.StateLabel.TabIndex = 1
        Me.StateLabel.Text = "CurrentTab"
        Me.StateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lArrow
        '
        Me.lArrow.BackColor = System.Drawing.Color.Transparent
        Me.lArrow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lArrow.ForeColor = System.Drawing.Color.Gray
        Me.lArrow.Location = New System.Drawing.Point(3, 0)
        Me.lArrow.Name = "lArrow"
        Me.lArrow.Size = New System.Drawing.Size(124, 50)
        Me.lArrow.TabIndex = 0
        Me.lArrow.Text = "<-- Tab"
        Me.lArrow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SwitcherText
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.BckButton)
        Me.Controls.Add(Me.FwButton)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(267, 50)
        Me.Name = "SwitcherText"
        Me.Size = New System.Drawing.Size(496, 50)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FwButton As System.Windows.Forms.Label
    Friend WithEvents BckButton As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rArrow As System.Windows.Forms.Label
    Friend WithEvents StateLabel As System.Windows.Forms.Label
    Friend WithEvents lArrow As System.Windows.Forms.Label

End Class
