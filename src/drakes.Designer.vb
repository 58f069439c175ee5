<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class drakes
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

    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents strange As System.Windows.Forms.Label
    Friend WithEvents spotted As System.Windows.Forms.Label
    Friend WithEvents striped As System.Windows.Forms.Label
    Friend WithEvents plain As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents gold As System.Windows.Forms.Label
    Friend WithEvents black As System.Windows.Forms.Label
    Friend WithEvents white As System.Windows.Forms.Label
    Friend WithEvents blue As System.Windows.Forms.Label
    Friend WithEvents green As System.Windows.Forms.Label
    Friend WithEvents rainbow As System.Windows.Forms.Label
    Friend WithEvents red As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.strange = New System.Windows.Forms.Label
        Me.spotted = New System.Windows.Forms.Label
        Me.striped = New System.Windows.Forms.Label
        Me.plain = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.gold = New System.Windows.Forms.Label
        Me.black = New System.Windows.Forms.Label
        Me.white = New System.Windows.Forms.Label
        Me.blue = New System.Windows.Forms.Label
        Me.green = New System.Windows.Forms.Label
        Me.red = New System.Windows.Forms.Label
        Me.rainbow = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.Location = New System.Drawing.Point(266, 32)
        Me.Label50.Margin = New System.Windows.Forms.Padding(1)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(94, 112)
        Me.Label50.TabIndex = 48
        Me.Label50.Text = "Stronger attack" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Healing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Slow" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Blind" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poison" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Heal, Blind, Slow" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All randomly"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(279, 16)
        Me.Label49.Margin = New System.Windows.Forms.Padding(1)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(69, 16)
        Me.Label49.TabIndex = 47
        Me.Label49.Text = "Breath effect"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(246, 32)
        Me.Label39.Margin = New System.Windows.Forms.Padding(1)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(20, 112)
        Me.Label39.TabIndex = 37
        Me.Label39.Text = "7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(203, 32)
        Me.Label24.Margin = New System.Windows.Forms.Padding(1)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(20, 112)
        Me.Label24.TabIndex = 22
        Me.Label24.Text = "6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(162, 32)
        Me.Label23.Margin = New System.Windows.Forms.Padding(1)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(20, 112)
        Me.Label23.TabIndex = 21
        Me.Label23.Text = "5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(124, 32)
        Me.Label21.Margin = New System.Windows.Forms.Padding(1)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(20, 112)
        Me.Label21.TabIndex = 19
        Me.Label21.Text = "4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'strange
        '
        Me.strange.AutoSize = True
        Me.strange.BackColor = System.Drawing.Color.Transparent
        Me.strange.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.strange.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.strange.Location = New System.Drawing.Point(233, 16)
        Me.strange.Margin = New System.Windows.Forms.Padding(1)
        Me.strange.Name = "strange"
        Me.strange.Size = New System.Drawing.Size(47, 16)
        Me.strange.TabIndex = 18
        Me.strange.Text = "Strange"
        Me.strange.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'spotted
        '
        Me.spotted.AutoSize = True
        Me.spotted.BackColor = System.Drawing.Color.Transparent
        Me.spotted.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.spotted.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.spotted.Location = New System.Drawing.Point(190, 16)
        Me.spotted.Margin = New System.Windows.Forms.Padding(1)
        Me.spotted.Name = "spotted"
        Me.spotted.Size = New System.Drawing.Size(46, 16)
        Me.spotted.TabIndex = 17
        Me.spotted.Text = "Spotted"
        Me.spotted.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'striped
        '
        Me.striped.AutoSize = True
        Me.striped.BackColor = System.Drawing.Color.Transparent
        Me.striped.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.striped.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.striped.Location = New System.Drawing.Point(150, 16)
        Me.striped.Margin = New System.Windows.Forms.Padding(1)
        Me.striped.Name = "striped"
        Me.striped.Size = New System.Drawing.Size(44, 16)
        Me.striped.TabIndex = 16
        Me.striped.Text = "Striped"
        Me.striped.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'plain
        '
        Me.plain.AutoSize = True
        Me.plain.BackColor = System.Drawing.Color.Transparent
        Me.plain.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.plain.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plain.Location = New System.Drawing.Point(117, 16)
        Me.plain.Margin = New System.Windows.Forms.Padding(1)
        Me.plain.Name = "plain"
        Me.plain.Size = New System.Drawing.Size(34, 16)
        Me.plain.TabIndex = 15
        Me.plain.Text = "Plain"
        Me.plain.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Green
        Me.Label16.Location = New System.Drawing.Point(128, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(103, 16)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "Magic stat required"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(73, 32)
        Me.Label9.Margin = New System.Windows.Forms.Padding(1)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 112)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Wolf" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Frog" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bear" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Moon" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Snake" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sun" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Eagle"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(62, 16)
        Me.Label8.Margin = New System.Windows.Forms.Padding(1)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 16)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Hatch with"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'gold
        '
        Me.gold.BackColor = System.Drawing.Color.Transparent
        Me.gold.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.gold.ForeColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.gold.Location = New System.Drawing.Point(5, 107)
        Me.gold.Name = "gold"
        Me.gold.Size = New System.Drawing.Size(33, 16)
        Me.gold.TabIndex = 5
        Me.gold.Text = "Gold"
        '
        'black
        '
        Me.black.BackColor = System.Drawing.Color.Transparent
        Me.black.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.black.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.black.Location = New System.Drawing.Point(5, 92)
        Me.black.Name = "black"
        Me.black.Size = New System.Drawing.Size(35, 16)
        Me.black.TabIndex = 4
        Me.black.Text = "Black"
        '
        'white
        '
        Me.white.BackColor = System.Drawing.Color.Transparent
        Me.white.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.white.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.white.Location = New System.Drawing.Point(5, 77)
        Me.white.Name = "white"
        Me.white.Size = New System.Drawing.Size(37, 16)
        Me.white.TabIndex = 3
        Me.white.Text = "White"
        '
        'blue
        '
        Me.blue.BackColor = System.Drawing.Color.Transparent
        Me.blue.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.blue.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.blue.Location = New System.Drawing.Point(5, 62)
        Me.blue.Name = "blue"
        Me.blue.Size = New System.Drawing.Size(30, 16)
        Me.blue.TabIndex = 2
        Me.blue.Text = "Blue"
        '
        'green
        '
        Me.green.BackColor = System.Drawing.Color.Transparent
        Me.green.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.green.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.green.Location = New System.Drawing.Point(5, 47)
        Me.green.Name = "green"
        Me.green.Size = New System.Drawing.Size(39, 16)
        Me.green.TabIndex = 1
        Me.green.Text = "Green"
        '
        'red
        '
        Me.red.BackColor = System.Drawing.Color.Transparent
        Me.red.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.red.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.red.Location = New System.Drawing.Point(5, 32)
        Me.red.Name = "red"
        Me.red.Size = New System.Drawing.Size(27, 16)
        Me.red.TabIndex = 0
        Me.red.Text = "Red"
        '
        'rainbow
        '
        Me.rainbow.BackColor = System.Drawing.Color.Transparent
        Me.rainbow.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.rainbow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rainbow.Location = New System.Drawing.Point(5, 122)
        Me.rainbow.Name = "rainbow"
        Me.rainbow.Size = New System.Drawing.Size(51, 16)
        Me.rainbow.TabIndex = 49
        Me.rainbow.Text = "Rainbow"
        '
        'drakes
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(359, 139)
        Me.Controls.Add(Me.rainbow)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.strange)
        Me.Controls.Add(Me.spotted)
        Me.Controls.Add(Me.striped)
        Me.Controls.Add(Me.plain)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.gold)
        Me.Controls.Add(Me.black)
        Me.Controls.Add(Me.white)
        Me.Controls.Add(Me.blue)
        Me.Controls.Add(Me.green)
        Me.Controls.Add(Me.red)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "drakes"
        Me.ShowInTaskbar = False
        Me.Text = " PocketWiki Reference - Drakes"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
