<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XpToNextLevelForm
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
    Friend WithEvents Frame3 As System.Windows.Forms.Panel
    Friend WithEvents expmenu3 As System.Windows.Forms.ComboBox
    Friend WithEvents Row3LevelBox As System.Windows.Forms.TextBox
    Friend WithEvents Row3CurrentXpBox As System.Windows.Forms.TextBox
    Friend WithEvents Row3NeededXpBox As System.Windows.Forms.TextBox
    Friend WithEvents expclear3 As System.Windows.Forms.Label
    Friend WithEvents Frame2 As System.Windows.Forms.Panel
    Friend WithEvents expmenu2 As System.Windows.Forms.ComboBox
    Friend WithEvents Row2LevelBox As System.Windows.Forms.TextBox
    Friend WithEvents Row2CurrentXpBox As System.Windows.Forms.TextBox
    Friend WithEvents Row2NeededXpBox As System.Windows.Forms.TextBox
    Friend WithEvents expclear2 As System.Windows.Forms.Label
    Friend WithEvents Frame1 As System.Windows.Forms.Panel
    Friend WithEvents Row1NeededXpBox As System.Windows.Forms.TextBox
    Friend WithEvents Row1CurrentXpBox As System.Windows.Forms.TextBox
    Friend WithEvents Row1LevelBox As System.Windows.Forms.TextBox
    Friend WithEvents expmenu1 As System.Windows.Forms.ComboBox
    Friend WithEvents expclear1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Frame3 = New System.Windows.Forms.Panel
        Me.expmenu3 = New System.Windows.Forms.ComboBox
        Me.Row3LevelBox = New System.Windows.Forms.TextBox
        Me.Row3CurrentXpBox = New System.Windows.Forms.TextBox
        Me.Row3NeededXpBox = New System.Windows.Forms.TextBox
        Me.expclear3 = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.Panel
        Me.expmenu2 = New System.Windows.Forms.ComboBox
        Me.Row2LevelBox = New System.Windows.Forms.TextBox
        Me.Row2CurrentXpBox = New System.Windows.Forms.TextBox
        Me.Row2NeededXpBox = New System.Windows.Forms.TextBox
        Me.expclear2 = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.Panel
        Me.Row1NeededXpBox = New System.Windows.Forms.TextBox
        Me.Row1CurrentXpBox = New System.Windows.Forms.TextBox
        Me.Row1LevelBox = New System.Windows.Forms.TextBox
        Me.expmenu1 = New System.Windows.Forms.ComboBox
        Me.expclear1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Frame3.Controls.Add(Me.expmenu3)
        Me.Frame3.Controls.Add(Me.Row3LevelBox)
        Me.Frame3.Controls.Add(Me.Row3CurrentXpBox)
        Me.Frame3.Controls.Add(Me.Row3NeededXpBox)
        Me.Frame3.Controls.Add(Me.expclear3)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(8, 65)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Size = New System.Drawing.Size(373, 25)
        Me.Frame3.TabIndex = 18
        '
        'expmenu3
        '
        Me.expmenu3.BackColor = System.Drawing.SystemColors.Window
        Me.expmenu3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.expmenu3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.expmenu3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.expmenu3.Items.AddRange(New Object() {"Dodge", "Weapon Mastery", "Geomancy", "Magic", "Totem Shatter", "Swordsmithing", "Weapon Expertise", "Weapon Dismantle", "Explosives"})
        Me.expmenu3.Location = New System.Drawing.Point(0, 0)
        Me.expmenu3.Name = "expmenu3"
        Me.expmenu3.Size = New System.Drawing.Size(122, 21)
        Me.expmenu3.TabIndex = 6
        '
        'Row3LevelBox
        '
        Me.Row3LevelBox.BackColor = System.Drawing.SystemColors.Window
        Me.Row3LevelBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Row3LevelBox.Location = New System.Drawing.Point(129, 0)
        Me.Row3LevelBox.Name = "Row3LevelBox"
        Me.Row3LevelBox.Size = New System.Drawing.Size(41, 20)
        Me.Row3LevelBox.TabIndex = 7
        Me.Row3LevelBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Row3CurrentXpBox
        '
        Me.Row3CurrentXpBox.BackColor = System.Drawing.SystemColors.Window
        Me.Row3CurrentXpBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Row3CurrentXpBox.Location = New System.Drawing.Point(178, 0)
        Me.Row3CurrentXpBox.Name = "Row3CurrentXpBox"
        Me.Row3CurrentXpBox.Size = New System.Drawing.Size(74, 20)
        Me.Row3CurrentXpBox.TabIndex = 8
        '
        'Row3NeededXpBox
        '
        Me.Row3NeededXpBox.BackColor = System.Drawing.SystemColors.Window
        Me.Row3NeededXpBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Row3NeededXpBox.Location = New System.Drawing.Point(259, 0)
        Me.Row3NeededXpBox.Name = "Row3NeededXpBox"
        Me.Row3NeededXpBox.ReadOnly = True
        Me.Row3NeededXpBox.Size = New System.Drawing.Size(74, 20)
        Me.Row3NeededXpBox.TabIndex = 19
        Me.Row3NeededXpBox.TabStop = False
        Me.Row3NeededXpBox.Text = "0"
        Me.Row3NeededXpBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'expclear3
        '
        Me.expclear3.AutoSize = True
        Me.expclear3.BackColor = System.Drawing.Color.Transparent
        Me.expclear3.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.expclear3.ForeColor = System.Drawing.Color.Purple
        Me.expclear3.Location = New System.Drawing.Point(336, 1)
        Me.expclear3.Name = "expclear3"
        Me.expclear3.Size = New System.Drawing.Size(37, 17)
        Me.expclear3.TabIndex = 20
        Me.expclear3.Text = "Clear"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Frame2.Controls.Add(Me.expmenu2)
        Me.Frame2.Controls.Add(Me.Row2LevelBox)
        Me.Frame2.Controls.Add(Me.Row2CurrentXpBox)
        Me.Frame2.Controls.Add(Me.Row2NeededXpBox)
        Me.Frame2.Controls.Add(Me.expclear2)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(8, 40)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Size = New System.Drawing.Size(373, 25)
        Me.Frame2.TabIndex = 15
        '
        'expmenu2
        '
        Me.expmenu2.BackColor = System.Drawing.SystemColors.Window
        Me.expmenu2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.expmenu2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.expmenu2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.expmenu2.Items.AddRange(New Object() {"Dodge", "Weapon Mastery", "Geomancy", "Magic", "Totem Shatter", "Swordsmithing", "Weapon Expertise", "Weapon Dismantle", "Explosives"})
        Me.expmenu2.Location = New System.Drawing.Point(0, 0)
        Me.expmenu2.Name = "expmenu2"
        Me.expmenu2.Size = New System.Drawing.Size(122, 21)
        Me.expmenu2.TabIndex = 3
        '
        'Row2LevelBox
        '
        Me.Row2LevelBox.BackColor = System.Drawing.SystemColors.Window
        Me.Row2LevelBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Row2LevelBox.Location = New System.Drawing.Point(129, 0)
        Me.Row2LevelBox.Name = "Row2LevelBox"
        Me.Row2LevelBox.Size = New System.Drawing.Size(41, 20)
        Me.Row2LevelBox.TabIndex = 4
        Me.Row2LevelBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Row2CurrentXpBox
        '
        Me.Row2CurrentXpBox.BackColor = System.Drawing.SystemColors.Window
        Me.Row2CurrentXpBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Row2CurrentXpBox.Location = New System.Drawing.Point(178, 0)
        Me.Row2CurrentXpBox.Name = "Row2CurrentXpBox"
        Me.Row2CurrentXpBox.Size = New System.Drawing.Size(74, 20)
        Me.Row2CurrentXpBox.TabIndex = 5
        '
        'Row2NeededXpBox
        '
        Me.Row2NeededXpBox.BackColor = System.Drawing.SystemColors.Window
        Me.Row2NeededXpBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Row2NeededXpBox.Location = New System.Drawing.Point(259, 0)
        Me.Row2NeededXpBox.Name = "Row2NeededXpBox"
        Me.Row2NeededXpBox.ReadOnly = True
        Me.Row2NeededXpBox.Size = New System.Drawing.Size(74, 20)
        Me.Row2NeededXpBox.TabIndex = 16
        Me.Row2NeededXpBox.TabStop = False
        Me.Row2NeededXpBox.Text = "0"
        Me.Row2NeededXpBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'expclear2
        '
        Me.expclear2.AutoSize = True
        Me.expclear2.BackColor = System.Drawing.Color.Transparent
        Me.expclear2.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.expclear2.ForeColor = System.Drawing.Color.Purple
        Me.expclear2.Location = New System.Drawing.Point(336, 0)
        Me.expclear2.Name = "expclear2"
        Me.expclear2.Size = New System.Drawing.Size(37, 17)
        Me.expclear2.TabIndex = 17
        Me.expclear2.Text = "Clear"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Frame1.Controls.Add(Me.Row1NeededXpBox)
        Me.Frame1.Controls.Add(Me.Row1CurrentXpBox)
        Me.Frame1.Controls.Add(Me.Row1LevelBox)
        Me.Frame1.Controls.Add(Me.expmenu1)
        Me.Frame1.Controls.Add(Me.expclear1)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(8, 16)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(373, 25)
        Me.Frame1.TabIndex = 12
        '
        'Row1NeededXpBox
        '
        Me.Row1NeededXpBox.BackColor = System.Drawing.SystemColors.Window
        Me.Row1NeededXpBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Row1NeededXpBox.Location = New System.Drawing.Point(259, 0)
        Me.Row1NeededXpBox.Name = "Row1NeededXpBox"
        Me.Row1NeededXpBox.ReadOnly = True
        Me.Row1NeededXpBox.Size = New System.Drawing.Size(74, 20)
        Me.Row1NeededXpBox.TabIndex = 13
        Me.Row1NeededXpBox.TabStop = False
        Me.Row1NeededXpBox.Text = "0"
        Me.Row1NeededXpBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Row1CurrentXpBox
        '
        Me.Row1CurrentXpBox.BackColor = System.Drawing.SystemColors.Window
        Me.Row1CurrentXpBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Row1CurrentXpBox.Location = New System.Drawing.Point(178, 0)
        Me.Row1CurrentXpBox.Name = "Row1CurrentXpBox"
        Me.Row1CurrentXpBox.Size = New System.Drawing.Size(74, 20)
        Me.Row1CurrentXpBox.TabIndex = 2
        '
        'Row1LevelBox
        '
        Me.Row1LevelBox.BackColor = System.Drawing.SystemColors.Window
        Me.Row1LevelBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Row1LevelBox.Location = New System.Drawing.Point(129, 0)
        Me.Row1LevelBox.Name = "Row1LevelBox"
        Me.Row1LevelBox.Size = New System.Drawing.Size(41, 20)
        Me.Row1LevelBox.TabIndex = 1
        Me.Row1LevelBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'expmenu1
        '
        Me.expmenu1.BackColor = System.Drawing.SystemColors.Window
        Me.expmenu1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.expmenu1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.expmenu1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.expmenu1.Items.AddRange(New Object() {"Dodge", "Weapon Mastery", "Geomancy", "Magic", "Totem Shatter", "Swordsmithing", "Weapon Expertise", "Weapon Dismantle", "Explosives"})
        Me.expmenu1.Location = New System.Drawing.Point(0, 0)
        Me.expmenu1.Name = "expmenu1"
        Me.expmenu1.Size = New System.Drawing.Size(122, 21)
        Me.expmenu1.TabIndex = 0
        '
        'expclear1
        '
        Me.expclear1.AutoSize = True
        Me.expclear1.BackColor = System.Drawing.Color.Transparent
        Me.expclear1.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.expclear1.ForeColor = System.Drawing.Color.Purple
        Me.expclear1.Location = New System.Drawing.Point(336, 1)
        Me.expclear1.Name = "expclear1"
        Me.expclear1.Size = New System.Drawing.Size(37, 17)
        Me.expclear1.TabIndex = 14
        Me.expclear1.Text = "Clear"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(262, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 16)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "XP for next level"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(186, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 17)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Current XP"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(138, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 17)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Level"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'XpToNextLevelForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(387, 94)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "XpToNextLevelForm"
        Me.ShowInTaskbar = False
        Me.Text = " PocketWiki - XP to Next Level"
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
