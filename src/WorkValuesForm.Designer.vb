<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WorkValuesForm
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.third = New System.Windows.Forms.Panel()
        Me.MaxWorkValueTier3 = New System.Windows.Forms.TextBox()
        Me.MinWorkValueTier3 = New System.Windows.Forms.TextBox()
        Me.LevelTier3 = New System.Windows.Forms.TextBox()
        Me.skillmenu3 = New System.Windows.Forms.ComboBox()
        Me.stat3 = New System.Windows.Forms.TextBox()
        Me.spec3 = New System.Windows.Forms.TextBox()
        Me.TokenRadio1Tier3 = New System.Windows.Forms.RadioButton()
        Me.TokenRadio2Tier3 = New System.Windows.Forms.RadioButton()
        Me.TokenRadio3Tier3 = New System.Windows.Forms.RadioButton()
        Me.clear3 = New System.Windows.Forms.Label()
        Me.second = New System.Windows.Forms.Panel()
        Me.MaxWorkValueTier2 = New System.Windows.Forms.TextBox()
        Me.MinWorkValueTier2 = New System.Windows.Forms.TextBox()
        Me.LevelTier2 = New System.Windows.Forms.TextBox()
        Me.skillmenu2 = New System.Windows.Forms.ComboBox()
        Me.stat2 = New System.Windows.Forms.TextBox()
        Me.spec2 = New System.Windows.Forms.TextBox()
        Me.TokenRadio1Tier2 = New System.Windows.Forms.RadioButton()
        Me.TokenRadio2Tier2 = New System.Windows.Forms.RadioButton()
        Me.TokenRadio3Tier2 = New System.Windows.Forms.RadioButton()
        Me.clear2 = New System.Windows.Forms.Label()
        Me.first = New System.Windows.Forms.Panel()
        Me.TokenRadio1Tier1 = New System.Windows.Forms.RadioButton()
        Me.TokenRadio2Tier1 = New System.Windows.Forms.RadioButton()
        Me.TokenRadio3Tier1 = New System.Windows.Forms.RadioButton()
        Me.skillmenu1 = New System.Windows.Forms.ComboBox()
        Me.LevelTier1 = New System.Windows.Forms.TextBox()
        Me.MinWorkValueTier1 = New System.Windows.Forms.TextBox()
        Me.MaxWorkValueTier1 = New System.Windows.Forms.TextBox()
        Me.stat1 = New System.Windows.Forms.TextBox()
        Me.spec1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.clear1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.third.SuspendLayout()
        Me.second.SuspendLayout()
        Me.first.SuspendLayout()
        Me.SuspendLayout()
        '
        'third
        '
        Me.third.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.third.Controls.Add(Me.MaxWorkValueTier3)
        Me.third.Controls.Add(Me.MinWorkValueTier3)
        Me.third.Controls.Add(Me.LevelTier3)
        Me.third.Controls.Add(Me.skillmenu3)
        Me.third.Controls.Add(Me.stat3)
        Me.third.Controls.Add(Me.spec3)
        Me.third.Controls.Add(Me.TokenRadio1Tier3)
        Me.third.Controls.Add(Me.TokenRadio2Tier3)
        Me.third.Controls.Add(Me.TokenRadio3Tier3)
        Me.third.Controls.Add(Me.clear3)
        Me.third.ForeColor = System.Drawing.SystemColors.ControlText
        Me.third.Location = New System.Drawing.Point(8, 73)
        Me.third.Name = "third"
        Me.third.Size = New System.Drawing.Size(503, 25)
        Me.third.TabIndex = 26
        '
        'MaxWorkValueTier3
        '
        Me.MaxWorkValueTier3.BackColor = System.Drawing.SystemColors.Window
        Me.MaxWorkValueTier3.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.MaxWorkValueTier3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MaxWorkValueTier3.Location = New System.Drawing.Point(372, 0)
        Me.MaxWorkValueTier3.Name = "MaxWorkValueTier3"
        Me.MaxWorkValueTier3.ReadOnly = True
        Me.MaxWorkValueTier3.Size = New System.Drawing.Size(66, 22)
        Me.MaxWorkValueTier3.TabIndex = 31
        Me.MaxWorkValueTier3.TabStop = False
        Me.MaxWorkValueTier3.Text = "0"
        Me.MaxWorkValueTier3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MinWorkValueTier3
        '
        Me.MinWorkValueTier3.BackColor = System.Drawing.SystemColors.Window
        Me.MinWorkValueTier3.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.MinWorkValueTier3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MinWorkValueTier3.Location = New System.Drawing.Point(299, 0)
        Me.MinWorkValueTier3.Name = "MinWorkValueTier3"
        Me.MinWorkValueTier3.ReadOnly = True
        Me.MinWorkValueTier3.Size = New System.Drawing.Size(66, 22)
        Me.MinWorkValueTier3.TabIndex = 30
        Me.MinWorkValueTier3.TabStop = False
        Me.MinWorkValueTier3.Text = "0"
        Me.MinWorkValueTier3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LevelTier3
        '
        Me.LevelTier3.BackColor = System.Drawing.SystemColors.Window
        Me.LevelTier3.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LevelTier3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LevelTier3.Location = New System.Drawing.Point(129, 0)
        Me.LevelTier3.Name = "LevelTier3"
        Me.LevelTier3.Size = New System.Drawing.Size(41, 22)
        Me.LevelTier3.TabIndex = 9
        '
        'skillmenu3
        '
        Me.skillmenu3.BackColor = System.Drawing.SystemColors.Window
        Me.skillmenu3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.skillmenu3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.skillmenu3.Items.AddRange(New Object() {"SwordSmith", "Expertise", "Weapon Dismantle", "Geomancy", "Magic", "Totem Shatter", "Explosives"})
        Me.skillmenu3.Location = New System.Drawing.Point(0, 0)
        Me.skillmenu3.Name = "skillmenu3"
        Me.skillmenu3.Size = New System.Drawing.Size(122, 21)
        Me.skillmenu3.TabIndex = 8
        '
        'stat3
        '
        Me.stat3.BackColor = System.Drawing.SystemColors.Window
        Me.stat3.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.stat3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.stat3.Location = New System.Drawing.Point(178, 0)
        Me.stat3.Name = "stat3"
        Me.stat3.Size = New System.Drawing.Size(25, 22)
        Me.stat3.TabIndex = 10
        Me.stat3.Text = "10"
        '
        'spec3
        '
        Me.spec3.BackColor = System.Drawing.SystemColors.Window
        Me.spec3.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.spec3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.spec3.Location = New System.Drawing.Point(210, 0)
        Me.spec3.Name = "spec3"
        Me.spec3.Size = New System.Drawing.Size(25, 22)
        Me.spec3.TabIndex = 11
        '
        'TokenRadio1Tier3
        '
        Me.TokenRadio1Tier3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TokenRadio1Tier3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TokenRadio1Tier3.Location = New System.Drawing.Point(243, 8)
        Me.TokenRadio1Tier3.Name = "TokenRadio1Tier3"
        Me.TokenRadio1Tier3.Size = New System.Drawing.Size(17, 13)
        Me.TokenRadio1Tier3.TabIndex = 29
        Me.TokenRadio1Tier3.UseVisualStyleBackColor = False
        '
        'TokenRadio2Tier3
        '
        Me.TokenRadio2Tier3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TokenRadio2Tier3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TokenRadio2Tier3.Location = New System.Drawing.Point(259, 8)
        Me.TokenRadio2Tier3.Name = "TokenRadio2Tier3"
        Me.TokenRadio2Tier3.Size = New System.Drawing.Size(17, 13)
        Me.TokenRadio2Tier3.TabIndex = 28
        Me.TokenRadio2Tier3.UseVisualStyleBackColor = False
        '
        'TokenRadio3Tier3
        '
        Me.TokenRadio3Tier3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TokenRadio3Tier3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TokenRadio3Tier3.Location = New System.Drawing.Point(275, 8)
        Me.TokenRadio3Tier3.Name = "TokenRadio3Tier3"
        Me.TokenRadio3Tier3.Size = New System.Drawing.Size(17, 13)
        Me.TokenRadio3Tier3.TabIndex = 27
        Me.TokenRadio3Tier3.UseVisualStyleBackColor = False
        '
        'clear3
        '
        Me.clear3.BackColor = System.Drawing.Color.Transparent
        Me.clear3.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.clear3.ForeColor = System.Drawing.Color.Purple
        Me.clear3.Location = New System.Drawing.Point(444, 0)
        Me.clear3.Name = "clear3"
        Me.clear3.Size = New System.Drawing.Size(40, 16)
        Me.clear3.TabIndex = 32
        Me.clear3.Text = "Clear"
        '
        'second
        '
        Me.second.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.second.Controls.Add(Me.MaxWorkValueTier2)
        Me.second.Controls.Add(Me.MinWorkValueTier2)
        Me.second.Controls.Add(Me.LevelTier2)
        Me.second.Controls.Add(Me.skillmenu2)
        Me.second.Controls.Add(Me.stat2)
        Me.second.Controls.Add(Me.spec2)
        Me.second.Controls.Add(Me.TokenRadio1Tier2)
        Me.second.Controls.Add(Me.TokenRadio2Tier2)
        Me.second.Controls.Add(Me.TokenRadio3Tier2)
        Me.second.Controls.Add(Me.clear2)
        Me.second.ForeColor = System.Drawing.SystemColors.ControlText
        Me.second.Location = New System.Drawing.Point(8, 49)
        Me.second.Name = "second"
        Me.second.Size = New System.Drawing.Size(503, 25)
        Me.second.TabIndex = 19
        '
        'MaxWorkValueTier2
        '
        Me.MaxWorkValueTier2.BackColor = System.Drawing.SystemColors.Window
        Me.MaxWorkValueTier2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.MaxWorkValueTier2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MaxWorkValueTier2.Location = New System.Drawing.Point(372, 0)
        Me.MaxWorkValueTier2.Name = "MaxWorkValueTier2"
        Me.MaxWorkValueTier2.ReadOnly = True
        Me.MaxWorkValueTier2.Size = New System.Drawing.Size(66, 22)
        Me.MaxWorkValueTier2.TabIndex = 24
        Me.MaxWorkValueTier2.TabStop = False
        Me.MaxWorkValueTier2.Text = "0"
        Me.MaxWorkValueTier2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MinWorkValueTier2
        '
        Me.MinWorkValueTier2.BackColor = System.Drawing.SystemColors.Window
        Me.MinWorkValueTier2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.MinWorkValueTier2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MinWorkValueTier2.Location = New System.Drawing.Point(299, 0)
        Me.MinWorkValueTier2.Name = "MinWorkValueTier2"
        Me.MinWorkValueTier2.ReadOnly = True
        Me.MinWorkValueTier2.Size = New System.Drawing.Size(66, 22)
        Me.MinWorkValueTier2.TabIndex = 23
        Me.MinWorkValueTier2.TabStop = False
        Me.MinWorkValueTier2.Text = "0"
        Me.MinWorkValueTier2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LevelTier2
        '
        Me.LevelTier2.BackColor = System.Drawing.SystemColors.Window
        Me.LevelTier2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LevelTier2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LevelTier2.Location = New System.Drawing.Point(129, 0)
        Me.LevelTier2.Name = "LevelTier2"
        Me.LevelTier2.Size = New System.Drawing.Size(41, 22)
        Me.LevelTier2.TabIndex = 5
        '
        'skillmenu2
        '
        Me.skillmenu2.BackColor = System.Drawing.SystemColors.Window
        Me.skillmenu2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.skillmenu2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.skillmenu2.Items.AddRange(New Object() {"SwordSmith", "Expertise", "Weapon Dismantle", "Geomancy", "Magic", "Totem Shatter", "Explosives"})
        Me.skillmenu2.Location = New System.Drawing.Point(0, 0)
        Me.skillmenu2.Name = "skillmenu2"
        Me.skillmenu2.Size = New System.Drawing.Size(122, 21)
        Me.skillmenu2.TabIndex = 4
        '
        'stat2
        '
        Me.stat2.BackColor = System.Drawing.SystemColors.Window
        Me.stat2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.stat2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.stat2.Location = New System.Drawing.Point(178, 0)
        Me.stat2.Name = "stat2"
        Me.stat2.Size = New System.Drawing.Size(25, 22)
        Me.stat2.TabIndex = 6
        Me.stat2.Text = "10"
        '
        'spec2
        '
        Me.spec2.BackColor = System.Drawing.SystemColors.Window
        Me.spec2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.spec2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.spec2.Location = New System.Drawing.Point(210, 0)
        Me.spec2.Name = "spec2"
        Me.spec2.Size = New System.Drawing.Size(25, 22)
        Me.spec2.TabIndex = 7
        '
        'TokenRadio1Tier2
        '
        Me.TokenRadio1Tier2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TokenRadio1Tier2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TokenRadio1Tier2.Location = New System.Drawing.Point(243, 8)
        Me.TokenRadio1Tier2.Name = "TokenRadio1Tier2"
        Me.TokenRadio1Tier2.Size = New System.Drawing.Size(17, 13)
        Me.TokenRadio1Tier2.TabIndex = 22
        Me.TokenRadio1Tier2.UseVisualStyleBackColor = False
        '
        'TokenRadio2Tier2
        '
        Me.TokenRadio2Tier2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TokenRadio2Tier2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TokenRadio2Tier2.Location = New System.Drawing.Point(259, 8)
        Me.TokenRadio2Tier2.Name = "TokenRadio2Tier2"
        Me.TokenRadio2Tier2.Size = New System.Drawing.Size(17, 13)
        Me.TokenRadio2Tier2.TabIndex = 21
        Me.TokenRadio2Tier2.UseVisualStyleBackColor = False
        '
        'TokenRadio3Tier2
        '
        Me.TokenRadio3Tier2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TokenRadio3Tier2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TokenRadio3Tier2.Location = New System.Drawing.Point(275, 8)
        Me.TokenRadio3Tier2.Name = "TokenRadio3Tier2"
        Me.TokenRadio3Tier2.Size = New System.Drawing.Size(17, 13)
        Me.TokenRadio3Tier2.TabIndex = 20
        Me.TokenRadio3Tier2.UseVisualStyleBackColor = False
        '
        'clear2
        '
        Me.clear2.BackColor = System.Drawing.Color.Transparent
        Me.clear2.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.clear2.ForeColor = System.Drawing.Color.Purple
        Me.clear2.Location = New System.Drawing.Point(444, 0)
        Me.clear2.Name = "clear2"
        Me.clear2.Size = New System.Drawing.Size(40, 16)
        Me.clear2.TabIndex = 25
        Me.clear2.Text = "Clear"
        '
        'first
        '
        Me.first.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.first.Controls.Add(Me.TokenRadio1Tier1)
        Me.first.Controls.Add(Me.TokenRadio2Tier1)
        Me.first.Controls.Add(Me.TokenRadio3Tier1)
        Me.first.Controls.Add(Me.skillmenu1)
        Me.first.Controls.Add(Me.LevelTier1)
        Me.first.Controls.Add(Me.MinWorkValueTier1)
        Me.first.Controls.Add(Me.MaxWorkValueTier1)
        Me.first.Controls.Add(Me.stat1)
        Me.first.Controls.Add(Me.spec1)
        Me.first.Controls.Add(Me.Label6)
        Me.first.Controls.Add(Me.Label1)
        Me.first.Controls.Add(Me.Label2)
        Me.first.Controls.Add(Me.Label3)
        Me.first.Controls.Add(Me.Label4)
        Me.first.Controls.Add(Me.Label5)
        Me.first.Controls.Add(Me.clear1)
        Me.first.Controls.Add(Me.Label9)
        Me.first.Controls.Add(Me.Label8)
        Me.first.Controls.Add(Me.Label7)
        Me.first.ForeColor = System.Drawing.SystemColors.ControlText
        Me.first.Location = New System.Drawing.Point(8, 0)
        Me.first.Name = "first"
        Me.first.Size = New System.Drawing.Size(503, 50)
        Me.first.TabIndex = 12
        '
        'TokenRadio1Tier1
        '
        Me.TokenRadio1Tier1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TokenRadio1Tier1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TokenRadio1Tier1.Location = New System.Drawing.Point(243, 32)
        Me.TokenRadio1Tier1.Name = "TokenRadio1Tier1"
        Me.TokenRadio1Tier1.Size = New System.Drawing.Size(17, 13)
        Me.TokenRadio1Tier1.TabIndex = 15
        Me.TokenRadio1Tier1.UseVisualStyleBackColor = False
        '
        'TokenRadio2Tier1
        '
        Me.TokenRadio2Tier1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TokenRadio2Tier1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TokenRadio2Tier1.Location = New System.Drawing.Point(259, 32)
        Me.TokenRadio2Tier1.Name = "TokenRadio2Tier1"
        Me.TokenRadio2Tier1.Size = New System.Drawing.Size(17, 13)
        Me.TokenRadio2Tier1.TabIndex = 14
        Me.TokenRadio2Tier1.UseVisualStyleBackColor = False
        '
        'TokenRadio3Tier1
        '
        Me.TokenRadio3Tier1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TokenRadio3Tier1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TokenRadio3Tier1.Location = New System.Drawing.Point(275, 32)
        Me.TokenRadio3Tier1.Name = "TokenRadio3Tier1"
        Me.TokenRadio3Tier1.Size = New System.Drawing.Size(17, 13)
        Me.TokenRadio3Tier1.TabIndex = 13
        Me.TokenRadio3Tier1.UseVisualStyleBackColor = False
        '
        'skillmenu1
        '
        Me.skillmenu1.BackColor = System.Drawing.SystemColors.Window
        Me.skillmenu1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.skillmenu1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.skillmenu1.Items.AddRange(New Object() {"SwordSmith", "Expertise", "Weapon Dismantle", "Geomancy", "Magic", "Totem Shatter", "Explosives"})
        Me.skillmenu1.Location = New System.Drawing.Point(0, 24)
        Me.skillmenu1.Name = "skillmenu1"
        Me.skillmenu1.Size = New System.Drawing.Size(122, 21)
        Me.skillmenu1.TabIndex = 0
        '
        'LevelTier1
        '
        Me.LevelTier1.BackColor = System.Drawing.SystemColors.Window
        Me.LevelTier1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LevelTier1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LevelTier1.Location = New System.Drawing.Point(129, 24)
        Me.LevelTier1.Name = "LevelTier1"
        Me.LevelTier1.Size = New System.Drawing.Size(41, 22)
        Me.LevelTier1.TabIndex = 1
        '
        'MinWorkValueTier1
        '
        Me.MinWorkValueTier1.BackColor = System.Drawing.SystemColors.Window
        Me.MinWorkValueTier1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.MinWorkValueTier1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MinWorkValueTier1.Location = New System.Drawing.Point(299, 24)
        Me.MinWorkValueTier1.Name = "MinWorkValueTier1"
        Me.MinWorkValueTier1.ReadOnly = True
        Me.MinWorkValueTier1.Size = New System.Drawing.Size(66, 22)
        Me.MinWorkValueTier1.TabIndex = 17
        Me.MinWorkValueTier1.TabStop = False
        Me.MinWorkValueTier1.Text = "0"
        Me.MinWorkValueTier1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaxWorkValueTier1
        '
        Me.MaxWorkValueTier1.BackColor = System.Drawing.SystemColors.Window
        Me.MaxWorkValueTier1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.MaxWorkValueTier1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MaxWorkValueTier1.Location = New System.Drawing.Point(372, 24)
        Me.MaxWorkValueTier1.Name = "MaxWorkValueTier1"
        Me.MaxWorkValueTier1.ReadOnly = True
        Me.MaxWorkValueTier1.Size = New System.Drawing.Size(66, 22)
        Me.MaxWorkValueTier1.TabIndex = 16
        Me.MaxWorkValueTier1.TabStop = False
        Me.MaxWorkValueTier1.Text = "0"
        Me.MaxWorkValueTier1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'stat1
        '
        Me.stat1.BackColor = System.Drawing.SystemColors.Window
        Me.stat1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.stat1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.stat1.Location = New System.Drawing.Point(178, 24)
        Me.stat1.Name = "stat1"
        Me.stat1.Size = New System.Drawing.Size(25, 22)
        Me.stat1.TabIndex = 2
        Me.stat1.Text = "10"
        '
        'spec1
        '
        Me.spec1.BackColor = System.Drawing.SystemColors.Window
        Me.spec1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.spec1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.spec1.Location = New System.Drawing.Point(210, 24)
        Me.spec1.Name = "spec1"
        Me.spec1.Size = New System.Drawing.Size(25, 22)
        Me.spec1.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(243, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 17)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "Tokens"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(129, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 17)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "Level"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(299, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 17)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "Min WV"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(372, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 17)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Max WV"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(178, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 17)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "Stat"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(210, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 17)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "Spec"
        '
        'clear1
        '
        Me.clear1.BackColor = System.Drawing.Color.Transparent
        Me.clear1.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.clear1.ForeColor = System.Drawing.Color.Purple
        Me.clear1.Location = New System.Drawing.Point(444, 24)
        Me.clear1.Name = "clear1"
        Me.clear1.Size = New System.Drawing.Size(40, 16)
        Me.clear1.TabIndex = 18
        Me.clear1.Text = "Clear"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(275, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(14, 16)
        Me.Label9.TabIndex = 41
        Me.Label9.Text = "3"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(259, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(14, 16)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "2"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(243, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 16)
        Me.Label7.TabIndex = 39
        Me.Label7.Text = "1"
        '
        'WorkValuesForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(491, 102)
        Me.Controls.Add(Me.third)
        Me.Controls.Add(Me.second)
        Me.Controls.Add(Me.first)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WorkValuesForm"
        Me.ShowInTaskbar = False
        Me.Text = " PocketWiki - Work Values"
        Me.third.ResumeLayout(False)
        Me.third.PerformLayout()
        Me.second.ResumeLayout(False)
        Me.second.PerformLayout()
        Me.first.ResumeLayout(False)
        Me.first.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents third As System.Windows.Forms.Panel
    Friend WithEvents MaxWorkValueTier3 As System.Windows.Forms.TextBox
    Friend WithEvents MinWorkValueTier3 As System.Windows.Forms.TextBox
    Friend WithEvents LevelTier3 As System.Windows.Forms.TextBox
    Friend WithEvents skillmenu3 As System.Windows.Forms.ComboBox
    Friend WithEvents stat3 As System.Windows.Forms.TextBox
    Friend WithEvents spec3 As System.Windows.Forms.TextBox
    Friend WithEvents TokenRadio1Tier3 As System.Windows.Forms.RadioButton
    Friend WithEvents TokenRadio2Tier3 As System.Windows.Forms.RadioButton
    Friend WithEvents TokenRadio3Tier3 As System.Windows.Forms.RadioButton
    Friend WithEvents clear3 As System.Windows.Forms.Label
    Friend WithEvents second As System.Windows.Forms.Panel
    Friend WithEvents MaxWorkValueTier2 As System.Windows.Forms.TextBox
    Friend WithEvents MinWorkValueTier2 As System.Windows.Forms.TextBox
    Friend WithEvents LevelTier2 As System.Windows.Forms.TextBox
    Friend WithEvents skillmenu2 As System.Windows.Forms.ComboBox
    Friend WithEvents stat2 As System.Windows.Forms.TextBox
    Friend WithEvents spec2 As System.Windows.Forms.TextBox
    Friend WithEvents TokenRadio1Tier2 As System.Windows.Forms.RadioButton
    Friend WithEvents TokenRadio2Tier2 As System.Windows.Forms.RadioButton
    Friend WithEvents TokenRadio3Tier2 As System.Windows.Forms.RadioButton
    Friend WithEvents clear2 As System.Windows.Forms.Label
    Friend WithEvents first As System.Windows.Forms.Panel
    Friend WithEvents skillmenu1 As System.Windows.Forms.ComboBox
    Friend WithEvents LevelTier1 As System.Windows.Forms.TextBox
    Friend WithEvents MinWorkValueTier1 As System.Windows.Forms.TextBox
    Friend WithEvents MaxWorkValueTier1 As System.Windows.Forms.TextBox
    Friend WithEvents stat1 As System.Windows.Forms.TextBox
    Friend WithEvents spec1 As System.Windows.Forms.TextBox
    Friend WithEvents TokenRadio1Tier1 As System.Windows.Forms.RadioButton
    Friend WithEvents TokenRadio2Tier1 As System.Windows.Forms.RadioButton
    Friend WithEvents TokenRadio3Tier1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents clear1 As System.Windows.Forms.Label
End Class
