<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class refmenu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents totemref As System.Windows.Forms.Label
    Friend WithEvents drakeref As System.Windows.Forms.Label
    Friend WithEvents wordsref As System.Windows.Forms.Label
    Friend WithEvents creativeref As System.Windows.Forms.Label
    Friend WithEvents magicalref As System.Windows.Forms.Label
    Friend WithEvents physicalref As System.Windows.Forms.Label
    Friend WithEvents Labelskills As System.Windows.Forms.Label
    Friend WithEvents dungref As System.Windows.Forms.Label
    Friend WithEvents townref As System.Windows.Forms.Label
    Friend WithEvents mobinforef As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(refmenu))
        Me.totemref = New System.Windows.Forms.Label
        Me.drakeref = New System.Windows.Forms.Label
        Me.wordsref = New System.Windows.Forms.Label
        Me.creativeref = New System.Windows.Forms.Label
        Me.magicalref = New System.Windows.Forms.Label
        Me.physicalref = New System.Windows.Forms.Label
        Me.Labelskills = New System.Windows.Forms.Label
        Me.dungref = New System.Windows.Forms.Label
        Me.townref = New System.Windows.Forms.Label
        Me.mobinforef = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'totemref
        '
        Me.totemref.AutoSize = True
        Me.totemref.BackColor = System.Drawing.Color.Transparent
        Me.totemref.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totemref.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.totemref.Location = New System.Drawing.Point(230, 44)
        Me.totemref.Name = "totemref"
        Me.totemref.Size = New System.Drawing.Size(92, 18)
        Me.totemref.TabIndex = 10
        Me.totemref.Text = "Totems/Staves"
        '
        'drakeref
        '
        Me.drakeref.AutoSize = True
        Me.drakeref.BackColor = System.Drawing.Color.Transparent
        Me.drakeref.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.drakeref.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.drakeref.Location = New System.Drawing.Point(230, 28)
        Me.drakeref.Name = "drakeref"
        Me.drakeref.Size = New System.Drawing.Size(49, 18)
        Me.drakeref.TabIndex = 9
        Me.drakeref.Text = "Drakes"
        '
        'wordsref
        '
        Me.wordsref.AutoSize = True
        Me.wordsref.BackColor = System.Drawing.Color.Transparent
        Me.wordsref.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wordsref.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.wordsref.Location = New System.Drawing.Point(230, 61)
        Me.wordsref.Name = "wordsref"
        Me.wordsref.Size = New System.Drawing.Size(101, 18)
        Me.wordsref.TabIndex = 8
        Me.wordsref.Text = "Words of Power"
        '
        'creativeref
        '
        Me.creativeref.AutoSize = True
        Me.creativeref.BackColor = System.Drawing.Color.Transparent
        Me.creativeref.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.creativeref.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.creativeref.Location = New System.Drawing.Point(27, 53)
        Me.creativeref.Name = "creativeref"
        Me.creativeref.Size = New System.Drawing.Size(57, 18)
        Me.creativeref.TabIndex = 7
        Me.creativeref.Text = "Creative"
        Me.creativeref.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'magicalref
        '
        Me.magicalref.AutoSize = True
        Me.magicalref.BackColor = System.Drawing.Color.Transparent
        Me.magicalref.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.magicalref.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.magicalref.Location = New System.Drawing.Point(60, 36)
        Me.magicalref.Name = "magicalref"
        Me.magicalref.Size = New System.Drawing.Size(55, 18)
        Me.magicalref.TabIndex = 6
        Me.magicalref.Text = "Magical"
        Me.magicalref.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'physicalref
        '
        Me.physicalref.AutoSize = True
        Me.physicalref.BackColor = System.Drawing.Color.Transparent
        Me.physicalref.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.physicalref.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.physicalref.Location = New System.Drawing.Point(3, 36)
        Me.physicalref.Name = "physicalref"
        Me.physicalref.Size = New System.Drawing.Size(58, 18)
        Me.physicalref.TabIndex = 5
        Me.physicalref.Text = "Physical"
        Me.physicalref.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Labelskills
        '
        Me.Labelskills.AutoSize = True
        Me.Labelskills.BackColor = System.Drawing.Color.Transparent
        Me.Labelskills.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                        Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelskills.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Labelskills.Location = New System.Drawing.Point(7, 19)
        Me.Labelskills.Name = "Labelskills"
        Me.Labelskills.Size = New System.Drawing.Size(105, 18)
        Me.Labelskills.TabIndex = 4
        Me.Labelskills.Text = "Skill Information"
        Me.Labelskills.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'dungref
        '
        Me.dungref.AutoSize = True
        Me.dungref.BackColor = System.Drawing.Color.Transparent
        Me.dungref.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dungref.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dungref.Location = New System.Drawing.Point(116, 61)
        Me.dungref.Name = "dungref"
        Me.dungref.Size = New System.Drawing.Size(119, 18)
        Me.dungref.TabIndex = 3
        Me.dungref.Text = "Dungeon Locations"
        '
        'townref
        '
        Me.townref.AutoSize = True
        Me.townref.BackColor = System.Drawing.Color.Transparent
        Me.townref.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.townref.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.townref.Location = New System.Drawing.Point(116, 44)
        Me.townref.Name = "townref"
        Me.townref.Size = New System.Drawing.Size(112, 18)
        Me.townref.TabIndex = 2
        Me.townref.Text = "Town Information"
        '
        'mobinforef
        '
        Me.mobinforef.AutoSize = True
        Me.mobinforef.BackColor = System.Drawing.Color.Transparent
        Me.mobinforef.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mobinforef.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mobinforef.Location = New System.Drawing.Point(116, 28)
        Me.mobinforef.Name = "mobinforef"
        Me.mobinforef.Size = New System.Drawing.Size(82, 18)
        Me.mobinforef.TabIndex = 1
        Me.mobinforef.Text = "Monster Info"
        '
        'refmenu
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(384, 80)
        Me.Controls.Add(Me.creativeref)
        Me.Controls.Add(Me.wordsref)
        Me.Controls.Add(Me.dungref)
        Me.Controls.Add(Me.physicalref)
        Me.Controls.Add(Me.magicalref)
        Me.Controls.Add(Me.Labelskills)
        Me.Controls.Add(Me.totemref)
        Me.Controls.Add(Me.drakeref)
        Me.Controls.Add(Me.townref)
        Me.Controls.Add(Me.mobinforef)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(100, 384)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "refmenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = " PocketWiki - Reference Menu"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
