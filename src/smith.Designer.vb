<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class smith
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
        Me.ResultPanel = New System.Windows.Forms.Panel()
        Me.black = New System.Windows.Forms.TextBox()
        Me.green = New System.Windows.Forms.TextBox()
        Me.ComplexityOutput = New System.Windows.Forms.TextBox()
        Me.white = New System.Windows.Forms.TextBox()
        Me.RedInput = New System.Windows.Forms.TextBox()
        Me.HighestIngotValueInput = New System.Windows.Forms.TextBox()
        Me.ningot = New System.Windows.Forms.TextBox()
        Me.Line2 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.reset2 = New System.Windows.Forms.Label()
        Me.findcomp = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.swordmaker = New System.Windows.Forms.Panel()
        Me.token3 = New System.Windows.Forms.RadioButton()
        Me.token2 = New System.Windows.Forms.RadioButton()
        Me.token1 = New System.Windows.Forms.RadioButton()
        Me.SpecLevelBox = New System.Windows.Forms.TextBox()
        Me.cstat = New System.Windows.Forms.TextBox()
        Me.ExpertiseCheck = New System.Windows.Forms.CheckBox()
        Me.shard = New System.Windows.Forms.CheckBox()
        Me.trivial = New System.Windows.Forms.TextBox()
        Me.skillmin = New System.Windows.Forms.TextBox()
        Me.TotalDifficultyBox = New System.Windows.Forms.TextBox()
        Me.DustBox = New System.Windows.Forms.TextBox()
        Me.ingots = New System.Windows.Forms.TextBox()
        Me.Metal = New System.Windows.Forms.ComboBox()
        Me.Line1 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CalculateButton = New System.Windows.Forms.Label()
        Me.reset = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ResultPanel.SuspendLayout()
        Me.swordmaker.SuspendLayout()
        Me.SuspendLayout()
        '
        'ResultPanel
        '
        Me.ResultPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ResultPanel.Controls.Add(Me.black)
        Me.ResultPanel.Controls.Add(Me.green)
        Me.ResultPanel.Controls.Add(Me.ComplexityOutput)
        Me.ResultPanel.Controls.Add(Me.white)
        Me.ResultPanel.Controls.Add(Me.RedInput)
        Me.ResultPanel.Controls.Add(Me.HighestIngotValueInput)
        Me.ResultPanel.Controls.Add(Me.ningot)
        Me.ResultPanel.Controls.Add(Me.Line2)
        Me.ResultPanel.Controls.Add(Me.Label27)
        Me.ResultPanel.Controls.Add(Me.Label26)
        Me.ResultPanel.Controls.Add(Me.Label25)
        Me.ResultPanel.Controls.Add(Me.reset2)
        Me.ResultPanel.Controls.Add(Me.findcomp)
        Me.ResultPanel.Controls.Add(Me.Label34)
        Me.ResultPanel.Controls.Add(Me.Label33)
        Me.ResultPanel.Controls.Add(Me.Label32)
        Me.ResultPanel.Controls.Add(Me.Label31)
        Me.ResultPanel.Controls.Add(Me.Label30)
        Me.ResultPanel.Controls.Add(Me.Label38)
        Me.ResultPanel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResultPanel.Location = New System.Drawing.Point(-5, 138)
        Me.ResultPanel.Name = "ResultPanel"
        Me.ResultPanel.Size = New System.Drawing.Size(333, 98)
        Me.ResultPanel.TabIndex = 36
        '
        'black
        '
        Me.black.BackColor = System.Drawing.SystemColors.Window
        Me.black.ForeColor = System.Drawing.SystemColors.WindowText
        Me.black.Location = New System.Drawing.Point(218, 65)
        Me.black.MaxLength = 4
        Me.black.Name = "black"
        Me.black.Size = New System.Drawing.Size(41, 20)
        Me.black.TabIndex = 11
        Me.black.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'green
        '
        Me.green.BackColor = System.Drawing.SystemColors.Window
        Me.green.ForeColor = System.Drawing.SystemColors.WindowText
        Me.green.Location = New System.Drawing.Point(267, 65)
        Me.green.MaxLength = 4
        Me.green.Name = "green"
        Me.green.Size = New System.Drawing.Size(41, 20)
        Me.green.TabIndex = 10
        Me.green.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComplexityOutput
        '
        Me.ComplexityOutput.BackColor = System.Drawing.SystemColors.Window
        Me.ComplexityOutput.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComplexityOutput.Location = New System.Drawing.Point(72, 64)
        Me.ComplexityOutput.Name = "ComplexityOutput"
        Me.ComplexityOutput.ReadOnly = True
        Me.ComplexityOutput.Size = New System.Drawing.Size(107, 20)
        Me.ComplexityOutput.TabIndex = 45
        Me.ComplexityOutput.TabStop = False
        Me.ComplexityOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'white
        '
        Me.white.BackColor = System.Drawing.SystemColors.Window
        Me.white.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.white.ForeColor = System.Drawing.SystemColors.WindowText
        Me.white.Location = New System.Drawing.Point(267, 24)
        Me.white.MaxLength = 4
        Me.white.Name = "white"
        Me.white.Size = New System.Drawing.Size(41, 22)
        Me.white.TabIndex = 9
        Me.white.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RedInput
        '
        Me.RedInput.BackColor = System.Drawing.SystemColors.Window
        Me.RedInput.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RedInput.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RedInput.Location = New System.Drawing.Point(218, 24)
        Me.RedInput.MaxLength = 4
        Me.RedInput.Name = "RedInput"
        Me.RedInput.Size = New System.Drawing.Size(41, 22)
        Me.RedInput.TabIndex = 8
        Me.RedInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HighestIngotValueInput
        '
        Me.HighestIngotValueInput.BackColor = System.Drawing.SystemColors.Window
        Me.HighestIngotValueInput.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.HighestIngotValueInput.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HighestIngotValueInput.Location = New System.Drawing.Point(121, 40)
        Me.HighestIngotValueInput.MaxLength = 3
        Me.HighestIngotValueInput.Name = "HighestIngotValueInput"
        Me.HighestIngotValueInput.Size = New System.Drawing.Size(58, 22)
        Me.HighestIngotValueInput.TabIndex = 7
        Me.HighestIngotValueInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ningot
        '
        Me.ningot.BackColor = System.Drawing.SystemColors.Window
        Me.ningot.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ningot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ningot.Location = New System.Drawing.Point(121, 16)
        Me.ningot.MaxLength = 4
        Me.ningot.Name = "ningot"
        Me.ningot.Size = New System.Drawing.Size(58, 22)
        Me.ningot.TabIndex = 6
        Me.ningot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line2.Location = New System.Drawing.Point(0, 0)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(1, 170)
        Me.Line2.TabIndex = 46
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Font = New System.Drawing.Font("Palatino Linotype", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(186, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(37, 14)
        Me.Label27.TabIndex = 48
        Me.Label27.Text = "Dusts:"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label26.Font = New System.Drawing.Font("Palatino Linotype", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(218, 49)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 17)
        Me.Label26.TabIndex = 47
        Me.Label26.Text = "Black"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Font = New System.Drawing.Font("Palatino Linotype", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(267, 49)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(41, 17)
        Me.Label25.TabIndex = 46
        Me.Label25.Text = "Green"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'reset2
        '
        Me.reset2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.reset2.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.reset2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.reset2.Location = New System.Drawing.Point(113, 81)
        Me.reset2.Name = "reset2"
        Me.reset2.Size = New System.Drawing.Size(41, 17)
        Me.reset2.TabIndex = 43
        Me.reset2.Text = "Clear"
        Me.reset2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'findcomp
        '
        Me.findcomp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.findcomp.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.findcomp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.findcomp.Location = New System.Drawing.Point(16, 81)
        Me.findcomp.Name = "findcomp"
        Me.findcomp.Size = New System.Drawing.Size(50, 17)
        Me.findcomp.TabIndex = 42
        Me.findcomp.Text = "Find it!"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("Palatino Linotype", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(267, 8)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(41, 17)
        Me.Label34.TabIndex = 41
        Me.Label34.Text = "White"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label33.Font = New System.Drawing.Font("Palatino Linotype", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(218, 8)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(41, 17)
        Me.Label33.TabIndex = 40
        Me.Label33.Text = "Red"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Font = New System.Drawing.Font("Palatino Linotype", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(8, 44)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(98, 14)
        Me.Label32.TabIndex = 39
        Me.Label32.Text = "Highest ingot value"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label31.Font = New System.Drawing.Font("Palatino Linotype", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(8, 20)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(89, 14)
        Me.Label31.TabIndex = 38
        Me.Label31.Text = "Number of ingots"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label30.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(8, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 17)
        Me.Label30.TabIndex = 37
        Me.Label30.Text = "Complexity Finder"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label38.Font = New System.Drawing.Font("Palatino Linotype", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(8, 68)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(59, 15)
        Me.Label38.TabIndex = 44
        Me.Label38.Text = "Complexity"
        '
        'swordmaker
        '
        Me.swordmaker.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.swordmaker.Controls.Add(Me.token3)
        Me.swordmaker.Controls.Add(Me.token2)
        Me.swordmaker.Controls.Add(Me.token1)
        Me.swordmaker.Controls.Add(Me.SpecLevelBox)
        Me.swordmaker.Controls.Add(Me.cstat)
        Me.swordmaker.Controls.Add(Me.ExpertiseCheck)
        Me.swordmaker.Controls.Add(Me.shard)
        Me.swordmaker.Controls.Add(Me.trivial)
        Me.swordmaker.Controls.Add(Me.skillmin)
        Me.swordmaker.Controls.Add(Me.TotalDifficultyBox)
        Me.swordmaker.Controls.Add(Me.DustBox)
        Me.swordmaker.Controls.Add(Me.ingots)
        Me.swordmaker.Controls.Add(Me.Metal)
        Me.swordmaker.Controls.Add(Me.Line1)
        Me.swordmaker.Controls.Add(Me.Label14)
        Me.swordmaker.Controls.Add(Me.Label13)
        Me.swordmaker.Controls.Add(Me.Label12)
        Me.swordmaker.Controls.Add(Me.Label11)
        Me.swordmaker.Controls.Add(Me.Label10)
        Me.swordmaker.Controls.Add(Me.Label9)
        Me.swordmaker.Controls.Add(Me.Label7)
        Me.swordmaker.Controls.Add(Me.Label3)
        Me.swordmaker.Controls.Add(Me.CalculateButton)
        Me.swordmaker.Controls.Add(Me.reset)
        Me.swordmaker.Controls.Add(Me.Label8)
        Me.swordmaker.Controls.Add(Me.Label6)
        Me.swordmaker.Controls.Add(Me.Label5)
        Me.swordmaker.Controls.Add(Me.Label4)
        Me.swordmaker.Controls.Add(Me.Label2)
        Me.swordmaker.Controls.Add(Me.Label1)
        Me.swordmaker.ForeColor = System.Drawing.SystemColors.ControlText
        Me.swordmaker.Location = New System.Drawing.Point(-5, 0)
        Me.swordmaker.Name = "swordmaker"
        Me.swordmaker.Size = New System.Drawing.Size(333, 139)
        Me.swordmaker.TabIndex = 1
        '
        'token3
        '
        Me.token3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.token3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.token3.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.token3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.token3.Location = New System.Drawing.Point(146, 73)
        Me.token3.Name = "token3"
        Me.token3.Size = New System.Drawing.Size(17, 17)
        Me.token3.TabIndex = 30
        Me.token3.UseVisualStyleBackColor = False
        '
        'token2
        '
        Me.token2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.token2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.token2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.token2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.token2.Location = New System.Drawing.Point(113, 73)
        Me.token2.Name = "token2"
        Me.token2.Size = New System.Drawing.Size(17, 17)
        Me.token2.TabIndex = 29
        Me.token2.UseVisualStyleBackColor = False
        '
        'token1
        '
        Me.token1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.token1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.token1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.token1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.token1.Location = New System.Drawing.Point(81, 73)
        Me.token1.Name = "token1"
        Me.token1.Size = New System.Drawing.Size(17, 17)
        Me.token1.TabIndex = 28
        Me.token1.UseVisualStyleBackColor = False
        '
        'SpecLevelBox
        '
        Me.SpecLevelBox.BackColor = System.Drawing.SystemColors.Window
        Me.SpecLevelBox.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.SpecLevelBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SpecLevelBox.Location = New System.Drawing.Point(267, 48)
        Me.SpecLevelBox.MaxLength = 3
        Me.SpecLevelBox.Name = "SpecLevelBox"
        Me.SpecLevelBox.Size = New System.Drawing.Size(58, 22)
        Me.SpecLevelBox.TabIndex = 5
        Me.SpecLevelBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cstat
        '
        Me.cstat.BackColor = System.Drawing.SystemColors.Window
        Me.cstat.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.cstat.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cstat.Location = New System.Drawing.Point(267, 24)
        Me.cstat.MaxLength = 3
        Me.cstat.Name = "cstat"
        Me.cstat.Size = New System.Drawing.Size(58, 22)
        Me.cstat.TabIndex = 4
        Me.cstat.Text = "10"
        Me.cstat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ExpertiseCheck
        '
        Me.ExpertiseCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExpertiseCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ExpertiseCheck.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ExpertiseCheck.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExpertiseCheck.Location = New System.Drawing.Point(146, 57)
        Me.ExpertiseCheck.Name = "ExpertiseCheck"
        Me.ExpertiseCheck.Size = New System.Drawing.Size(17, 17)
        Me.ExpertiseCheck.TabIndex = 23
        Me.ExpertiseCheck.TabStop = False
        Me.ExpertiseCheck.UseVisualStyleBackColor = False
        '
        'shard
        '
        Me.shard.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.shard.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.shard.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.shard.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.shard.Location = New System.Drawing.Point(146, 40)
        Me.shard.Name = "shard"
        Me.shard.Size = New System.Drawing.Size(17, 17)
        Me.shard.TabIndex = 22
        Me.shard.TabStop = False
        Me.shard.UseVisualStyleBackColor = False
        '
        'trivial
        '
        Me.trivial.BackColor = System.Drawing.SystemColors.Window
        Me.trivial.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.trivial.ForeColor = System.Drawing.SystemColors.WindowText
        Me.trivial.Location = New System.Drawing.Point(267, 96)
        Me.trivial.Name = "trivial"
        Me.trivial.ReadOnly = True
        Me.trivial.Size = New System.Drawing.Size(58, 22)
        Me.trivial.TabIndex = 19
        Me.trivial.TabStop = False
        Me.trivial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'skillmin
        '
        Me.skillmin.BackColor = System.Drawing.SystemColors.Window
        Me.skillmin.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.skillmin.ForeColor = System.Drawing.SystemColors.WindowText
        Me.skillmin.Location = New System.Drawing.Point(267, 72)
        Me.skillmin.Name = "skillmin"
        Me.skillmin.ReadOnly = True
        Me.skillmin.Size = New System.Drawing.Size(58, 22)
        Me.skillmin.TabIndex = 17
        Me.skillmin.TabStop = False
        Me.skillmin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotalDifficultyBox
        '
        Me.TotalDifficultyBox.BackColor = System.Drawing.SystemColors.Window
        Me.TotalDifficultyBox.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TotalDifficultyBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TotalDifficultyBox.Location = New System.Drawing.Point(89, 96)
        Me.TotalDifficultyBox.Name = "TotalDifficultyBox"
        Me.TotalDifficultyBox.ReadOnly = True
        Me.TotalDifficultyBox.Size = New System.Drawing.Size(74, 22)
        Me.TotalDifficultyBox.TabIndex = 15
        Me.TotalDifficultyBox.TabStop = False
        Me.TotalDifficultyBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DustBox
        '
        Me.DustBox.BackColor = System.Drawing.SystemColors.Window
        Me.DustBox.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DustBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DustBox.Location = New System.Drawing.Point(49, 48)
        Me.DustBox.MaxLength = 4
        Me.DustBox.Name = "DustBox"
        Me.DustBox.Size = New System.Drawing.Size(33, 22)
        Me.DustBox.TabIndex = 3
        Me.DustBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ingots
        '
        Me.ingots.BackColor = System.Drawing.SystemColors.Window
        Me.ingots.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ingots.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ingots.Location = New System.Drawing.Point(49, 24)
        Me.ingots.MaxLength = 3
        Me.ingots.Name = "ingots"
        Me.ingots.Size = New System.Drawing.Size(33, 22)
        Me.ingots.TabIndex = 2
        Me.ingots.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Metal
        '
        Me.Metal.BackColor = System.Drawing.SystemColors.Window
        Me.Metal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Metal.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Metal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Metal.Items.AddRange(New Object() {"Tin", "Aluminum", "Steel", "Carbon", "Zinc", "Adamantium", "Mithril", "Vizorium", "Elatium", "Chitin", "Malignant", "Tungsten", "Titanium", "Azrael", "Chrome"})
        Me.Metal.Location = New System.Drawing.Point(89, 16)
        Me.Metal.Name = "Metal"
        Me.Metal.Size = New System.Drawing.Size(74, 24)
        Me.Metal.TabIndex = 0
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line1.Location = New System.Drawing.Point(0, 137)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(332, 1)
        Me.Line1.TabIndex = 31
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Palatino Linotype", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(89, 57)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 14)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "Expertise"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Palatino Linotype", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(89, 40)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(34, 14)
        Me.Label13.TabIndex = 34
        Me.Label13.Text = "Shard"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(137, 73)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(9, 17)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "3"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(105, 73)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(9, 17)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "2"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(73, 73)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(9, 17)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "1"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Palatino Linotype", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(170, 28)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 14)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "Creative stat"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Palatino Linotype", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(8, 74)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 14)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "Tokens"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Palatino Linotype", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(170, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 14)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Spec level"
        '
        'CalculateButton
        '
        Me.CalculateButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CalculateButton.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.CalculateButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CalculateButton.Location = New System.Drawing.Point(8, 121)
        Me.CalculateButton.Name = "CalculateButton"
        Me.CalculateButton.Size = New System.Drawing.Size(171, 17)
        Me.CalculateButton.TabIndex = 24
        Me.CalculateButton.Text = "Calculate"
        Me.CalculateButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'reset
        '
        Me.reset.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.reset.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.reset.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.reset.Location = New System.Drawing.Point(186, 121)
        Me.reset.Name = "reset"
        Me.reset.Size = New System.Drawing.Size(155, 17)
        Me.reset.TabIndex = 21
        Me.reset.Text = "Reset"
        Me.reset.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Palatino Linotype", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(170, 100)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 15)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Becomes trivial at"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Palatino Linotype", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(170, 76)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 15)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Minimum skill"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Palatino Linotype", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(8, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 15)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Task Difficulty"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(8, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 17)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Sword Maker"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Palatino Linotype", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(8, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 14)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Dust"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Palatino Linotype", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(8, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 14)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Ingots"
        '
        'smith
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(323, 236)
        Me.Controls.Add(Me.ResultPanel)
        Me.Controls.Add(Me.swordmaker)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "smith"
        Me.ShowInTaskbar = False
        Me.Text = " PocketWiki - Smithing"
        Me.ResultPanel.ResumeLayout(False)
        Me.ResultPanel.PerformLayout()
        Me.swordmaker.ResumeLayout(False)
        Me.swordmaker.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ResultPanel As System.Windows.Forms.Panel
    Friend WithEvents black As System.Windows.Forms.TextBox
    Friend WithEvents green As System.Windows.Forms.TextBox
    Friend WithEvents ComplexityOutput As System.Windows.Forms.TextBox
    Friend WithEvents white As System.Windows.Forms.TextBox
    Friend WithEvents RedInput As System.Windows.Forms.TextBox
    Friend WithEvents HighestIngotValueInput As System.Windows.Forms.TextBox
    Friend WithEvents ningot As System.Windows.Forms.TextBox
    Friend WithEvents Line2 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents reset2 As System.Windows.Forms.Label
    Friend WithEvents findcomp As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents swordmaker As System.Windows.Forms.Panel
    Friend WithEvents token3 As System.Windows.Forms.RadioButton
    Friend WithEvents token2 As System.Windows.Forms.RadioButton
    Friend WithEvents token1 As System.Windows.Forms.RadioButton
    Friend WithEvents SpecLevelBox As System.Windows.Forms.TextBox
    Friend WithEvents cstat As System.Windows.Forms.TextBox
    Friend WithEvents ExpertiseCheck As System.Windows.Forms.CheckBox
    Friend WithEvents shard As System.Windows.Forms.CheckBox
    Friend WithEvents trivial As System.Windows.Forms.TextBox
    Friend WithEvents skillmin As System.Windows.Forms.TextBox
    Friend WithEvents TotalDifficultyBox As System.Windows.Forms.TextBox
    Friend WithEvents DustBox As System.Windows.Forms.TextBox
    Friend WithEvents ingots As System.Windows.Forms.TextBox
    Friend WithEvents Metal As System.Windows.Forms.ComboBox
    Friend WithEvents Line1 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CalculateButton As System.Windows.Forms.Label
    Friend WithEvents reset As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
