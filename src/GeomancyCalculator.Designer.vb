<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GeomancyCalculator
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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Frame1 = New System.Windows.Forms.Panel
        Me.dodge = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.visdepth = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.spidepth = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.wwdepth = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.skeldepth = New System.Windows.Forms.TextBox
        Me.goldepth = New System.Windows.Forms.TextBox
        Me.tigdepth = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.clear = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.creepdepth = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.title1 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.Panel
        Me.TotalGemPower = New System.Windows.Forms.TextBox
        Me.TotalBeadPower = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.ClearValuesLabel = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.GemTdValue = New System.Windows.Forms.TextBox
        Me.gdepth = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.gofiery = New System.Windows.Forms.TextBox
        Me.gofant = New System.Windows.Forms.TextBox
        Me.goroy = New System.Windows.Forms.TextBox
        Me.goglo = New System.Windows.Forms.TextBox
        Me.goult = New System.Windows.Forms.TextBox
        Me.goplain = New System.Windows.Forms.TextBox
        Me.gotrans = New System.Windows.Forms.TextBox
        Me.goshiny = New System.Windows.Forms.TextBox
        Me.gomarb = New System.Windows.Forms.TextBox
        Me.goglim = New System.Windows.Forms.TextBox
        Me.GemExceptionalPower = New System.Windows.Forms.TextBox
        Me.boplain = New System.Windows.Forms.TextBox
        Me.botrans = New System.Windows.Forms.TextBox
        Me.boshiny = New System.Windows.Forms.TextBox
        Me.bomarb = New System.Windows.Forms.TextBox
        Me.boglim = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.gifiery = New System.Windows.Forms.TextBox
        Me.gifant = New System.Windows.Forms.TextBox
        Me.giroy = New System.Windows.Forms.TextBox
        Me.giglo = New System.Windows.Forms.TextBox
        Me.giult = New System.Windows.Forms.TextBox
        Me.giplain = New System.Windows.Forms.TextBox
        Me.gitrans = New System.Windows.Forms.TextBox
        Me.gishiny = New System.Windows.Forms.TextBox
        Me.gimarb = New System.Windows.Forms.TextBox
        Me.giglim = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.biplain = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.bitrans = New System.Windows.Forms.TextBox
        Me.bishiny = New System.Windows.Forms.TextBox
        Me.bimarb = New System.Windows.Forms.TextBox
        Me.biglim = New System.Windows.Forms.TextBox
        Me.GemExceptional = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Frame1.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Frame1.Controls.Add(Me.clear)
        Me.Frame1.Controls.Add(Me.dodge)
        Me.Frame1.Controls.Add(Me.Label24)
        Me.Frame1.Controls.Add(Me.visdepth)
        Me.Frame1.Controls.Add(Me.Label32)
        Me.Frame1.Controls.Add(Me.spidepth)
        Me.Frame1.Controls.Add(Me.Label31)
        Me.Frame1.Controls.Add(Me.wwdepth)
        Me.Frame1.Controls.Add(Me.Label30)
        Me.Frame1.Controls.Add(Me.skeldepth)
        Me.Frame1.Controls.Add(Me.goldepth)
        Me.Frame1.Controls.Add(Me.tigdepth)
        Me.Frame1.Controls.Add(Me.Label25)
        Me.Frame1.Controls.Add(Me.Label26)
        Me.Frame1.Controls.Add(Me.Label27)
        Me.Frame1.Controls.Add(Me.creepdepth)
        Me.Frame1.Controls.Add(Me.Label28)
        Me.Frame1.Controls.Add(Me.title1)
        Me.Frame1.Controls.Add(Me.Label29)
        Me.Frame1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(-5, 0)
        Me.Frame1.Margin = New System.Windows.Forms.Padding(1)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(155, 308)
        Me.Frame1.TabIndex = 63
        '
        'dodge
        '
        Me.dodge.BackColor = System.Drawing.SystemColors.Window
        Me.dodge.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.dodge.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dodge.Location = New System.Drawing.Point(105, 17)
        Me.dodge.Margin = New System.Windows.Forms.Padding(1)
        Me.dodge.MaxLength = 4
        Me.dodge.Name = "dodge"
        Me.dodge.Size = New System.Drawing.Size(41, 22)
        Me.dodge.TabIndex = 1
        Me.dodge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(6, 223)
        Me.Label24.Margin = New System.Windows.Forms.Padding(1)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(142, 85)
        Me.Label24.TabIndex = 126
        Me.Label24.Text = "Use current dodge level." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Typically makes 9 point skillers,  but so" & _
            "metimes 10. Had to do this to prevent occasional no-skillers."
        '
        'visdepth
        '
        Me.visdepth.BackColor = System.Drawing.SystemColors.Window
        Me.visdepth.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.visdepth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.visdepth.Location = New System.Drawing.Point(105, 65)
        Me.visdepth.Margin = New System.Windows.Forms.Padding(1)
        Me.visdepth.Name = "visdepth"
        Me.visdepth.ReadOnly = True
        Me.visdepth.Size = New System.Drawing.Size(41, 22)
        Me.visdepth.TabIndex = 125
        Me.visdepth.TabStop = False
        Me.visdepth.Text = "0"
        Me.visdepth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(8, 68)
        Me.Label32.Margin = New System.Windows.Forms.Padding(1)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(70, 16)
        Me.Label32.TabIndex = 124
        Me.Label32.Text = "Spirit Vision"
        '
        'spidepth
        '
        Me.spidepth.BackColor = System.Drawing.SystemColors.Window
        Me.spidepth.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.spidepth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.spidepth.Location = New System.Drawing.Point(105, 185)
        Me.spidepth.Margin = New System.Windows.Forms.Padding(1)
        Me.spidepth.Name = "spidepth"
        Me.spidepth.ReadOnly = True
        Me.spidepth.Size = New System.Drawing.Size(41, 22)
        Me.spidepth.TabIndex = 123
        Me.spidepth.TabStop = False
        Me.spidepth.Text = "0"
        Me.spidepth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(8, 188)
        Me.Label31.Margin = New System.Windows.Forms.Padding(1)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(69, 16)
        Me.Label31.TabIndex = 122
        Me.Label31.Text = "Spirit Spider"
        '
        'wwdepth
        '
        Me.wwdepth.BackColor = System.Drawing.SystemColors.Window
        Me.wwdepth.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.wwdepth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.wwdepth.Location = New System.Drawing.Point(105, 161)
        Me.wwdepth.Margin = New System.Windows.Forms.Padding(1)
        Me.wwdepth.Name = "wwdepth"
        Me.wwdepth.ReadOnly = True
        Me.wwdepth.Size = New System.Drawing.Size(41, 22)
        Me.wwdepth.TabIndex = 121
        Me.wwdepth.TabStop = False
        Me.wwdepth.Text = "0"
        Me.wwdepth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(8, 164)
        Me.Label30.Margin = New System.Windows.Forms.Padding(1)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(85, 16)
        Me.Label30.TabIndex = 120
        Me.Label30.Text = "Spirit Werewolf"
        '
        'skeldepth
        '
        Me.skeldepth.BackColor = System.Drawing.SystemColors.Window
        Me.skeldepth.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.skeldepth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.skeldepth.Location = New System.Drawing.Point(105, 137)
        Me.skeldepth.Margin = New System.Windows.Forms.Padding(1)
        Me.skeldepth.Name = "skeldepth"
        Me.skeldepth.ReadOnly = True
        Me.skeldepth.Size = New System.Drawing.Size(41, 22)
        Me.skeldepth.TabIndex = 119
        Me.skeldepth.TabStop = False
        Me.skeldepth.Text = "0"
        Me.skeldepth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'goldepth
        '
        Me.goldepth.BackColor = System.Drawing.SystemColors.Window
        Me.goldepth.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.goldepth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.goldepth.Location = New System.Drawing.Point(105, 41)
        Me.goldepth.Margin = New System.Windows.Forms.Padding(1)
        Me.goldepth.Name = "goldepth"
        Me.goldepth.ReadOnly = True
        Me.goldepth.Size = New System.Drawing.Size(41, 22)
        Me.goldepth.TabIndex = 117
        Me.goldepth.TabStop = False
        Me.goldepth.Text = "0"
        Me.goldepth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tigdepth
        '
        Me.tigdepth.BackColor = System.Drawing.SystemColors.Window
        Me.tigdepth.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tigdepth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tigdepth.Location = New System.Drawing.Point(105, 89)
        Me.tigdepth.Margin = New System.Windows.Forms.Padding(1)
        Me.tigdepth.Name = "tigdepth"
        Me.tigdepth.ReadOnly = True
        Me.tigdepth.Size = New System.Drawing.Size(41, 22)
        Me.tigdepth.TabIndex = 116
        Me.tigdepth.TabStop = False
        Me.tigdepth.Text = "0"
        Me.tigdepth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(8, 20)
        Me.Label25.Margin = New System.Windows.Forms.Padding(1)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(71, 16)
        Me.Label25.TabIndex = 115
        Me.Label25.Text = "Dodge Level"
        '
        'clear
        '
        Me.clear.BackColor = System.Drawing.Color.Transparent
        Me.clear.Font = New System.Drawing.Font("Palatino Linotype", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.clear.ForeColor = System.Drawing.Color.Purple
        Me.clear.Location = New System.Drawing.Point(8, 208)
        Me.clear.Margin = New System.Windows.Forms.Padding(1)
        Me.clear.Name = "clear"
        Me.clear.Size = New System.Drawing.Size(138, 17)
        Me.clear.TabIndex = 0
        Me.clear.Text = "Clear Values"
        Me.clear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(8, 44)
        Me.Label26.Margin = New System.Windows.Forms.Padding(1)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(71, 16)
        Me.Label26.TabIndex = 114
        Me.Label26.Text = "Spirit Golem"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(8, 92)
        Me.Label27.Margin = New System.Windows.Forms.Padding(1)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(64, 16)
        Me.Label27.TabIndex = 113
        Me.Label27.Text = "Spirit Tiger"
        '
        'creepdepth
        '
        Me.creepdepth.BackColor = System.Drawing.SystemColors.Window
        Me.creepdepth.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.creepdepth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.creepdepth.Location = New System.Drawing.Point(105, 113)
        Me.creepdepth.Margin = New System.Windows.Forms.Padding(1)
        Me.creepdepth.Name = "creepdepth"
        Me.creepdepth.ReadOnly = True
        Me.creepdepth.Size = New System.Drawing.Size(41, 22)
        Me.creepdepth.TabIndex = 64
        Me.creepdepth.TabStop = False
        Me.creepdepth.Text = "0"
        Me.creepdepth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(8, 140)
        Me.Label28.Margin = New System.Windows.Forms.Padding(1)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(81, 16)
        Me.Label28.TabIndex = 112
        Me.Label28.Text = "Spirit Skeleton"
        '
        'title1
        '
        Me.title1.AutoSize = True
        Me.title1.BackColor = System.Drawing.Color.Transparent
        Me.title1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.title1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.title1.Location = New System.Drawing.Point(8, 0)
        Me.title1.Margin = New System.Windows.Forms.Padding(1)
        Me.title1.Name = "title1"
        Me.title1.Size = New System.Drawing.Size(72, 16)
        Me.title1.TabIndex = 71
        Me.title1.Text = "Depth Finder"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(8, 116)
        Me.Label29.Margin = New System.Windows.Forms.Padding(1)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(77, 16)
        Me.Label29.TabIndex = 111
        Me.Label29.Text = "Spirit Creeper"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Frame2.Controls.Add(Me.TotalGemPower)
        Me.Frame2.Controls.Add(Me.TotalBeadPower)
        Me.Frame2.Controls.Add(Me.Label34)
        Me.Frame2.Controls.Add(Me.Label33)
        Me.Frame2.Controls.Add(Me.ClearValuesLabel)
        Me.Frame2.Controls.Add(Me.Label22)
        Me.Frame2.Controls.Add(Me.Label21)
        Me.Frame2.Controls.Add(Me.GemTdValue)
        Me.Frame2.Controls.Add(Me.gdepth)
        Me.Frame2.Controls.Add(Me.Label20)
        Me.Frame2.Controls.Add(Me.Label19)
        Me.Frame2.Controls.Add(Me.Label18)
        Me.Frame2.Controls.Add(Me.Label15)
        Me.Frame2.Controls.Add(Me.gofiery)
        Me.Frame2.Controls.Add(Me.gofant)
        Me.Frame2.Controls.Add(Me.goroy)
        Me.Frame2.Controls.Add(Me.goglo)
        Me.Frame2.Controls.Add(Me.goult)
        Me.Frame2.Controls.Add(Me.goplain)
        Me.Frame2.Controls.Add(Me.gotrans)
        Me.Frame2.Controls.Add(Me.goshiny)
        Me.Frame2.Controls.Add(Me.gomarb)
        Me.Frame2.Controls.Add(Me.goglim)
        Me.Frame2.Controls.Add(Me.GemExceptionalPower)
        Me.Frame2.Controls.Add(Me.boplain)
        Me.Frame2.Controls.Add(Me.botrans)
        Me.Frame2.Controls.Add(Me.boshiny)
        Me.Frame2.Controls.Add(Me.bomarb)
        Me.Frame2.Controls.Add(Me.boglim)
        Me.Frame2.Controls.Add(Me.Label14)
        Me.Frame2.Controls.Add(Me.Label11)
        Me.Frame2.Controls.Add(Me.Label12)
        Me.Frame2.Controls.Add(Me.Label13)
        Me.Frame2.Controls.Add(Me.Label6)
        Me.Frame2.Controls.Add(Me.Label7)
        Me.Frame2.Controls.Add(Me.Label8)
        Me.Frame2.Controls.Add(Me.gifiery)
        Me.Frame2.Controls.Add(Me.gifant)
        Me.Frame2.Controls.Add(Me.giroy)
        Me.Frame2.Controls.Add(Me.giglo)
        Me.Frame2.Controls.Add(Me.giult)
        Me.Frame2.Controls.Add(Me.giplain)
        Me.Frame2.Controls.Add(Me.gitrans)
        Me.Frame2.Controls.Add(Me.gishiny)
        Me.Frame2.Controls.Add(Me.gimarb)
        Me.Frame2.Controls.Add(Me.giglim)
        Me.Frame2.Controls.Add(Me.Label5)
        Me.Frame2.Controls.Add(Me.Label4)
        Me.Frame2.Controls.Add(Me.biplain)
        Me.Frame2.Controls.Add(Me.Label1)
        Me.Frame2.Controls.Add(Me.bitrans)
        Me.Frame2.Controls.Add(Me.bishiny)
        Me.Frame2.Controls.Add(Me.bimarb)
        Me.Frame2.Controls.Add(Me.biglim)
        Me.Frame2.Controls.Add(Me.GemExceptional)
        Me.Frame2.Controls.Add(Me.Label2)
        Me.Frame2.Controls.Add(Me.Label3)
        Me.Frame2.Controls.Add(Me.Label23)
        Me.Frame2.Controls.Add(Me.Label9)
        Me.Frame2.Controls.Add(Me.Label10)
        Me.Frame2.Controls.Add(Me.Label16)
        Me.Frame2.Controls.Add(Me.Label17)
        Me.Frame2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(149, 0)
        Me.Frame2.Margin = New System.Windows.Forms.Padding(1)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Size = New System.Drawing.Size(331, 308)
        Me.Frame2.TabIndex = 111
        '
        'TotalGemPower
        '
        Me.TotalGemPower.BackColor = System.Drawing.SystemColors.Window
        Me.TotalGemPower.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TotalGemPower.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TotalGemPower.Location = New System.Drawing.Point(270, 281)
        Me.TotalGemPower.Margin = New System.Windows.Forms.Padding(1)
        Me.TotalGemPower.MaxLength = 6
        Me.TotalGemPower.Name = "TotalGemPower"
        Me.TotalGemPower.ReadOnly = True
        Me.TotalGemPower.Size = New System.Drawing.Size(58, 22)
        Me.TotalGemPower.TabIndex = 18
        Me.TotalGemPower.TabStop = False
        Me.TotalGemPower.Text = "0"
        Me.TotalGemPower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TotalGemPower.WordWrap = False
        '
        'TotalBeadPower
        '
        Me.TotalBeadPower.BackColor = System.Drawing.SystemColors.Window
        Me.TotalBeadPower.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TotalBeadPower.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TotalBeadPower.Location = New System.Drawing.Point(105, 137)
        Me.TotalBeadPower.Margin = New System.Windows.Forms.Padding(1)
        Me.TotalBeadPower.MaxLength = 6
        Me.TotalBeadPower.Name = "TotalBeadPower"
        Me.TotalBeadPower.ReadOnly = True
        Me.TotalBeadPower.Size = New System.Drawing.Size(58, 22)
        Me.TotalBeadPower.TabIndex = 101
        Me.TotalBeadPower.TabStop = False
        Me.TotalBeadPower.Text = "0"
        Me.TotalBeadPower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TotalBeadPower.WordWrap = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(173, 284)
        Me.Label34.Margin = New System.Windows.Forms.Padding(1)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(96, 16)
        Me.Label34.TabIndex = 112
        Me.Label34.Text = "Total Gem Power"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(8, 140)
        Me.Label33.Margin = New System.Windows.Forms.Padding(1)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(96, 16)
        Me.Label33.TabIndex = 111
        Me.Label33.Text = "Total Bead Power"
        '
        'ClearValuesLabel
        '
        Me.ClearValuesLabel.BackColor = System.Drawing.Color.Transparent
        Me.ClearValuesLabel.Font = New System.Drawing.Font("Palatino Linotype", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ClearValuesLabel.ForeColor = System.Drawing.Color.Purple
        Me.ClearValuesLabel.Location = New System.Drawing.Point(8, 283)
        Me.ClearValuesLabel.Margin = New System.Windows.Forms.Padding(1)
        Me.ClearValuesLabel.Name = "ClearValuesLabel"
        Me.ClearValuesLabel.Size = New System.Drawing.Size(155, 17)
        Me.ClearValuesLabel.TabIndex = 110
        Me.ClearValuesLabel.Text = "Clear Values"
        Me.ClearValuesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(8, 260)
        Me.Label22.Margin = New System.Windows.Forms.Padding(1)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(47, 16)
        Me.Label22.TabIndex = 109
        Me.Label22.Text = "Key TD"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(8, 236)
        Me.Label21.Margin = New System.Windows.Forms.Padding(1)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(63, 16)
        Me.Label21.TabIndex = 108
        Me.Label21.Text = "Geo Depth"
        '
        'GemTdValue
        '
        Me.GemTdValue.BackColor = System.Drawing.SystemColors.Window
        Me.GemTdValue.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GemTdValue.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GemTdValue.Location = New System.Drawing.Point(88, 257)
        Me.GemTdValue.Margin = New System.Windows.Forms.Padding(1)
        Me.GemTdValue.MaxLength = 6
        Me.GemTdValue.Name = "GemTdValue"
        Me.GemTdValue.ReadOnly = True
        Me.GemTdValue.Size = New System.Drawing.Size(75, 22)
        Me.GemTdValue.TabIndex = 107
        Me.GemTdValue.TabStop = False
        Me.GemTdValue.Text = "0"
        Me.GemTdValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GemTdValue.WordWrap = False
        '
        'gdepth
        '
        Me.gdepth.BackColor = System.Drawing.SystemColors.Window
        Me.gdepth.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gdepth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gdepth.Location = New System.Drawing.Point(88, 233)
        Me.gdepth.Margin = New System.Windows.Forms.Padding(1)
        Me.gdepth.MaxLength = 6
        Me.gdepth.Name = "gdepth"
        Me.gdepth.ReadOnly = True
        Me.gdepth.Size = New System.Drawing.Size(75, 22)
        Me.gdepth.TabIndex = 106
        Me.gdepth.TabStop = False
        Me.gdepth.Text = "0"
        Me.gdepth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.gdepth.WordWrap = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(16, 215)
        Me.Label20.Margin = New System.Windows.Forms.Padding(1)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(147, 16)
        Me.Label20.TabIndex = 105
        Me.Label20.Text = "(# beads)²x(gem power)x1.5"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(54, 180)
        Me.Label19.Margin = New System.Windows.Forms.Padding(1)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(109, 16)
        Me.Label19.TabIndex = 104
        Me.Label19.Text = "((BP+1)x(GP+1))+20"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(7, 163)
        Me.Label18.Margin = New System.Windows.Forms.Padding(1)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(81, 16)
        Me.Label18.TabIndex = 103
        Me.Label18.Text = "Depth Formula"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(8, 0)
        Me.Label15.Margin = New System.Windows.Forms.Padding(1)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(75, 16)
        Me.Label15.TabIndex = 102
        Me.Label15.Text = "Bead Counter"
        '
        'gofiery
        '
        Me.gofiery.BackColor = System.Drawing.SystemColors.Window
        Me.gofiery.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gofiery.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gofiery.Location = New System.Drawing.Point(287, 137)
        Me.gofiery.Margin = New System.Windows.Forms.Padding(1)
        Me.gofiery.MaxLength = 4
        Me.gofiery.Name = "gofiery"
        Me.gofiery.ReadOnly = True
        Me.gofiery.Size = New System.Drawing.Size(41, 22)
        Me.gofiery.TabIndex = 100
        Me.gofiery.TabStop = False
        Me.gofiery.Text = "0"
        Me.gofiery.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.gofiery.WordWrap = False
        '
        'gofant
        '
        Me.gofant.BackColor = System.Drawing.SystemColors.Window
        Me.gofant.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gofant.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gofant.Location = New System.Drawing.Point(287, 233)
        Me.gofant.Margin = New System.Windows.Forms.Padding(1)
        Me.gofant.MaxLength = 4
        Me.gofant.Name = "gofant"
        Me.gofant.ReadOnly = True
        Me.gofant.Size = New System.Drawing.Size(41, 22)
        Me.gofant.TabIndex = 99
        Me.gofant.TabStop = False
        Me.gofant.Text = "0"
        Me.gofant.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.gofant.WordWrap = False
        '
        'goroy
        '
        Me.goroy.BackColor = System.Drawing.SystemColors.Window
        Me.goroy.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.goroy.ForeColor = System.Drawing.SystemColors.WindowText
        Me.goroy.Location = New System.Drawing.Point(287, 209)
        Me.goroy.Margin = New System.Windows.Forms.Padding(1)
        Me.goroy.MaxLength = 4
        Me.goroy.Name = "goroy"
        Me.goroy.ReadOnly = True
        Me.goroy.Size = New System.Drawing.Size(41, 22)
        Me.goroy.TabIndex = 98
        Me.goroy.TabStop = False
        Me.goroy.Text = "0"
        Me.goroy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.goroy.WordWrap = False
        '
        'goglo
        '
        Me.goglo.BackColor = System.Drawing.SystemColors.Window
        Me.goglo.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.goglo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.goglo.Location = New System.Drawing.Point(287, 185)
        Me.goglo.Margin = New System.Windows.Forms.Padding(1)
        Me.goglo.MaxLength = 4
        Me.goglo.Name = "goglo"
        Me.goglo.ReadOnly = True
        Me.goglo.Size = New System.Drawing.Size(41, 22)
        Me.goglo.TabIndex = 96
        Me.goglo.TabStop = False
        Me.goglo.Text = "0"
        Me.goglo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.goglo.WordWrap = False
        '
        'goult
        '
        Me.goult.BackColor = System.Drawing.SystemColors.Window
        Me.goult.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.goult.ForeColor = System.Drawing.SystemColors.WindowText
        Me.goult.Location = New System.Drawing.Point(287, 257)
        Me.goult.Margin = New System.Windows.Forms.Padding(1)
        Me.goult.MaxLength = 4
        Me.goult.Name = "goult"
        Me.goult.ReadOnly = True
        Me.goult.Size = New System.Drawing.Size(41, 22)
        Me.goult.TabIndex = 97
        Me.goult.TabStop = False
        Me.goult.Text = "0"
        Me.goult.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.goult.WordWrap = False
        '
        'goplain
        '
        Me.goplain.BackColor = System.Drawing.SystemColors.Window
        Me.goplain.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.goplain.ForeColor = System.Drawing.SystemColors.WindowText
        Me.goplain.Location = New System.Drawing.Point(287, 17)
        Me.goplain.Margin = New System.Windows.Forms.Padding(1)
        Me.goplain.MaxLength = 4
        Me.goplain.Name = "goplain"
        Me.goplain.ReadOnly = True
        Me.goplain.Size = New System.Drawing.Size(41, 22)
        Me.goplain.TabIndex = 95
        Me.goplain.TabStop = False
        Me.goplain.Text = "0"
        Me.goplain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.goplain.WordWrap = False
        '
        'gotrans
        '
        Me.gotrans.BackColor = System.Drawing.SystemColors.Window
        Me.gotrans.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gotrans.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gotrans.Location = New System.Drawing.Point(287, 89)
        Me.gotrans.Margin = New System.Windows.Forms.Padding(1)
        Me.gotrans.MaxLength = 4
        Me.gotrans.Name = "gotrans"
        Me.gotrans.ReadOnly = True
        Me.gotrans.Size = New System.Drawing.Size(41, 22)
        Me.gotrans.TabIndex = 94
        Me.gotrans.TabStop = False
        Me.gotrans.Text = "0"
        Me.gotrans.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.gotrans.WordWrap = False
        '
        'goshiny
        '
        Me.goshiny.BackColor = System.Drawing.SystemColors.Window
        Me.goshiny.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.goshiny.ForeColor = System.Drawing.SystemColors.WindowText
        Me.goshiny.Location = New System.Drawing.Point(287, 65)
        Me.goshiny.Margin = New System.Windows.Forms.Padding(1)
        Me.goshiny.MaxLength = 4
        Me.goshiny.Name = "goshiny"
        Me.goshiny.ReadOnly = True
        Me.goshiny.Size = New System.Drawing.Size(41, 22)
        Me.goshiny.TabIndex = 93
        Me.goshiny.TabStop = False
        Me.goshiny.Text = "0"
        Me.goshiny.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.goshiny.WordWrap = False
        '
        'gomarb
        '
        Me.gomarb.BackColor = System.Drawing.SystemColors.Window
        Me.gomarb.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gomarb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gomarb.Location = New System.Drawing.Point(287, 41)
        Me.gomarb.Margin = New System.Windows.Forms.Padding(1)
        Me.gomarb.MaxLength = 4
        Me.gomarb.Name = "gomarb"
        Me.gomarb.ReadOnly = True
        Me.gomarb.Size = New System.Drawing.Size(41, 22)
        Me.gomarb.TabIndex = 91
        Me.gomarb.TabStop = False
        Me.gomarb.Text = "0"
        Me.gomarb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.gomarb.WordWrap = False
        '
        'goglim
        '
        Me.goglim.BackColor = System.Drawing.SystemColors.Window
        Me.goglim.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.goglim.ForeColor = System.Drawing.SystemColors.WindowText
        Me.goglim.Location = New System.Drawing.Point(287, 113)
        Me.goglim.Margin = New System.Windows.Forms.Padding(1)
        Me.goglim.MaxLength = 4
        Me.goglim.Name = "goglim"
        Me.goglim.ReadOnly = True
        Me.goglim.Size = New System.Drawing.Size(41, 22)
        Me.goglim.TabIndex = 92
        Me.goglim.TabStop = False
        Me.goglim.Text = "0"
        Me.goglim.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.goglim.WordWrap = False
        '
        'GemExceptionalPower
        '
        Me.GemExceptionalPower.BackColor = System.Drawing.SystemColors.Window
        Me.GemExceptionalPower.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GemExceptionalPower.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GemExceptionalPower.Location = New System.Drawing.Point(287, 161)
        Me.GemExceptionalPower.Margin = New System.Windows.Forms.Padding(1)
        Me.GemExceptionalPower.MaxLength = 4
        Me.GemExceptionalPower.Name = "GemExceptionalPower"
        Me.GemExceptionalPower.ReadOnly = True
        Me.GemExceptionalPower.Size = New System.Drawing.Size(41, 22)
        Me.GemExceptionalPower.TabIndex = 90
        Me.GemExceptionalPower.TabStop = False
        Me.GemExceptionalPower.Text = "0"
        Me.GemExceptionalPower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GemExceptionalPower.WordWrap = False
        '
        'boplain
        '
        Me.boplain.BackColor = System.Drawing.SystemColors.Window
        Me.boplain.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.boplain.ForeColor = System.Drawing.SystemColors.WindowText
        Me.boplain.Location = New System.Drawing.Point(122, 17)
        Me.boplain.Margin = New System.Windows.Forms.Padding(1)
        Me.boplain.MaxLength = 4
        Me.boplain.Name = "boplain"
        Me.boplain.ReadOnly = True
        Me.boplain.Size = New System.Drawing.Size(41, 22)
        Me.boplain.TabIndex = 89
        Me.boplain.TabStop = False
        Me.boplain.Text = "0"
        Me.boplain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.boplain.WordWrap = False
        '
        'botrans
        '
        Me.botrans.BackColor = System.Drawing.SystemColors.Window
        Me.botrans.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.botrans.ForeColor = System.Drawing.SystemColors.WindowText
        Me.botrans.Location = New System.Drawing.Point(122, 89)
        Me.botrans.Margin = New System.Windows.Forms.Padding(1)
        Me.botrans.MaxLength = 4
        Me.botrans.Name = "botrans"
        Me.botrans.ReadOnly = True
        Me.botrans.Size = New System.Drawing.Size(41, 22)
        Me.botrans.TabIndex = 88
        Me.botrans.TabStop = False
        Me.botrans.Text = "0"
        Me.botrans.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.botrans.WordWrap = False
        '
        'boshiny
        '
        Me.boshiny.BackColor = System.Drawing.SystemColors.Window
        Me.boshiny.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.boshiny.ForeColor = System.Drawing.SystemColors.WindowText
        Me.boshiny.Location = New System.Drawing.Point(122, 65)
        Me.boshiny.Margin = New System.Windows.Forms.Padding(1)
        Me.boshiny.MaxLength = 4
        Me.boshiny.Name = "boshiny"
        Me.boshiny.ReadOnly = True
        Me.boshiny.Size = New System.Drawing.Size(41, 22)
        Me.boshiny.TabIndex = 87
        Me.boshiny.TabStop = False
        Me.boshiny.Text = "0"
        Me.boshiny.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.boshiny.WordWrap = False
        '
        'bomarb
        '
        Me.bomarb.BackColor = System.Drawing.SystemColors.Window
        Me.bomarb.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.bomarb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bomarb.Location = New System.Drawing.Point(122, 41)
        Me.bomarb.Margin = New System.Windows.Forms.Padding(1)
        Me.bomarb.MaxLength = 4
        Me.bomarb.Name = "bomarb"
        Me.bomarb.ReadOnly = True
        Me.bomarb.Size = New System.Drawing.Size(41, 22)
        Me.bomarb.TabIndex = 85
        Me.bomarb.TabStop = False
        Me.bomarb.Text = "0"
        Me.bomarb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.bomarb.WordWrap = False
        '
        'boglim
        '
        Me.boglim.BackColor = System.Drawing.SystemColors.Window
        Me.boglim.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.boglim.ForeColor = System.Drawing.SystemColors.WindowText
        Me.boglim.Location = New System.Drawing.Point(122, 113)
        Me.boglim.Margin = New System.Windows.Forms.Padding(1)
        Me.boglim.MaxLength = 4
        Me.boglim.Name = "boglim"
        Me.boglim.ReadOnly = True
        Me.boglim.Size = New System.Drawing.Size(41, 22)
        Me.boglim.TabIndex = 86
        Me.boglim.TabStop = False
        Me.boglim.Text = "0"
        Me.boglim.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.boglim.WordWrap = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(173, 140)
        Me.Label14.Margin = New System.Windows.Forms.Padding(1)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 16)
        Me.Label14.TabIndex = 84
        Me.Label14.Text = "Fiery"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(173, 212)
        Me.Label11.Margin = New System.Windows.Forms.Padding(1)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(37, 16)
        Me.Label11.TabIndex = 83
        Me.Label11.Text = "Royal"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(173, 260)
        Me.Label12.Margin = New System.Windows.Forms.Padding(1)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 16)
        Me.Label12.TabIndex = 82
        Me.Label12.Text = "Ultimate"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(173, 236)
        Me.Label13.Margin = New System.Windows.Forms.Padding(1)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(50, 16)
        Me.Label13.TabIndex = 81
        Me.Label13.Text = "Fantastic"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(173, 20)
        Me.Label6.Margin = New System.Windows.Forms.Padding(1)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 16)
        Me.Label6.TabIndex = 80
        Me.Label6.Text = "Plain"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(173, 44)
        Me.Label7.Margin = New System.Windows.Forms.Padding(1)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 16)
        Me.Label7.TabIndex = 79
        Me.Label7.Text = "Marbled"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(173, 68)
        Me.Label8.Margin = New System.Windows.Forms.Padding(1)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(37, 16)
        Me.Label8.TabIndex = 78
        Me.Label8.Text = "Shiny"
        '
        'gifiery
        '
        Me.gifiery.BackColor = System.Drawing.SystemColors.Window
        Me.gifiery.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gifiery.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gifiery.Location = New System.Drawing.Point(244, 137)
        Me.gifiery.Margin = New System.Windows.Forms.Padding(1)
        Me.gifiery.MaxLength = 2
        Me.gifiery.Name = "gifiery"
        Me.gifiery.Size = New System.Drawing.Size(41, 22)
        Me.gifiery.TabIndex = 12
        Me.gifiery.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.gifiery.WordWrap = False
        '
        'gifant
        '
        Me.gifant.BackColor = System.Drawing.SystemColors.Window
        Me.gifant.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gifant.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gifant.Location = New System.Drawing.Point(244, 233)
        Me.gifant.Margin = New System.Windows.Forms.Padding(1)
        Me.gifant.MaxLength = 2
        Me.gifant.Name = "gifant"
        Me.gifant.Size = New System.Drawing.Size(41, 22)
        Me.gifant.TabIndex = 16
        Me.gifant.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.gifant.WordWrap = False
        '
        'giroy
        '
        Me.giroy.BackColor = System.Drawing.SystemColors.Window
        Me.giroy.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.giroy.ForeColor = System.Drawing.SystemColors.WindowText
        Me.giroy.Location = New System.Drawing.Point(244, 209)
        Me.giroy.Margin = New System.Windows.Forms.Padding(1)
        Me.giroy.MaxLength = 2
        Me.giroy.Name = "giroy"
        Me.giroy.Size = New System.Drawing.Size(41, 22)
        Me.giroy.TabIndex = 15
        Me.giroy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.giroy.WordWrap = False
        '
        'giglo
        '
        Me.giglo.BackColor = System.Drawing.SystemColors.Window
        Me.giglo.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.giglo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.giglo.Location = New System.Drawing.Point(244, 185)
        Me.giglo.Margin = New System.Windows.Forms.Padding(1)
        Me.giglo.MaxLength = 2
        Me.giglo.Name = "giglo"
        Me.giglo.Size = New System.Drawing.Size(41, 22)
        Me.giglo.TabIndex = 14
        Me.giglo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.giglo.WordWrap = False
        '
        'giult
        '
        Me.giult.BackColor = System.Drawing.SystemColors.Window
        Me.giult.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.giult.ForeColor = System.Drawing.SystemColors.WindowText
        Me.giult.Location = New System.Drawing.Point(244, 257)
        Me.giult.Margin = New System.Windows.Forms.Padding(1)
        Me.giult.MaxLength = 2
        Me.giult.Name = "giult"
        Me.giult.Size = New System.Drawing.Size(41, 22)
        Me.giult.TabIndex = 17
        Me.giult.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.giult.WordWrap = False
        '
        'giplain
        '
        Me.giplain.BackColor = System.Drawing.SystemColors.Window
        Me.giplain.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.giplain.ForeColor = System.Drawing.SystemColors.WindowText
        Me.giplain.Location = New System.Drawing.Point(244, 17)
        Me.giplain.Margin = New System.Windows.Forms.Padding(1)
        Me.giplain.MaxLength = 2
        Me.giplain.Name = "giplain"
        Me.giplain.Size = New System.Drawing.Size(41, 22)
        Me.giplain.TabIndex = 7
        Me.giplain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.giplain.WordWrap = False
        '
        'gitrans
        '
        Me.gitrans.BackColor = System.Drawing.SystemColors.Window
        Me.gitrans.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gitrans.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gitrans.Location = New System.Drawing.Point(244, 89)
        Me.gitrans.Margin = New System.Windows.Forms.Padding(1)
        Me.gitrans.MaxLength = 2
        Me.gitrans.Name = "gitrans"
        Me.gitrans.Size = New System.Drawing.Size(41, 22)
        Me.gitrans.TabIndex = 10
        Me.gitrans.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.gitrans.WordWrap = False
        '
        'gishiny
        '
        Me.gishiny.BackColor = System.Drawing.SystemColors.Window
        Me.gishiny.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gishiny.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gishiny.Location = New System.Drawing.Point(244, 65)
        Me.gishiny.Margin = New System.Windows.Forms.Padding(1)
        Me.gishiny.MaxLength = 2
        Me.gishiny.Name = "gishiny"
        Me.gishiny.Size = New System.Drawing.Size(41, 22)
        Me.gishiny.TabIndex = 9
        Me.gishiny.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.gishiny.WordWrap = False
        '
        'gimarb
        '
        Me.gimarb.BackColor = System.Drawing.SystemColors.Window
        Me.gimarb.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gimarb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gimarb.Location = New System.Drawing.Point(244, 41)
        Me.gimarb.Margin = New System.Windows.Forms.Padding(1)
        Me.gimarb.MaxLength = 2
        Me.gimarb.Name = "gimarb"
        Me.gimarb.Size = New System.Drawing.Size(41, 22)
        Me.gimarb.TabIndex = 8
        Me.gimarb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.gimarb.WordWrap = False
        '
        'giglim
        '
        Me.giglim.BackColor = System.Drawing.SystemColors.Window
        Me.giglim.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.giglim.ForeColor = System.Drawing.SystemColors.WindowText
        Me.giglim.Location = New System.Drawing.Point(244, 113)
        Me.giglim.Margin = New System.Windows.Forms.Padding(1)
        Me.giglim.MaxLength = 2
        Me.giglim.Name = "giglim"
        Me.giglim.Size = New System.Drawing.Size(41, 22)
        Me.giglim.TabIndex = 11
        Me.giglim.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.giglim.WordWrap = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(8, 20)
        Me.Label5.Margin = New System.Windows.Forms.Padding(1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 16)
        Me.Label5.TabIndex = 67
        Me.Label5.Text = "Plain"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(8, 116)
        Me.Label4.Margin = New System.Windows.Forms.Padding(1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 16)
        Me.Label4.TabIndex = 66
        Me.Label4.Text = "Glimmering"
        '
        'biplain
        '
        Me.biplain.BackColor = System.Drawing.SystemColors.Window
        Me.biplain.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.biplain.ForeColor = System.Drawing.SystemColors.WindowText
        Me.biplain.Location = New System.Drawing.Point(79, 17)
        Me.biplain.Margin = New System.Windows.Forms.Padding(1)
        Me.biplain.MaxLength = 2
        Me.biplain.Name = "biplain"
        Me.biplain.Size = New System.Drawing.Size(41, 22)
        Me.biplain.TabIndex = 2
        Me.biplain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.biplain.WordWrap = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(8, 92)
        Me.Label1.Margin = New System.Windows.Forms.Padding(1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 16)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "Translucent"
        '
        'bitrans
        '
        Me.bitrans.BackColor = System.Drawing.SystemColors.Window
        Me.bitrans.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.bitrans.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bitrans.Location = New System.Drawing.Point(79, 89)
        Me.bitrans.Margin = New System.Windows.Forms.Padding(1)
        Me.bitrans.MaxLength = 2
        Me.bitrans.Name = "bitrans"
        Me.bitrans.Size = New System.Drawing.Size(41, 22)
        Me.bitrans.TabIndex = 5
        Me.bitrans.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.bitrans.WordWrap = False
        '
        'bishiny
        '
        Me.bishiny.BackColor = System.Drawing.SystemColors.Window
        Me.bishiny.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.bishiny.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bishiny.Location = New System.Drawing.Point(79, 65)
        Me.bishiny.Margin = New System.Windows.Forms.Padding(1)
        Me.bishiny.MaxLength = 2
        Me.bishiny.Name = "bishiny"
        Me.bishiny.Size = New System.Drawing.Size(41, 22)
        Me.bishiny.TabIndex = 4
        Me.bishiny.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.bishiny.WordWrap = False
        '
        'bimarb
        '
        Me.bimarb.BackColor = System.Drawing.SystemColors.Window
        Me.bimarb.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.bimarb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bimarb.Location = New System.Drawing.Point(79, 41)
        Me.bimarb.Margin = New System.Windows.Forms.Padding(1)
        Me.bimarb.MaxLength = 2
        Me.bimarb.Name = "bimarb"
        Me.bimarb.Size = New System.Drawing.Size(41, 22)
        Me.bimarb.TabIndex = 3
        Me.bimarb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.bimarb.WordWrap = False
        '
        'biglim
        '
        Me.biglim.BackColor = System.Drawing.SystemColors.Window
        Me.biglim.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.biglim.ForeColor = System.Drawing.SystemColors.WindowText
        Me.biglim.Location = New System.Drawing.Point(79, 113)
        Me.biglim.Margin = New System.Windows.Forms.Padding(1)
        Me.biglim.MaxLength = 2
        Me.biglim.Name = "biglim"
        Me.biglim.Size = New System.Drawing.Size(41, 22)
        Me.biglim.TabIndex = 6
        Me.biglim.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.biglim.WordWrap = False
        '
        'GemExceptional
        '
        Me.GemExceptional.BackColor = System.Drawing.SystemColors.Window
        Me.GemExceptional.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GemExceptional.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GemExceptional.Location = New System.Drawing.Point(244, 161)
        Me.GemExceptional.Margin = New System.Windows.Forms.Padding(1)
        Me.GemExceptional.MaxLength = 2
        Me.GemExceptional.Name = "GemExceptional"
        Me.GemExceptional.Size = New System.Drawing.Size(41, 22)
        Me.GemExceptional.TabIndex = 13
        Me.GemExceptional.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GemExceptional.WordWrap = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(8, 44)
        Me.Label2.Margin = New System.Windows.Forms.Padding(1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 16)
        Me.Label2.TabIndex = 61
        Me.Label2.Text = "Marbled"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(8, 68)
        Me.Label3.Margin = New System.Windows.Forms.Padding(1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 16)
        Me.Label3.TabIndex = 60
        Me.Label3.Text = "Shiny"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(8, 197)
        Me.Label23.Margin = New System.Windows.Forms.Padding(1)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(67, 16)
        Me.Label23.TabIndex = 54
        Me.Label23.Text = "TD Formula"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(173, 116)
        Me.Label9.Margin = New System.Windows.Forms.Padding(1)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 16)
        Me.Label9.TabIndex = 41
        Me.Label9.Text = "Glimmering"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(173, 92)
        Me.Label10.Margin = New System.Windows.Forms.Padding(1)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 16)
        Me.Label10.TabIndex = 40
        Me.Label10.Text = "Translucent"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(173, 188)
        Me.Label16.Margin = New System.Windows.Forms.Padding(1)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 16)
        Me.Label16.TabIndex = 34
        Me.Label16.Text = "Glorious"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(173, 164)
        Me.Label17.Margin = New System.Windows.Forms.Padding(1)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 16)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "Exceptional"
        '
        'GeomancyCalculator
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(478, 306)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Frame2)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "GeomancyCalculator"
        Me.ShowInTaskbar = False
        Me.Text = " PocketWiki - Geomancy"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Frame1 As System.Windows.Forms.Panel
    Friend WithEvents creepdepth As System.Windows.Forms.TextBox
    Friend WithEvents title1 As System.Windows.Forms.Label
    Friend WithEvents Frame2 As System.Windows.Forms.Panel
    Friend WithEvents bimarb As System.Windows.Forms.TextBox
    Friend WithEvents biglim As System.Windows.Forms.TextBox
    Friend WithEvents GemExceptional As System.Windows.Forms.TextBox
    Friend WithEvents TotalGemPower As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents biplain As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bitrans As System.Windows.Forms.TextBox
    Friend WithEvents bishiny As System.Windows.Forms.TextBox
    Friend WithEvents gifiery As System.Windows.Forms.TextBox
    Friend WithEvents gifant As System.Windows.Forms.TextBox
    Friend WithEvents giroy As System.Windows.Forms.TextBox
    Friend WithEvents giglo As System.Windows.Forms.TextBox
    Friend WithEvents giult As System.Windows.Forms.TextBox
    Friend WithEvents giplain As System.Windows.Forms.TextBox
    Friend WithEvents gitrans As System.Windows.Forms.TextBox
    Friend WithEvents gishiny As System.Windows.Forms.TextBox
    Friend WithEvents gimarb As System.Windows.Forms.TextBox
    Friend WithEvents giglim As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents gofiery As System.Windows.Forms.TextBox
    Friend WithEvents gofant As System.Windows.Forms.TextBox
    Friend WithEvents goroy As System.Windows.Forms.TextBox
    Friend WithEvents goglo As System.Windows.Forms.TextBox
    Friend WithEvents goult As System.Windows.Forms.TextBox
    Friend WithEvents goplain As System.Windows.Forms.TextBox
    Friend WithEvents gotrans As System.Windows.Forms.TextBox
    Friend WithEvents goshiny As System.Windows.Forms.TextBox
    Friend WithEvents gomarb As System.Windows.Forms.TextBox
    Friend WithEvents goglim As System.Windows.Forms.TextBox
    Friend WithEvents GemExceptionalPower As System.Windows.Forms.TextBox
    Friend WithEvents boplain As System.Windows.Forms.TextBox
    Friend WithEvents botrans As System.Windows.Forms.TextBox
    Friend WithEvents boshiny As System.Windows.Forms.TextBox
    Friend WithEvents bomarb As System.Windows.Forms.TextBox
    Friend WithEvents boglim As System.Windows.Forms.TextBox
    Friend WithEvents TotalBeadPower As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents GemTdValue As System.Windows.Forms.TextBox
    Friend WithEvents gdepth As System.Windows.Forms.TextBox
    Friend WithEvents ClearValuesLabel As System.Windows.Forms.Label
    Friend WithEvents clear As System.Windows.Forms.Label
    Friend WithEvents wwdepth As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents skeldepth As System.Windows.Forms.TextBox
    Friend WithEvents dodge As System.Windows.Forms.TextBox
    Friend WithEvents goldepth As System.Windows.Forms.TextBox
    Friend WithEvents tigdepth As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents visdepth As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents spidepth As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
End Class
