<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class calcmenu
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

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents WorkValuesLabel As System.Windows.Forms.Label
    Friend WithEvents expcalc As System.Windows.Forms.Label
    Friend WithEvents possecalc As System.Windows.Forms.Label
    Friend WithEvents bombcalc As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(calcmenu))
		Me.Label1 = New System.Windows.Forms.Label()
		Me.WorkValuesLabel = New System.Windows.Forms.Label()
		Me.expcalc = New System.Windows.Forms.Label()
		Me.possecalc = New System.Windows.Forms.Label()
		Me.bombcalc = New System.Windows.Forms.Label()
		Me.SuspendLayout()
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label1.Location = New System.Drawing.Point(168, 57)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(96, 18)
		Me.Label1.TabIndex = 4
		Me.Label1.Text = "Actual Damage"
		'
		'WorkValuesLabel
		'
		Me.WorkValuesLabel.AutoSize = True
		Me.WorkValuesLabel.BackColor = System.Drawing.Color.Transparent
		Me.WorkValuesLabel.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.WorkValuesLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.WorkValuesLabel.Location = New System.Drawing.Point(81, 57)
		Me.WorkValuesLabel.Name = "WorkValuesLabel"
		Me.WorkValuesLabel.Size = New System.Drawing.Size(81, 18)
		Me.WorkValuesLabel.TabIndex = 1
		Me.WorkValuesLabel.Text = "Work Values"
		'
		'expcalc
		'
		Me.expcalc.AutoSize = True
		Me.expcalc.BackColor = System.Drawing.Color.Transparent
		Me.expcalc.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.expcalc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.expcalc.Location = New System.Drawing.Point(5, 57)
		Me.expcalc.Name = "expcalc"
		Me.expcalc.Size = New System.Drawing.Size(70, 18)
		Me.expcalc.TabIndex = 2
		Me.expcalc.Text = "Experience"
		'
		'possecalc
		'
		Me.possecalc.AutoSize = True
		Me.possecalc.BackColor = System.Drawing.Color.Transparent
		Me.possecalc.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.possecalc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.possecalc.Location = New System.Drawing.Point(5, 39)
		Me.possecalc.Name = "possecalc"
		Me.possecalc.Size = New System.Drawing.Size(124, 18)
		Me.possecalc.TabIndex = 3
		Me.possecalc.Text = "Possessed Monsters"
		'
		'bombcalc
		'
		Me.bombcalc.AutoSize = True
		Me.bombcalc.BackColor = System.Drawing.Color.Transparent
		Me.bombcalc.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.bombcalc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.bombcalc.Location = New System.Drawing.Point(270, 57)
		Me.bombcalc.Name = "bombcalc"
		Me.bombcalc.Size = New System.Drawing.Size(72, 18)
		Me.bombcalc.TabIndex = 4
		Me.bombcalc.Text = "Bomb Shop"
		'
		'calcmenu
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
		Me.ClientSize = New System.Drawing.Size(384, 79)
		Me.Controls.Add(Me.possecalc)
		Me.Controls.Add(Me.bombcalc)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.WorkValuesLabel)
		Me.Controls.Add(Me.expcalc)
		Me.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Location = New System.Drawing.Point(100, 384)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "calcmenu"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = " PocketWiki - Calculator Menu"
		Me.TransparencyKey = System.Drawing.Color.Transparent
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
End Class
