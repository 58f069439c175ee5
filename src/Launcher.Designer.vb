Partial Class Launcher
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

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents reflaunch As System.Windows.Forms.Label
    Friend WithEvents calclaunch As System.Windows.Forms.Label
    Friend WithEvents rotd As System.Windows.Forms.Label
    Friend WithEvents closeall As System.Windows.Forms.Label
    Friend WithEvents sr As System.Windows.Forms.Label
    Friend WithEvents geocalc As System.Windows.Forms.Label
    Friend WithEvents smithcalc As System.Windows.Forms.Label
    Friend WithEvents ver As System.Windows.Forms.Label
    Friend WithEvents lab As System.Windows.Forms.Label
    Friend WithEvents lowlab As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dr As System.Windows.Forms.Label
    Friend WithEvents credit As System.Windows.Forms.Label
    Friend WithEvents labbasement As System.Windows.Forms.Label

    'This procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Launcher))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.reflaunch = New System.Windows.Forms.Label
        Me.calclaunch = New System.Windows.Forms.Label
        Me.rotd = New System.Windows.Forms.Label
        Me.closeall = New System.Windows.Forms.Label
        Me.sr = New System.Windows.Forms.Label
        Me.geocalc = New System.Windows.Forms.Label
        Me.smithcalc = New System.Windows.Forms.Label
        Me.ver = New System.Windows.Forms.Label
        Me.lab = New System.Windows.Forms.Label
        Me.lowlab = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.dr = New System.Windows.Forms.Label
        Me.credit = New System.Windows.Forms.Label
        Me.labbasement = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Palatino Linotype", 20.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(6, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(139, 37)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "PocketWiki"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(291, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "By"
        '
        'reflaunch
        '
        Me.reflaunch.AutoSize = True
        Me.reflaunch.BackColor = System.Drawing.Color.Transparent
        Me.reflaunch.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, CType((System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.reflaunch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.reflaunch.Location = New System.Drawing.Point(6, 198)
        Me.reflaunch.Name = "reflaunch"
        Me.reflaunch.Size = New System.Drawing.Size(71, 23)
        Me.reflaunch.TabIndex = 5
        Me.reflaunch.Text = "Reference"
        '
        'calclaunch
        '
        Me.calclaunch.AutoSize = True
        Me.calclaunch.BackColor = System.Drawing.Color.Transparent
        Me.calclaunch.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, CType((System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.calclaunch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.calclaunch.Location = New System.Drawing.Point(6, 112)
        Me.calclaunch.Name = "calclaunch"
        Me.calclaunch.Size = New System.Drawing.Size(87, 23)
        Me.calclaunch.TabIndex = 6
        Me.calclaunch.Text = "Calculation"
        '
        'rotd
        '
        Me.rotd.AutoSize = True
        Me.rotd.BackColor = System.Drawing.Color.Transparent
        Me.rotd.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.rotd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rotd.Location = New System.Drawing.Point(103, 201)
        Me.rotd.Name = "rotd"
        Me.rotd.Size = New System.Drawing.Size(128, 21)
        Me.rotd.TabIndex = 7
        Me.rotd.Text = "Realm of the Dead"
        '
        'closeall
        '
        Me.closeall.AutoSize = True
        Me.closeall.BackColor = System.Drawing.Color.Transparent
        Me.closeall.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.closeall.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.closeall.Location = New System.Drawing.Point(330, 239)
        Me.closeall.Name = "closeall"
        Me.closeall.Size = New System.Drawing.Size(50, 17)
        Me.closeall.TabIndex = 8
        Me.closeall.Text = "Close all"
        '
        'sr
        '
        Me.sr.AutoSize = True
        Me.sr.BackColor = System.Drawing.Color.Transparent
        Me.sr.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.sr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sr.Location = New System.Drawing.Point(6, 226)
        Me.sr.Name = "sr"
        Me.sr.Size = New System.Drawing.Size(90, 21)
        Me.sr.TabIndex = 9
        Me.sr.Text = "Spirit Realm"
        '
        'geocalc
        '
        Me.geocalc.AutoSize = True
        Me.geocalc.BackColor = System.Drawing.Color.Transparent
        Me.geocalc.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.geocalc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.geocalc.Location = New System.Drawing.Point(6, 161)
        Me.geocalc.Name = "geocalc"
        Me.geocalc.Size = New System.Drawing.Size(77, 23)
        Me.geocalc.TabIndex = 10
        Me.geocalc.Text = "Geomancy"
        '
        'smithcalc
        '
        Me.smithcalc.AutoSize = True
        Me.smithcalc.BackColor = System.Drawing.Color.Transparent
        Me.smithcalc.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.smithcalc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.smithcalc.Location = New System.Drawing.Point(6, 137)
        Me.smithcalc.Name = "smithcalc"
        Me.smithcalc.Size = New System.Drawing.Size(73, 23)
        Me.smithcalc.TabIndex = 11
        Me.smithcalc.Text = "Smithing"
        '
        'ver
        '
        Me.ver.AutoSize = True
        Me.ver.BackColor = System.Drawing.Color.Transparent
        Me.ver.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ver.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ver.Location = New System.Drawing.Point(133, 23)
        Me.ver.Name = "ver"
        Me.ver.Size = New System.Drawing.Size(61, 16)
        Me.ver.TabIndex = 12
        Me.ver.Text = "vREBORN"
        '
        'lab
        '
        Me.lab.AutoSize = True
        Me.lab.BackColor = System.Drawing.Color.Transparent
        Me.lab.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lab.Location = New System.Drawing.Point(241, 201)
        Me.lab.Name = "lab"
        Me.lab.Size = New System.Drawing.Size(73, 21)
        Me.lab.TabIndex = 14
        Me.lab.Text = "Labyrinth"
        '
        'lowlab
        '
        Me.lowlab.AutoSize = True
        Me.lowlab.BackColor = System.Drawing.Color.Transparent
        Me.lowlab.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lowlab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lowlab.Location = New System.Drawing.Point(200, 226)
        Me.lowlab.Name = "lowlab"
        Me.lowlab.Size = New System.Drawing.Size(115, 21)
        Me.lowlab.TabIndex = 15
        Me.lowlab.Text = "Lower Labyrinth"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(191, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 17)
        Me.Label4.TabIndex = 16
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Palatino Linotype", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(308, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 26)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Belrarix"
        '
        'dr
        '
        Me.dr.AutoSize = True
        Me.dr.BackColor = System.Drawing.Color.Transparent
        Me.dr.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.dr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dr.Location = New System.Drawing.Point(96, 226)
        Me.dr.Name = "dr"
        Me.dr.Size = New System.Drawing.Size(104, 21)
        Me.dr.TabIndex = 13
        Me.dr.Text = "Dragon Realm"
        '
        'credit
        '
        Me.credit.AutoSize = True
        Me.credit.BackColor = System.Drawing.Color.Transparent
        Me.credit.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.credit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.credit.Location = New System.Drawing.Point(339, 31)
        Me.credit.Name = "credit"
        Me.credit.Size = New System.Drawing.Size(44, 18)
        Me.credit.TabIndex = 4
        Me.credit.Text = "Credits"
        '
        'labbasement
        '
        Me.labbasement.AutoSize = True
        Me.labbasement.BackColor = System.Drawing.Color.Transparent
        Me.labbasement.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labbasement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.labbasement.Location = New System.Drawing.Point(177, 176)
        Me.labbasement.Name = "labbasement"
        Me.labbasement.Size = New System.Drawing.Size(136, 21)
        Me.labbasement.TabIndex = 17
        Me.labbasement.Text = "Labyrinth Basement"
        '
        'Launcher
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(384, 257)
        Me.Controls.Add(Me.labbasement)
        Me.Controls.Add(Me.ver)
        Me.Controls.Add(Me.credit)
        Me.Controls.Add(Me.dr)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.reflaunch)
        Me.Controls.Add(Me.lowlab)
        Me.Controls.Add(Me.calclaunch)
        Me.Controls.Add(Me.lab)
        Me.Controls.Add(Me.rotd)
        Me.Controls.Add(Me.closeall)
        Me.Controls.Add(Me.smithcalc)
        Me.Controls.Add(Me.sr)
        Me.Controls.Add(Me.geocalc)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(100, 100)
        Me.MaximizeBox = False
        Me.Name = "Launcher"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = " PocketWiki"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
