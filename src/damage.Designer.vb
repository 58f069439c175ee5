<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class damage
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
        Me.maxhp = New System.Windows.Forms.TextBox()
        Me.basedmg = New System.Windows.Forms.TextBox()
        Me.pstat = New System.Windows.Forms.TextBox()
        Me.fspec = New System.Windows.Forms.TextBox()
        Me.strtotpwr = New System.Windows.Forms.TextBox()
        Me.lstotpwr = New System.Windows.Forms.TextBox()
        Me.masterylvl = New System.Windows.Forms.TextBox()
        Me.actualdamage = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'maxhp
        '
        Me.maxhp.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maxhp.Location = New System.Drawing.Point(7, 176)
        Me.maxhp.MaxLength = 5
        Me.maxhp.Name = "maxhp"
        Me.maxhp.Size = New System.Drawing.Size(63, 22)
        Me.maxhp.TabIndex = 6
        Me.maxhp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'basedmg
        '
        Me.basedmg.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.basedmg.Location = New System.Drawing.Point(7, 8)
        Me.basedmg.MaxLength = 3
        Me.basedmg.Name = "basedmg"
        Me.basedmg.Size = New System.Drawing.Size(63, 22)
        Me.basedmg.TabIndex = 0
        Me.basedmg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pstat
        '
        Me.pstat.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pstat.Location = New System.Drawing.Point(7, 36)
        Me.pstat.MaxLength = 3
        Me.pstat.Name = "pstat"
        Me.pstat.Size = New System.Drawing.Size(63, 22)
        Me.pstat.TabIndex = 1
        Me.pstat.Text = "10"
        Me.pstat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fspec
        '
        Me.fspec.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fspec.Location = New System.Drawing.Point(7, 92)
        Me.fspec.MaxLength = 2
        Me.fspec.Name = "fspec"
        Me.fspec.Size = New System.Drawing.Size(63, 22)
        Me.fspec.TabIndex = 3
        Me.fspec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'strtotpwr
        '
        Me.strtotpwr.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strtotpwr.Location = New System.Drawing.Point(7, 64)
        Me.strtotpwr.MaxLength = 2
        Me.strtotpwr.Name = "strtotpwr"
        Me.strtotpwr.Size = New System.Drawing.Size(63, 22)
        Me.strtotpwr.TabIndex = 2
        Me.strtotpwr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lstotpwr
        '
        Me.lstotpwr.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstotpwr.Location = New System.Drawing.Point(7, 148)
        Me.lstotpwr.MaxLength = 2
        Me.lstotpwr.Name = "lstotpwr"
        Me.lstotpwr.Size = New System.Drawing.Size(63, 22)
        Me.lstotpwr.TabIndex = 5
        Me.lstotpwr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'masterylvl
        '
        Me.masterylvl.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.masterylvl.Location = New System.Drawing.Point(7, 120)
        Me.masterylvl.MaxLength = 2
        Me.masterylvl.Name = "masterylvl"
        Me.masterylvl.Size = New System.Drawing.Size(63, 22)
        Me.masterylvl.TabIndex = 4
        Me.masterylvl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'actualdamage
        '
        Me.actualdamage.Font = New System.Drawing.Font("Palatino Linotype", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.actualdamage.Location = New System.Drawing.Point(7, 207)
        Me.actualdamage.Name = "actualdamage"
        Me.actualdamage.Size = New System.Drawing.Size(63, 33)
        Me.actualdamage.TabIndex = 7
        Me.actualdamage.TabStop = False
        Me.actualdamage.Text = "0"
        Me.actualdamage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(76, 179)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 16)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Max Health"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(76, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 16)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Base Sword Damage"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Green
        Me.Label3.Location = New System.Drawing.Point(76, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 16)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Physical Stat"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Green
        Me.Label4.Location = New System.Drawing.Point(75, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(121, 16)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Strength Totem Power"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Green
        Me.Label5.Location = New System.Drawing.Point(76, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 16)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Fighter Spec"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Green
        Me.Label6.Location = New System.Drawing.Point(76, 151)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 16)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Lifesteal Totem Power"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Green
        Me.Label7.Location = New System.Drawing.Point(76, 123)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 16)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Mastery Level"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Green
        Me.Label8.Location = New System.Drawing.Point(76, 218)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(113, 16)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Actual Damage Dealt"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Purple
        Me.Label9.Location = New System.Drawing.Point(7, 239)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 22)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Reset"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'damage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(196, 259)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.actualdamage)
        Me.Controls.Add(Me.masterylvl)
        Me.Controls.Add(Me.lstotpwr)
        Me.Controls.Add(Me.strtotpwr)
        Me.Controls.Add(Me.fspec)
        Me.Controls.Add(Me.pstat)
        Me.Controls.Add(Me.basedmg)
        Me.Controls.Add(Me.maxhp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "damage"
        Me.Text = "PocketWiki - Actual Damage"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents maxhp As System.Windows.Forms.TextBox
    Friend WithEvents basedmg As System.Windows.Forms.TextBox
    Friend WithEvents pstat As System.Windows.Forms.TextBox
    Friend WithEvents fspec As System.Windows.Forms.TextBox
    Friend WithEvents strtotpwr As System.Windows.Forms.TextBox
    Friend WithEvents lstotpwr As System.Windows.Forms.TextBox
    Friend WithEvents masterylvl As System.Windows.Forms.TextBox
    Friend WithEvents actualdamage As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
