Partial Class posse
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents first As System.Windows.Forms.Panel
    Friend WithEvents dust1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LevelInput1 As System.Windows.Forms.TextBox
    Friend WithEvents DamageInput1 As System.Windows.Forms.TextBox
    Friend WithEvents tohit1 As System.Windows.Forms.TextBox
    Friend WithEvents lifedays1 As System.Windows.Forms.TextBox
    Friend WithEvents lifehrs1 As System.Windows.Forms.TextBox
    Friend WithEvents lifemin1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LevelInput2 As System.Windows.Forms.TextBox
    Friend WithEvents DamageInput2 As System.Windows.Forms.TextBox
    Friend WithEvents tohit2 As System.Windows.Forms.TextBox
    Friend WithEvents lifedays2 As System.Windows.Forms.TextBox
    Friend WithEvents lifehrs2 As System.Windows.Forms.TextBox
    Friend WithEvents lifemin2 As System.Windows.Forms.TextBox
    Friend WithEvents dust2 As System.Windows.Forms.TextBox
    Friend WithEvents contribute1 As System.Windows.Forms.TextBox
    Friend WithEvents contribute2 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents clear4 As System.Windows.Forms.Label
    Friend WithEvents contribute4 As System.Windows.Forms.TextBox
    Friend WithEvents contribute3 As System.Windows.Forms.TextBox
    Friend WithEvents LevelInput4 As System.Windows.Forms.TextBox
    Friend WithEvents DamageInput4 As System.Windows.Forms.TextBox
    Friend WithEvents tohit4 As System.Windows.Forms.TextBox
    Friend WithEvents lifedays4 As System.Windows.Forms.TextBox
    Friend WithEvents lifehrs4 As System.Windows.Forms.TextBox
    Friend WithEvents lifemin4 As System.Windows.Forms.TextBox
    Friend WithEvents dust4 As System.Windows.Forms.TextBox
    Friend WithEvents LevelInput3 As System.Windows.Forms.TextBox
    Friend WithEvents DamageInput3 As System.Windows.Forms.TextBox
    Friend WithEvents tohit3 As System.Windows.Forms.TextBox
    Friend WithEvents lifedays3 As System.Windows.Forms.TextBox
    Friend WithEvents lifehrs3 As System.Windows.Forms.TextBox
    Friend WithEvents lifemin3 As System.Windows.Forms.TextBox
    Friend WithEvents dust3 As System.Windows.Forms.TextBox
    Friend WithEvents clear3 As System.Windows.Forms.Label
    Friend WithEvents clear2 As System.Windows.Forms.Label
    Friend WithEvents posselvl As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents resist As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents regen As System.Windows.Forms.TextBox
    Friend WithEvents tohitdef As System.Windows.Forms.TextBox
    Friend WithEvents MaxHealthOutput As System.Windows.Forms.TextBox
    Friend WithEvents clear1 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.first = New System.Windows.Forms.Panel
        Me.Label14 = New System.Windows.Forms.Label
        Me.posselvl = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.clear4 = New System.Windows.Forms.Label
        Me.contribute4 = New System.Windows.Forms.TextBox
        Me.contribute3 = New System.Windows.Forms.TextBox
        Me.LevelInput4 = New System.Windows.Forms.TextBox
        Me.DamageInput4 = New System.Windows.Forms.TextBox
        Me.tohit4 = New System.Windows.Forms.TextBox
        Me.lifedays4 = New System.Windows.Forms.TextBox
        Me.lifehrs4 = New System.Windows.Forms.TextBox
        Me.lifemin4 = New System.Windows.Forms.TextBox
        Me.dust4 = New System.Windows.Forms.TextBox
        Me.LevelInput3 = New System.Windows.Forms.TextBox
        Me.DamageInput3 = New System.Windows.Forms.TextBox
        Me.tohit3 = New System.Windows.Forms.TextBox
        Me.lifedays3 = New System.Windows.Forms.TextBox
        Me.lifehrs3 = New System.Windows.Forms.TextBox
        Me.lifemin3 = New System.Windows.Forms.TextBox
        Me.dust3 = New System.Windows.Forms.TextBox
        Me.clear3 = New System.Windows.Forms.Label
        Me.clear2 = New System.Windows.Forms.Label
        Me.contribute2 = New System.Windows.Forms.TextBox
        Me.contribute1 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.LevelInput2 = New System.Windows.Forms.TextBox
        Me.DamageInput2 = New System.Windows.Forms.TextBox
        Me.tohit2 = New System.Windows.Forms.TextBox
        Me.lifedays2 = New System.Windows.Forms.TextBox
        Me.lifehrs2 = New System.Windows.Forms.TextBox
        Me.lifemin2 = New System.Windows.Forms.TextBox
        Me.dust2 = New System.Windows.Forms.TextBox
        Me.LevelInput1 = New System.Windows.Forms.TextBox
        Me.DamageInput1 = New System.Windows.Forms.TextBox
        Me.tohit1 = New System.Windows.Forms.TextBox
        Me.lifedays1 = New System.Windows.Forms.TextBox
        Me.lifehrs1 = New System.Windows.Forms.TextBox
        Me.lifemin1 = New System.Windows.Forms.TextBox
        Me.dust1 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.clear1 = New System.Windows.Forms.Label
        Me.MaxHealthOutput = New System.Windows.Forms.TextBox
        Me.tohitdef = New System.Windows.Forms.TextBox
        Me.regen = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.resist = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.first.SuspendLayout()
        Me.SuspendLayout()
        '
        'first
        '
        Me.first.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.first.Controls.Add(Me.Label18)
        Me.first.Controls.Add(Me.resist)
        Me.first.Controls.Add(Me.Label17)
        Me.first.Controls.Add(Me.Label16)
        Me.first.Controls.Add(Me.Label15)
        Me.first.Controls.Add(Me.regen)
        Me.first.Controls.Add(Me.tohitdef)
        Me.first.Controls.Add(Me.MaxHealthOutput)
        Me.first.Controls.Add(Me.Label14)
        Me.first.Controls.Add(Me.posselvl)
        Me.first.Controls.Add(Me.Label13)
        Me.first.Controls.Add(Me.clear4)
        Me.first.Controls.Add(Me.contribute4)
        Me.first.Controls.Add(Me.contribute3)
        Me.first.Controls.Add(Me.LevelInput4)
        Me.first.Controls.Add(Me.DamageInput4)
        Me.first.Controls.Add(Me.tohit4)
        Me.first.Controls.Add(Me.lifedays4)
        Me.first.Controls.Add(Me.lifehrs4)
        Me.first.Controls.Add(Me.lifemin4)
        Me.first.Controls.Add(Me.dust4)
        Me.first.Controls.Add(Me.LevelInput3)
        Me.first.Controls.Add(Me.DamageInput3)
        Me.first.Controls.Add(Me.tohit3)
        Me.first.Controls.Add(Me.lifedays3)
        Me.first.Controls.Add(Me.lifehrs3)
        Me.first.Controls.Add(Me.lifemin3)
        Me.first.Controls.Add(Me.dust3)
        Me.first.Controls.Add(Me.clear3)
        Me.first.Controls.Add(Me.clear2)
        Me.first.Controls.Add(Me.contribute2)
        Me.first.Controls.Add(Me.contribute1)
        Me.first.Controls.Add(Me.Label12)
        Me.first.Controls.Add(Me.Label11)
        Me.first.Controls.Add(Me.LevelInput2)
        Me.first.Controls.Add(Me.DamageInput2)
        Me.first.Controls.Add(Me.tohit2)
        Me.first.Controls.Add(Me.lifedays2)
        Me.first.Controls.Add(Me.lifehrs2)
        Me.first.Controls.Add(Me.lifemin2)
        Me.first.Controls.Add(Me.dust2)
        Me.first.Controls.Add(Me.LevelInput1)
        Me.first.Controls.Add(Me.DamageInput1)
        Me.first.Controls.Add(Me.tohit1)
        Me.first.Controls.Add(Me.lifedays1)
        Me.first.Controls.Add(Me.lifehrs1)
        Me.first.Controls.Add(Me.lifemin1)
        Me.first.Controls.Add(Me.dust1)
        Me.first.Controls.Add(Me.Label10)
        Me.first.Controls.Add(Me.Label9)
        Me.first.Controls.Add(Me.Label8)
        Me.first.Controls.Add(Me.Label7)
        Me.first.Controls.Add(Me.Label6)
        Me.first.Controls.Add(Me.Label5)
        Me.first.Controls.Add(Me.Label4)
        Me.first.Controls.Add(Me.Label3)
        Me.first.Controls.Add(Me.Label2)
        Me.first.Controls.Add(Me.Label1)
        Me.first.Controls.Add(Me.clear1)
        Me.first.ForeColor = System.Drawing.SystemColors.ControlText
        Me.first.Location = New System.Drawing.Point(0, 0)
        Me.first.Name = "first"
        Me.first.Size = New System.Drawing.Size(452, 245)
        Me.first.TabIndex = 12
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(4, 145)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(187, 101)
        Me.Label14.TabIndex = 78
        Me.Label14.Text = "Best Sword is the best sword on your character, wielded or not." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dust is the total of all r" & _
            "ed, white, green, and black dust." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Time Played data is found by typing /about <charname> in game."
        '
        'posselvl
        '
        Me.posselvl.BackColor = System.Drawing.SystemColors.Window
        Me.posselvl.Font = New System.Drawing.Font("Palatino Linotype", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.posselvl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.posselvl.Location = New System.Drawing.Point(352, 159)
        Me.posselvl.MaxLength = 5
        Me.posselvl.Name = "posselvl"
        Me.posselvl.ReadOnly = True
        Me.posselvl.Size = New System.Drawing.Size(85, 44)
        Me.posselvl.TabIndex = 76
        Me.posselvl.TabStop = False
        Me.posselvl.Text = "1"
        Me.posselvl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.posselvl.WordWrap = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(352, 144)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 17)
        Me.Label13.TabIndex = 77
        Me.Label13.Text = "Posse ""Level"""
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'clear4
        '
        Me.clear4.BackColor = System.Drawing.Color.Transparent
        Me.clear4.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.clear4.ForeColor = System.Drawing.Color.Purple
        Me.clear4.Location = New System.Drawing.Point(410, 120)
        Me.clear4.Name = "clear4"
        Me.clear4.Size = New System.Drawing.Size(40, 16)
        Me.clear4.TabIndex = 75
        Me.clear4.Text = "Clear"
        '
        'contribute4
        '
        Me.contribute4.BackColor = System.Drawing.SystemColors.Window
        Me.contribute4.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.contribute4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.contribute4.Location = New System.Drawing.Point(352, 119)
        Me.contribute4.MaxLength = 5
        Me.contribute4.Name = "contribute4"
        Me.contribute4.ReadOnly = True
        Me.contribute4.Size = New System.Drawing.Size(52, 22)
        Me.contribute4.TabIndex = 74
        Me.contribute4.TabStop = False
        Me.contribute4.Text = "0"
        Me.contribute4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.contribute4.WordWrap = False
        '
        'contribute3
        '
        Me.contribute3.BackColor = System.Drawing.SystemColors.Window
        Me.contribute3.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.contribute3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.contribute3.Location = New System.Drawing.Point(352, 91)
        Me.contribute3.MaxLength = 5
        Me.contribute3.Name = "contribute3"
        Me.contribute3.ReadOnly = True
        Me.contribute3.Size = New System.Drawing.Size(52, 22)
        Me.contribute3.TabIndex = 73
        Me.contribute3.TabStop = False
        Me.contribute3.Text = "0"
        Me.contribute3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.contribute3.WordWrap = False
        '
        'LevelInput4
        '
        Me.LevelInput4.BackColor = System.Drawing.SystemColors.Window
        Me.LevelInput4.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LevelInput4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LevelInput4.Location = New System.Drawing.Point(150, 119)
        Me.LevelInput4.MaxLength = 5
        Me.LevelInput4.Name = "LevelInput4"
        Me.LevelInput4.Size = New System.Drawing.Size(41, 22)
        Me.LevelInput4.TabIndex = 68
        Me.LevelInput4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LevelInput4.WordWrap = False
        '
        'DamageInput4
        '
        Me.DamageInput4.BackColor = System.Drawing.SystemColors.Window
        Me.DamageInput4.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DamageInput4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DamageInput4.Location = New System.Drawing.Point(51, 119)
        Me.DamageInput4.MaxLength = 5
        Me.DamageInput4.Name = "DamageInput4"
        Me.DamageInput4.Size = New System.Drawing.Size(41, 22)
        Me.DamageInput4.TabIndex = 66
        Me.DamageInput4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DamageInput4.WordWrap = False
        '
        'tohit4
        '
        Me.tohit4.BackColor = System.Drawing.SystemColors.Window
        Me.tohit4.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tohit4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tohit4.Location = New System.Drawing.Point(4, 119)
        Me.tohit4.MaxLength = 5
        Me.tohit4.Name = "tohit4"
        Me.tohit4.Size = New System.Drawing.Size(41, 22)
        Me.tohit4.TabIndex = 65
        Me.tohit4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tohit4.WordWrap = False
        '
        'lifedays4
        '
        Me.lifedays4.BackColor = System.Drawing.SystemColors.Window
        Me.lifedays4.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lifedays4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lifedays4.Location = New System.Drawing.Point(203, 119)
        Me.lifedays4.MaxLength = 5
        Me.lifedays4.Name = "lifedays4"
        Me.lifedays4.Size = New System.Drawing.Size(41, 22)
        Me.lifedays4.TabIndex = 69
        Me.lifedays4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lifedays4.WordWrap = False
        '
        'lifehrs4
        '
        Me.lifehrs4.BackColor = System.Drawing.SystemColors.Window
        Me.lifehrs4.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lifehrs4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lifehrs4.Location = New System.Drawing.Point(250, 119)
        Me.lifehrs4.MaxLength = 5
        Me.lifehrs4.Name = "lifehrs4"
        Me.lifehrs4.Size = New System.Drawing.Size(41, 22)
        Me.lifehrs4.TabIndex = 70
        Me.lifehrs4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lifehrs4.WordWrap = False
        '
        'lifemin4
        '
        Me.lifemin4.BackColor = System.Drawing.SystemColors.Window
        Me.lifemin4.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lifemin4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lifemin4.Location = New System.Drawing.Point(297, 119)
        Me.lifemin4.MaxLength = 5
        Me.lifemin4.Name = "lifemin4"
        Me.lifemin4.Size = New System.Drawing.Size(41, 22)
        Me.lifemin4.TabIndex = 71
        Me.lifemin4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lifemin4.WordWrap = False
        '
        'dust4
        '
        Me.dust4.BackColor = System.Drawing.SystemColors.Window
        Me.dust4.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.dust4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dust4.Location = New System.Drawing.Point(98, 119)
        Me.dust4.MaxLength = 5
        Me.dust4.Name = "dust4"
        Me.dust4.Size = New System.Drawing.Size(41, 22)
        Me.dust4.TabIndex = 67
        Me.dust4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dust4.WordWrap = False
        '
        'LevelInput3
        '
        Me.LevelInput3.BackColor = System.Drawing.SystemColors.Window
        Me.LevelInput3.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LevelInput3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LevelInput3.Location = New System.Drawing.Point(150, 91)
        Me.LevelInput3.MaxLength = 5
        Me.LevelInput3.Name = "LevelInput3"
        Me.LevelInput3.Size = New System.Drawing.Size(41, 22)
        Me.LevelInput3.TabIndex = 61
        Me.LevelInput3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LevelInput3.WordWrap = False
        '
        'DamageInput3
        '
        Me.DamageInput3.BackColor = System.Drawing.SystemColors.Window
        Me.DamageInput3.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DamageInput3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DamageInput3.Location = New System.Drawing.Point(51, 91)
        Me.DamageInput3.MaxLength = 5
        Me.DamageInput3.Name = "DamageInput3"
        Me.DamageInput3.Size = New System.Drawing.Size(41, 22)
        Me.DamageInput3.TabIndex = 59
        Me.DamageInput3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DamageInput3.WordWrap = False
        '
        'tohit3
        '
        Me.tohit3.BackColor = System.Drawing.SystemColors.Window
        Me.tohit3.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tohit3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tohit3.Location = New System.Drawing.Point(4, 91)
        Me.tohit3.MaxLength = 5
        Me.tohit3.Name = "tohit3"
        Me.tohit3.Size = New System.Drawing.Size(41, 22)
        Me.tohit3.TabIndex = 58
        Me.tohit3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tohit3.WordWrap = False
        '
        'lifedays3
        '
        Me.lifedays3.BackColor = System.Drawing.SystemColors.Window
        Me.lifedays3.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lifedays3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lifedays3.Location = New System.Drawing.Point(203, 91)
        Me.lifedays3.MaxLength = 5
        Me.lifedays3.Name = "lifedays3"
        Me.lifedays3.Size = New System.Drawing.Size(41, 22)
        Me.lifedays3.TabIndex = 62
        Me.lifedays3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lifedays3.WordWrap = False
        '
        'lifehrs3
        '
        Me.lifehrs3.BackColor = System.Drawing.SystemColors.Window
        Me.lifehrs3.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lifehrs3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lifehrs3.Location = New System.Drawing.Point(250, 91)
        Me.lifehrs3.MaxLength = 5
        Me.lifehrs3.Name = "lifehrs3"
        Me.lifehrs3.Size = New System.Drawing.Size(41, 22)
        Me.lifehrs3.TabIndex = 63
        Me.lifehrs3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lifehrs3.WordWrap = False
        '
        'lifemin3
        '
        Me.lifemin3.BackColor = System.Drawing.SystemColors.Window
        Me.lifemin3.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lifemin3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lifemin3.Location = New System.Drawing.Point(297, 91)
        Me.lifemin3.MaxLength = 5
        Me.lifemin3.Name = "lifemin3"
        Me.lifemin3.Size = New System.Drawing.Size(41, 22)
        Me.lifemin3.TabIndex = 64
        Me.lifemin3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lifemin3.WordWrap = False
        '
        'dust3
        '
        Me.dust3.BackColor = System.Drawing.SystemColors.Window
        Me.dust3.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.dust3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dust3.Location = New System.Drawing.Point(98, 91)
        Me.dust3.MaxLength = 5
        Me.dust3.Name = "dust3"
        Me.dust3.Size = New System.Drawing.Size(41, 22)
        Me.dust3.TabIndex = 60
        Me.dust3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dust3.WordWrap = False
        '
        'clear3
        '
        Me.clear3.BackColor = System.Drawing.Color.Transparent
        Me.clear3.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.clear3.ForeColor = System.Drawing.Color.Purple
        Me.clear3.Location = New System.Drawing.Point(410, 92)
        Me.clear3.Name = "clear3"
        Me.clear3.Size = New System.Drawing.Size(40, 16)
        Me.clear3.TabIndex = 72
        Me.clear3.Text = "Clear"
        '
        'clear2
        '
        Me.clear2.BackColor = System.Drawing.Color.Transparent
        Me.clear2.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.clear2.ForeColor = System.Drawing.Color.Purple
        Me.clear2.Location = New System.Drawing.Point(410, 64)
        Me.clear2.Name = "clear2"
        Me.clear2.Size = New System.Drawing.Size(40, 16)
        Me.clear2.TabIndex = 57
        Me.clear2.Text = "Clear"
        '
        'contribute2
        '
        Me.contribute2.BackColor = System.Drawing.SystemColors.Window
        Me.contribute2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.contribute2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.contribute2.Location = New System.Drawing.Point(352, 63)
        Me.contribute2.MaxLength = 5
        Me.contribute2.Name = "contribute2"
        Me.contribute2.ReadOnly = True
        Me.contribute2.Size = New System.Drawing.Size(52, 22)
        Me.contribute2.TabIndex = 56
        Me.contribute2.TabStop = False
        Me.contribute2.Text = "0"
        Me.contribute2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.contribute2.WordWrap = False
        '
        'contribute1
        '
        Me.contribute1.BackColor = System.Drawing.SystemColors.Window
        Me.contribute1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.contribute1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.contribute1.Location = New System.Drawing.Point(352, 35)
        Me.contribute1.MaxLength = 5
        Me.contribute1.Name = "contribute1"
        Me.contribute1.ReadOnly = True
        Me.contribute1.Size = New System.Drawing.Size(52, 22)
        Me.contribute1.TabIndex = 53
        Me.contribute1.TabStop = False
        Me.contribute1.Text = "0"
        Me.contribute1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.contribute1.WordWrap = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(340, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 17)
        Me.Label12.TabIndex = 55
        Me.Label12.Text = "Contribution"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(343, 3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(74, 17)
        Me.Label11.TabIndex = 54
        Me.Label11.Text = "Individual"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LevelInput2
        '
        Me.LevelInput2.BackColor = System.Drawing.SystemColors.Window
        Me.LevelInput2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LevelInput2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LevelInput2.Location = New System.Drawing.Point(150, 63)
        Me.LevelInput2.MaxLength = 5
        Me.LevelInput2.Name = "LevelInput2"
        Me.LevelInput2.Size = New System.Drawing.Size(41, 22)
        Me.LevelInput2.TabIndex = 10
        Me.LevelInput2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LevelInput2.WordWrap = False
        '
        'DamageInput2
        '
        Me.DamageInput2.BackColor = System.Drawing.SystemColors.Window
        Me.DamageInput2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DamageInput2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DamageInput2.Location = New System.Drawing.Point(51, 63)
        Me.DamageInput2.MaxLength = 5
        Me.DamageInput2.Name = "DamageInput2"
        Me.DamageInput2.Size = New System.Drawing.Size(41, 22)
        Me.DamageInput2.TabIndex = 8
        Me.DamageInput2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DamageInput2.WordWrap = False
        '
        'tohit2
        '
        Me.tohit2.BackColor = System.Drawing.SystemColors.Window
        Me.tohit2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tohit2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tohit2.Location = New System.Drawing.Point(4, 63)
        Me.tohit2.MaxLength = 5
        Me.tohit2.Name = "tohit2"
        Me.tohit2.Size = New System.Drawing.Size(41, 22)
        Me.tohit2.TabIndex = 7
        Me.tohit2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tohit2.WordWrap = False
        '
        'lifedays2
        '
        Me.lifedays2.BackColor = System.Drawing.SystemColors.Window
        Me.lifedays2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lifedays2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lifedays2.Location = New System.Drawing.Point(203, 63)
        Me.lifedays2.MaxLength = 5
        Me.lifedays2.Name = "lifedays2"
        Me.lifedays2.Size = New System.Drawing.Size(41, 22)
        Me.lifedays2.TabIndex = 11
        Me.lifedays2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lifedays2.WordWrap = False
        '
        'lifehrs2
        '
        Me.lifehrs2.BackColor = System.Drawing.SystemColors.Window
        Me.lifehrs2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lifehrs2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lifehrs2.Location = New System.Drawing.Point(250, 63)
        Me.lifehrs2.MaxLength = 5
        Me.lifehrs2.Name = "lifehrs2"
        Me.lifehrs2.Size = New System.Drawing.Size(41, 22)
        Me.lifehrs2.TabIndex = 12
        Me.lifehrs2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lifehrs2.WordWrap = False
        '
        'lifemin2
        '
        Me.lifemin2.BackColor = System.Drawing.SystemColors.Window
        Me.lifemin2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lifemin2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lifemin2.Location = New System.Drawing.Point(297, 63)
        Me.lifemin2.MaxLength = 5
        Me.lifemin2.Name = "lifemin2"
        Me.lifemin2.Size = New System.Drawing.Size(41, 22)
        Me.lifemin2.TabIndex = 13
        Me.lifemin2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lifemin2.WordWrap = False
        '
        'dust2
        '
        Me.dust2.BackColor = System.Drawing.SystemColors.Window
        Me.dust2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.dust2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dust2.Location = New System.Drawing.Point(98, 63)
        Me.dust2.MaxLength = 5
        Me.dust2.Name = "dust2"
        Me.dust2.Size = New System.Drawing.Size(41, 22)
        Me.dust2.TabIndex = 9
        Me.dust2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dust2.WordWrap = False
        '
        'LevelInput1
        '
        Me.LevelInput1.BackColor = System.Drawing.SystemColors.Window
        Me.LevelInput1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LevelInput1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LevelInput1.Location = New System.Drawing.Point(150, 35)
        Me.LevelInput1.MaxLength = 5
        Me.LevelInput1.Name = "LevelInput1"
        Me.LevelInput1.Size = New System.Drawing.Size(41, 22)
        Me.LevelInput1.TabIndex = 3
        Me.LevelInput1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LevelInput1.WordWrap = False
        '
        'DamageInput1
        '
        Me.DamageInput1.BackColor = System.Drawing.SystemColors.Window
        Me.DamageInput1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DamageInput1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DamageInput1.Location = New System.Drawing.Point(51, 35)
        Me.DamageInput1.MaxLength = 5
        Me.DamageInput1.Name = "DamageInput1"
        Me.DamageInput1.Size = New System.Drawing.Size(41, 22)
        Me.DamageInput1.TabIndex = 1
        Me.DamageInput1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DamageInput1.WordWrap = False
        '
        'tohit1
        '
        Me.tohit1.BackColor = System.Drawing.SystemColors.Window
        Me.tohit1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tohit1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tohit1.Location = New System.Drawing.Point(4, 35)
        Me.tohit1.MaxLength = 5
        Me.tohit1.Name = "tohit1"
        Me.tohit1.Size = New System.Drawing.Size(41, 22)
        Me.tohit1.TabIndex = 0
        Me.tohit1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tohit1.WordWrap = False
        '
        'lifedays1
        '
        Me.lifedays1.BackColor = System.Drawing.SystemColors.Window
        Me.lifedays1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lifedays1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lifedays1.Location = New System.Drawing.Point(203, 35)
        Me.lifedays1.MaxLength = 5
        Me.lifedays1.Name = "lifedays1"
        Me.lifedays1.Size = New System.Drawing.Size(41, 22)
        Me.lifedays1.TabIndex = 4
        Me.lifedays1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lifedays1.WordWrap = False
        '
        'lifehrs1
        '
        Me.lifehrs1.BackColor = System.Drawing.SystemColors.Window
        Me.lifehrs1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lifehrs1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lifehrs1.Location = New System.Drawing.Point(250, 35)
        Me.lifehrs1.MaxLength = 5
        Me.lifehrs1.Name = "lifehrs1"
        Me.lifehrs1.Size = New System.Drawing.Size(41, 22)
        Me.lifehrs1.TabIndex = 5
        Me.lifehrs1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lifehrs1.WordWrap = False
        '
        'lifemin1
        '
        Me.lifemin1.BackColor = System.Drawing.SystemColors.Window
        Me.lifemin1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lifemin1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lifemin1.Location = New System.Drawing.Point(297, 35)
        Me.lifemin1.MaxLength = 5
        Me.lifemin1.Name = "lifemin1"
        Me.lifemin1.Size = New System.Drawing.Size(41, 22)
        Me.lifemin1.TabIndex = 6
        Me.lifemin1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lifemin1.WordWrap = False
        '
        'dust1
        '
        Me.dust1.BackColor = System.Drawing.SystemColors.Window
        Me.dust1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.dust1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dust1.Location = New System.Drawing.Point(98, 35)
        Me.dust1.MaxLength = 5
        Me.dust1.Name = "dust1"
        Me.dust1.Size = New System.Drawing.Size(41, 22)
        Me.dust1.TabIndex = 2
        Me.dust1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dust1.WordWrap = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(204, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 17)
        Me.Label10.TabIndex = 52
        Me.Label10.Text = "Days"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(250, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 17)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "Hours"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(293, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 17)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "Minutes"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(4, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 17)
        Me.Label7.TabIndex = 49
        Me.Label7.Text = "To Hit"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(46, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 19)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "Damage"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(203, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(135, 17)
        Me.Label5.TabIndex = 47
        Me.Label5.Text = "Time Played"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(147, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 17)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "Dodge"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(98, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 17)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "Dust"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(4, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 17)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "Best Sword"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(150, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 17)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "Level"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'clear1
        '
        Me.clear1.BackColor = System.Drawing.Color.Transparent
        Me.clear1.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.clear1.ForeColor = System.Drawing.Color.Purple
        Me.clear1.Location = New System.Drawing.Point(410, 36)
        Me.clear1.Name = "clear1"
        Me.clear1.Size = New System.Drawing.Size(40, 16)
        Me.clear1.TabIndex = 18
        Me.clear1.Text = "Clear"
        '
        'MaxHealthOutput
        '
        Me.MaxHealthOutput.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxHealthOutput.Location = New System.Drawing.Point(203, 159)
        Me.MaxHealthOutput.Name = "MaxHealthOutput"
        Me.MaxHealthOutput.ReadOnly = True
        Me.MaxHealthOutput.Size = New System.Drawing.Size(58, 22)
        Me.MaxHealthOutput.TabIndex = 79
        Me.MaxHealthOutput.TabStop = False
        Me.MaxHealthOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tohitdef
        '
        Me.tohitdef.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tohitdef.Location = New System.Drawing.Point(203, 187)
        Me.tohitdef.Name = "tohitdef"
        Me.tohitdef.ReadOnly = True
        Me.tohitdef.Size = New System.Drawing.Size(42, 22)
        Me.tohitdef.TabIndex = 80
        Me.tohitdef.TabStop = False
        Me.tohitdef.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'regen
        '
        Me.regen.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.regen.Location = New System.Drawing.Point(203, 215)
        Me.regen.Name = "regen"
        Me.regen.ReadOnly = True
        Me.regen.Size = New System.Drawing.Size(42, 22)
        Me.regen.TabIndex = 81
        Me.regen.TabStop = False
        Me.regen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(267, 162)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 16)
        Me.Label15.TabIndex = 82
        Me.Label15.Text = "Max Health"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(247, 190)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(93, 16)
        Me.Label16.TabIndex = 83
        Me.Label16.Text = "To Hit + Defense"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(247, 218)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 16)
        Me.Label17.TabIndex = 84
        Me.Label17.Text = "Regen"
        '
        'resist
        '
        Me.resist.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resist.Location = New System.Drawing.Point(395, 215)
        Me.resist.Name = "resist"
        Me.resist.ReadOnly = True
        Me.resist.Size = New System.Drawing.Size(42, 22)
        Me.resist.TabIndex = 85
        Me.resist.TabStop = False
        Me.resist.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(295, 218)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(98, 16)
        Me.Label18.TabIndex = 86
        Me.Label18.Text = "Dust Resistance %"
        '
        'posse
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(452, 245)
        Me.Controls.Add(Me.first)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "posse"
        Me.ShowInTaskbar = False
        Me.Text = " PocketWiki - Possessed Monster Calculator"
        Me.first.ResumeLayout(False)
        Me.first.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
