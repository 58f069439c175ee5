Partial Public Class Boss
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    Friend WithEvents DragonRealm As System.Windows.Forms.GroupBox
    Friend WithEvents drodur As System.Windows.Forms.TextBox
    Friend WithEvents dwndur As System.Windows.Forms.TextBox
    Friend WithEvents dwsdur As System.Windows.Forms.TextBox
    Friend WithEvents dradur As System.Windows.Forms.TextBox
    Friend WithEvents drcdur As System.Windows.Forms.TextBox
    Friend WithEvents tmrdwn As System.Windows.Forms.Timer
    Friend WithEvents tmrdws As System.Windows.Forms.Timer
    Friend WithEvents tmrdro As System.Windows.Forms.Timer
    Friend WithEvents tmrdra As System.Windows.Forms.Timer
    Friend WithEvents tmrdrc As System.Windows.Forms.Timer
    Friend WithEvents dwncount As System.Windows.Forms.Label
    Friend WithEvents dwscount As System.Windows.Forms.Label
    Friend WithEvents drocount As System.Windows.Forms.Label
    Friend WithEvents dracount As System.Windows.Forms.Label
    Friend WithEvents drccount As System.Windows.Forms.Label
    Friend WithEvents dwnstart As System.Windows.Forms.Label
    Friend WithEvents dwsstart As System.Windows.Forms.Label
    Friend WithEvents drostart As System.Windows.Forms.Label
    Friend WithEvents drastart As System.Windows.Forms.Label
    Friend WithEvents drcstart As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ROTD As System.Windows.Forms.GroupBox
    Friend WithEvents anudur As System.Windows.Forms.TextBox
    Friend WithEvents bidur As System.Windows.Forms.TextBox
    Friend WithEvents btdur As System.Windows.Forms.TextBox
    Friend WithEvents bldur As System.Windows.Forms.TextBox
    Friend WithEvents tmranu As System.Windows.Forms.Timer
    Friend WithEvents tmrbi As System.Windows.Forms.Timer
    Friend WithEvents tmrbt As System.Windows.Forms.Timer
    Friend WithEvents tmrbl As System.Windows.Forms.Timer
    Friend WithEvents anucount As System.Windows.Forms.Label
    Friend WithEvents bicount As System.Windows.Forms.Label
    Friend WithEvents btcount As System.Windows.Forms.Label
    Friend WithEvents blcount As System.Windows.Forms.Label
    Friend WithEvents anustart As System.Windows.Forms.Label
    Friend WithEvents bistart As System.Windows.Forms.Label
    Friend WithEvents btstart As System.Windows.Forms.Label
    Friend WithEvents blstart As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents DLAB As System.Windows.Forms.GroupBox
    Friend WithEvents dagdur As System.Windows.Forms.TextBox
    Friend WithEvents basdur As System.Windows.Forms.TextBox
    Friend WithEvents bandur As System.Windows.Forms.TextBox
    Friend WithEvents tmrdag As System.Windows.Forms.Timer
    Friend WithEvents tmrbas As System.Windows.Forms.Timer
    Friend WithEvents tmrban As System.Windows.Forms.Timer
    Friend WithEvents dagcount As System.Windows.Forms.Label
    Friend WithEvents bascount As System.Windows.Forms.Label
    Friend WithEvents bancount As System.Windows.Forms.Label
    Friend WithEvents dagstart As System.Windows.Forms.Label
    Friend WithEvents basstart As System.Windows.Forms.Label
    Friend WithEvents banstart As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Labyrinth As System.Windows.Forms.GroupBox
    Friend WithEvents reodur As System.Windows.Forms.TextBox
    Friend WithEvents modur As System.Windows.Forms.TextBox
    Friend WithEvents lardur As System.Windows.Forms.TextBox
    Friend WithEvents tmrreo As System.Windows.Forms.Timer
    Friend WithEvents tmrmo As System.Windows.Forms.Timer
    Friend WithEvents tmrlar As System.Windows.Forms.Timer
    Friend WithEvents reocount As System.Windows.Forms.Label
    Friend WithEvents mocount As System.Windows.Forms.Label
    Friend WithEvents larcount As System.Windows.Forms.Label
    Friend WithEvents reostart As System.Windows.Forms.Label
    Friend WithEvents mostart As System.Windows.Forms.Label
    Friend WithEvents larstart As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SpiritRealm As System.Windows.Forms.GroupBox
    Friend WithEvents dokkdur As System.Windows.Forms.TextBox
    Friend WithEvents dokkcentdur As System.Windows.Forms.TextBox
    Friend WithEvents tmrdokk As System.Windows.Forms.Timer
    Friend WithEvents tmrdokkcent As System.Windows.Forms.Timer
    Friend WithEvents dokkcount As System.Windows.Forms.Label
    Friend WithEvents dokkcentstart As System.Windows.Forms.Label
    Friend WithEvents dokkcentcount As System.Windows.Forms.Label
    Friend WithEvents dokkstart As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents resetdlab As System.Windows.Forms.Label
    Friend WithEvents resetlab As System.Windows.Forms.Label
    Friend WithEvents resetdr As System.Windows.Forms.Label
    Friend WithEvents resetrotd As System.Windows.Forms.Label
    Friend WithEvents resetsr As System.Windows.Forms.Label
    Friend WithEvents resetall As System.Windows.Forms.Label
    Private components As System.ComponentModel.IContainer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.DragonRealm = New System.Windows.Forms.GroupBox
        Me.drodur = New System.Windows.Forms.TextBox
        Me.dwndur = New System.Windows.Forms.TextBox
        Me.dwsdur = New System.Windows.Forms.TextBox
        Me.dradur = New System.Windows.Forms.TextBox
        Me.drcdur = New System.Windows.Forms.TextBox
        Me.dwncount = New System.Windows.Forms.Label
        Me.dwscount = New System.Windows.Forms.Label
        Me.drocount = New System.Windows.Forms.Label
        Me.dracount = New System.Windows.Forms.Label
        Me.drccount = New System.Windows.Forms.Label
        Me.dwnstart = New System.Windows.Forms.Label
        Me.dwsstart = New System.Windows.Forms.Label
        Me.drostart = New System.Windows.Forms.Label
        Me.drastart = New System.Windows.Forms.Label
        Me.drcstart = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.tmrdwn = New System.Windows.Forms.Timer(Me.components)
        Me.tmrdws = New System.Windows.Forms.Timer(Me.components)
        Me.tmrdro = New System.Windows.Forms.Timer(Me.components)
        Me.tmrdra = New System.Windows.Forms.Timer(Me.components)
        Me.tmrdrc = New System.Windows.Forms.Timer(Me.components)
        Me.ROTD = New System.Windows.Forms.GroupBox
        Me.anudur = New System.Windows.Forms.TextBox
        Me.bidur = New System.Windows.Forms.TextBox
        Me.btdur = New System.Windows.Forms.TextBox
        Me.bldur = New System.Windows.Forms.TextBox
        Me.anucount = New System.Windows.Forms.Label
        Me.bicount = New System.Windows.Forms.Label
        Me.btcount = New System.Windows.Forms.Label
        Me.blcount = New System.Windows.Forms.Label
        Me.anustart = New System.Windows.Forms.Label
        Me.bistart = New System.Windows.Forms.Label
        Me.btstart = New System.Windows.Forms.Label
        Me.blstart = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.tmranu = New System.Windows.Forms.Timer(Me.components)
        Me.tmrbi = New System.Windows.Forms.Timer(Me.components)
        Me.tmrbt = New System.Windows.Forms.Timer(Me.components)
        Me.tmrbl = New System.Windows.Forms.Timer(Me.components)
        Me.DLAB = New System.Windows.Forms.GroupBox
        Me.dagdur = New System.Windows.Forms.TextBox
        Me.basdur = New System.Windows.Forms.TextBox
        Me.bandur = New System.Windows.Forms.TextBox
        Me.dagcount = New System.Windows.Forms.Label
        Me.bascount = New System.Windows.Forms.Label
        Me.bancount = New System.Windows.Forms.Label
        Me.dagstart = New System.Windows.Forms.Label
        Me.basstart = New System.Windows.Forms.Label
        Me.banstart = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.tmrdag = New System.Windows.Forms.Timer(Me.components)
        Me.tmrbas = New System.Windows.Forms.Timer(Me.components)
        Me.tmrban = New System.Windows.Forms.Timer(Me.components)
        Me.Labyrinth = New System.Windows.Forms.GroupBox
        Me.reodur = New System.Windows.Forms.TextBox
        Me.modur = New System.Windows.Forms.TextBox
        Me.lardur = New System.Windows.Forms.TextBox
        Me.reocount = New System.Windows.Forms.Label
        Me.mocount = New System.Windows.Forms.Label
        Me.larcount = New System.Windows.Forms.Label
        Me.reostart = New System.Windows.Forms.Label
        Me.mostart = New System.Windows.Forms.Label
        Me.larstart = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.tmrreo = New System.Windows.Forms.Timer(Me.components)
        Me.tmrmo = New System.Windows.Forms.Timer(Me.components)
        Me.tmrlar = New System.Windows.Forms.Timer(Me.components)
        Me.SpiritRealm = New System.Windows.Forms.GroupBox
        Me.dokkdur = New System.Windows.Forms.TextBox
        Me.dokkcentdur = New System.Windows.Forms.TextBox
        Me.dokkcount = New System.Windows.Forms.Label
        Me.dokkcentstart = New System.Windows.Forms.Label
        Me.dokkcentcount = New System.Windows.Forms.Label
        Me.dokkstart = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.tmrdokk = New System.Windows.Forms.Timer(Me.components)
        Me.tmrdokkcent = New System.Windows.Forms.Timer(Me.components)
        Me.resetdlab = New System.Windows.Forms.Label
        Me.resetlab = New System.Windows.Forms.Label
        Me.resetdr = New System.Windows.Forms.Label
        Me.resetrotd = New System.Windows.Forms.Label
        Me.resetsr = New System.Windows.Forms.Label
        Me.resetall = New System.Windows.Forms.Label
        Me.DragonRealm.SuspendLayout()
        Me.ROTD.SuspendLayout()
        Me.DLAB.SuspendLayout()
        Me.Labyrinth.SuspendLayout()
        Me.SpiritRealm.SuspendLayout()
        Me.SuspendLayout()
        '
        'DragonRealm
        '
        Me.DragonRealm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DragonRealm.Controls.Add(Me.drodur)
        Me.DragonRealm.Controls.Add(Me.dwndur)
        Me.DragonRealm.Controls.Add(Me.dwsdur)
        Me.DragonRealm.Controls.Add(Me.dradur)
        Me.DragonRealm.Controls.Add(Me.drcdur)
        Me.DragonRealm.Controls.Add(Me.dwncount)
        Me.DragonRealm.Controls.Add(Me.dwscount)
        Me.DragonRealm.Controls.Add(Me.drocount)
        Me.DragonRealm.Controls.Add(Me.dracount)
        Me.DragonRealm.Controls.Add(Me.drccount)
        Me.DragonRealm.Controls.Add(Me.dwnstart)
        Me.DragonRealm.Controls.Add(Me.dwsstart)
        Me.DragonRealm.Controls.Add(Me.drostart)
        Me.DragonRealm.Controls.Add(Me.drastart)
        Me.DragonRealm.Controls.Add(Me.drcstart)
        Me.DragonRealm.Controls.Add(Me.Label17)
        Me.DragonRealm.Controls.Add(Me.Label16)
        Me.DragonRealm.Controls.Add(Me.Label15)
        Me.DragonRealm.Controls.Add(Me.Label14)
        Me.DragonRealm.Controls.Add(Me.Label13)
        Me.DragonRealm.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DragonRealm.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DragonRealm.Location = New System.Drawing.Point(186, 89)
        Me.DragonRealm.Name = "DragonRealm"
        Me.DragonRealm.Size = New System.Drawing.Size(195, 106)
        Me.DragonRealm.TabIndex = 52
        Me.DragonRealm.TabStop = False
        Me.DragonRealm.Text = "Dragon Realm"
        '
        'drodur
        '
        Me.drodur.BackColor = System.Drawing.SystemColors.Window
        Me.drodur.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.drodur.ForeColor = System.Drawing.SystemColors.WindowText
        Me.drodur.Location = New System.Drawing.Point(8, 49)
        Me.drodur.Name = "drodur"
        Me.drodur.ReadOnly = True
        Me.drodur.Size = New System.Drawing.Size(50, 22)
        Me.drodur.TabIndex = 72
        Me.drodur.TabStop = False
        Me.drodur.Text = "1:30:00"
        Me.drodur.Visible = False
        '
        'dwndur
        '
        Me.dwndur.BackColor = System.Drawing.SystemColors.Window
        Me.dwndur.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dwndur.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dwndur.Location = New System.Drawing.Point(8, 49)
        Me.dwndur.Name = "dwndur"
        Me.dwndur.ReadOnly = True
        Me.dwndur.Size = New System.Drawing.Size(50, 22)
        Me.dwndur.TabIndex = 71
        Me.dwndur.TabStop = False
        Me.dwndur.Text = "1:30:00"
        Me.dwndur.Visible = False
        '
        'dwsdur
        '
        Me.dwsdur.BackColor = System.Drawing.SystemColors.Window
        Me.dwsdur.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dwsdur.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dwsdur.Location = New System.Drawing.Point(8, 49)
        Me.dwsdur.Name = "dwsdur"
        Me.dwsdur.ReadOnly = True
        Me.dwsdur.Size = New System.Drawing.Size(50, 22)
        Me.dwsdur.TabIndex = 70
        Me.dwsdur.TabStop = False
        Me.dwsdur.Text = "1:30:00"
        Me.dwsdur.Visible = False
        '
        'dradur
        '
        Me.dradur.BackColor = System.Drawing.SystemColors.Window
        Me.dradur.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dradur.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dradur.Location = New System.Drawing.Point(8, 49)
        Me.dradur.Name = "dradur"
        Me.dradur.ReadOnly = True
        Me.dradur.Size = New System.Drawing.Size(50, 22)
        Me.dradur.TabIndex = 69
        Me.dradur.TabStop = False
        Me.dradur.Text = "1:30:00"
        Me.dradur.Visible = False
        '
        'drcdur
        '
        Me.drcdur.BackColor = System.Drawing.SystemColors.Window
        Me.drcdur.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.drcdur.ForeColor = System.Drawing.SystemColors.WindowText
        Me.drcdur.Location = New System.Drawing.Point(8, 49)
        Me.drcdur.Name = "drcdur"
        Me.drcdur.ReadOnly = True
        Me.drcdur.Size = New System.Drawing.Size(50, 22)
        Me.drcdur.TabIndex = 68
        Me.drcdur.TabStop = False
        Me.drcdur.Text = "1:30:00"
        Me.drcdur.Visible = False
        '
        'dwncount
        '
        Me.dwncount.BackColor = System.Drawing.Color.Transparent
        Me.dwncount.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dwncount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dwncount.Location = New System.Drawing.Point(146, 81)
        Me.dwncount.Name = "dwncount"
        Me.dwncount.Size = New System.Drawing.Size(41, 17)
        Me.dwncount.TabIndex = 67
        '
        'dwscount
        '
        Me.dwscount.BackColor = System.Drawing.Color.Transparent
        Me.dwscount.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dwscount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dwscount.Location = New System.Drawing.Point(146, 65)
        Me.dwscount.Name = "dwscount"
        Me.dwscount.Size = New System.Drawing.Size(41, 17)
        Me.dwscount.TabIndex = 66
        '
        'drocount
        '
        Me.drocount.BackColor = System.Drawing.Color.Transparent
        Me.drocount.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.drocount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.drocount.Location = New System.Drawing.Point(146, 49)
        Me.drocount.Name = "drocount"
        Me.drocount.Size = New System.Drawing.Size(41, 17)
        Me.drocount.TabIndex = 65
        '
        'dracount
        '
        Me.dracount.BackColor = System.Drawing.Color.Transparent
        Me.dracount.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dracount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dracount.Location = New System.Drawing.Point(146, 32)
        Me.dracount.Name = "dracount"
        Me.dracount.Size = New System.Drawing.Size(41, 17)
        Me.dracount.TabIndex = 64
        '
        'drccount
        '
        Me.drccount.BackColor = System.Drawing.Color.Transparent
        Me.drccount.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.drccount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.drccount.Location = New System.Drawing.Point(146, 16)
        Me.drccount.Name = "drccount"
        Me.drccount.Size = New System.Drawing.Size(41, 17)
        Me.drccount.TabIndex = 63
        '
        'dwnstart
        '
        Me.dwnstart.BackColor = System.Drawing.Color.Transparent
        Me.dwnstart.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dwnstart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dwnstart.Location = New System.Drawing.Point(110, 81)
        Me.dwnstart.Name = "dwnstart"
        Me.dwnstart.Size = New System.Drawing.Size(30, 17)
        Me.dwnstart.TabIndex = 62
        Me.dwnstart.Text = "Start"
        '
        'dwsstart
        '
        Me.dwsstart.BackColor = System.Drawing.Color.Transparent
        Me.dwsstart.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dwsstart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dwsstart.Location = New System.Drawing.Point(110, 65)
        Me.dwsstart.Name = "dwsstart"
        Me.dwsstart.Size = New System.Drawing.Size(30, 17)
        Me.dwsstart.TabIndex = 61
        Me.dwsstart.Text = "Start"
        '
        'drostart
        '
        Me.drostart.BackColor = System.Drawing.Color.Transparent
        Me.drostart.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.drostart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.drostart.Location = New System.Drawing.Point(110, 49)
        Me.drostart.Name = "drostart"
        Me.drostart.Size = New System.Drawing.Size(30, 17)
        Me.drostart.TabIndex = 60
        Me.drostart.Text = "Start"
        '
        'drastart
        '
        Me.drastart.BackColor = System.Drawing.Color.Transparent
        Me.drastart.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.drastart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.drastart.Location = New System.Drawing.Point(110, 32)
        Me.drastart.Name = "drastart"
        Me.drastart.Size = New System.Drawing.Size(30, 17)
        Me.drastart.TabIndex = 59
        Me.drastart.Text = "Start"
        '
        'drcstart
        '
        Me.drcstart.BackColor = System.Drawing.Color.Transparent
        Me.drcstart.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.drcstart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.drcstart.Location = New System.Drawing.Point(110, 16)
        Me.drcstart.Name = "drcstart"
        Me.drcstart.Size = New System.Drawing.Size(30, 17)
        Me.drcstart.TabIndex = 58
        Me.drcstart.Text = "Start"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(8, 81)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(98, 17)
        Me.Label17.TabIndex = 57
        Me.Label17.Text = "N. Dusk Wyrm"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(8, 65)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(98, 17)
        Me.Label16.TabIndex = 56
        Me.Label16.Text = "S. Dusk Wyrm"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(8, 49)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(98, 17)
        Me.Label15.TabIndex = 55
        Me.Label15.Text = "Dragon Overlord"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(8, 32)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(101, 17)
        Me.Label14.TabIndex = 54
        Me.Label14.Text = "Dragon Archmage"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(8, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(98, 17)
        Me.Label13.TabIndex = 53
        Me.Label13.Text = "Dragon Chaplain"
        '
        'tmrdwn
        '
        Me.tmrdwn.Interval = 1000
        '
        'tmrdws
        '
        Me.tmrdws.Interval = 1000
        '
        'tmrdro
        '
        Me.tmrdro.Interval = 1000
        '
        'tmrdra
        '
        Me.tmrdra.Interval = 1000
        '
        'tmrdrc
        '
        Me.tmrdrc.Interval = 1000
        '
        'ROTD
        '
        Me.ROTD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ROTD.Controls.Add(Me.anudur)
        Me.ROTD.Controls.Add(Me.bidur)
        Me.ROTD.Controls.Add(Me.btdur)
        Me.ROTD.Controls.Add(Me.bldur)
        Me.ROTD.Controls.Add(Me.anucount)
        Me.ROTD.Controls.Add(Me.bicount)
        Me.ROTD.Controls.Add(Me.btcount)
        Me.ROTD.Controls.Add(Me.blcount)
        Me.ROTD.Controls.Add(Me.anustart)
        Me.ROTD.Controls.Add(Me.bistart)
        Me.ROTD.Controls.Add(Me.btstart)
        Me.ROTD.Controls.Add(Me.blstart)
        Me.ROTD.Controls.Add(Me.Label12)
        Me.ROTD.Controls.Add(Me.Label11)
        Me.ROTD.Controls.Add(Me.Label10)
        Me.ROTD.Controls.Add(Me.Label9)
        Me.ROTD.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ROTD.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ROTD.Location = New System.Drawing.Point(186, 0)
        Me.ROTD.Name = "ROTD"
        Me.ROTD.Size = New System.Drawing.Size(195, 82)
        Me.ROTD.TabIndex = 35
        Me.ROTD.TabStop = False
        Me.ROTD.Text = "Realm of the Dead"
        '
        'anudur
        '
        Me.anudur.BackColor = System.Drawing.SystemColors.Window
        Me.anudur.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.anudur.ForeColor = System.Drawing.SystemColors.WindowText
        Me.anudur.Location = New System.Drawing.Point(27, 16)
        Me.anudur.Name = "anudur"
        Me.anudur.ReadOnly = True
        Me.anudur.Size = New System.Drawing.Size(50, 22)
        Me.anudur.TabIndex = 51
        Me.anudur.TabStop = False
        Me.anudur.Text = "1:30:00"
        Me.anudur.Visible = False
        '
        'bidur
        '
        Me.bidur.BackColor = System.Drawing.SystemColors.Window
        Me.bidur.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bidur.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bidur.Location = New System.Drawing.Point(27, 16)
        Me.bidur.Name = "bidur"
        Me.bidur.ReadOnly = True
        Me.bidur.Size = New System.Drawing.Size(50, 22)
        Me.bidur.TabIndex = 50
        Me.bidur.TabStop = False
        Me.bidur.Text = "1:30:00"
        Me.bidur.Visible = False
        '
        'btdur
        '
        Me.btdur.BackColor = System.Drawing.SystemColors.Window
        Me.btdur.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btdur.ForeColor = System.Drawing.SystemColors.WindowText
        Me.btdur.Location = New System.Drawing.Point(27, 16)
        Me.btdur.Name = "btdur"
        Me.btdur.ReadOnly = True
        Me.btdur.Size = New System.Drawing.Size(50, 22)
        Me.btdur.TabIndex = 49
        Me.btdur.TabStop = False
        Me.btdur.Text = "1:30:00"
        Me.btdur.Visible = False
        '
        'bldur
        '
        Me.bldur.BackColor = System.Drawing.SystemColors.Window
        Me.bldur.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bldur.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bldur.Location = New System.Drawing.Point(27, 16)
        Me.bldur.Name = "bldur"
        Me.bldur.ReadOnly = True
        Me.bldur.Size = New System.Drawing.Size(50, 22)
        Me.bldur.TabIndex = 48
        Me.bldur.Text = "1:30:00"
        Me.bldur.Visible = False
        '
        'anucount
        '
        Me.anucount.BackColor = System.Drawing.Color.Transparent
        Me.anucount.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.anucount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.anucount.Location = New System.Drawing.Point(146, 65)
        Me.anucount.Name = "anucount"
        Me.anucount.Size = New System.Drawing.Size(41, 17)
        Me.anucount.TabIndex = 47
        '
        'bicount
        '
        Me.bicount.BackColor = System.Drawing.Color.Transparent
        Me.bicount.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bicount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bicount.Location = New System.Drawing.Point(146, 49)
        Me.bicount.Name = "bicount"
        Me.bicount.Size = New System.Drawing.Size(41, 17)
        Me.bicount.TabIndex = 46
        '
        'btcount
        '
        Me.btcount.BackColor = System.Drawing.Color.Transparent
        Me.btcount.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btcount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btcount.Location = New System.Drawing.Point(146, 32)
        Me.btcount.Name = "btcount"
        Me.btcount.Size = New System.Drawing.Size(41, 17)
        Me.btcount.TabIndex = 45
        '
        'blcount
        '
        Me.blcount.BackColor = System.Drawing.Color.Transparent
        Me.blcount.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.blcount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.blcount.Location = New System.Drawing.Point(146, 16)
        Me.blcount.Name = "blcount"
        Me.blcount.Size = New System.Drawing.Size(41, 17)
        Me.blcount.TabIndex = 44
        '
        'anustart
        '
        Me.anustart.BackColor = System.Drawing.Color.Transparent
        Me.anustart.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.anustart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.anustart.Location = New System.Drawing.Point(110, 65)
        Me.anustart.Name = "anustart"
        Me.anustart.Size = New System.Drawing.Size(30, 17)
        Me.anustart.TabIndex = 43
        Me.anustart.Text = "Start"
        '
        'bistart
        '
        Me.bistart.BackColor = System.Drawing.Color.Transparent
        Me.bistart.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bistart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bistart.Location = New System.Drawing.Point(110, 49)
        Me.bistart.Name = "bistart"
        Me.bistart.Size = New System.Drawing.Size(30, 17)
        Me.bistart.TabIndex = 42
        Me.bistart.Text = "Start"
        '
        'btstart
        '
        Me.btstart.BackColor = System.Drawing.Color.Transparent
        Me.btstart.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btstart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btstart.Location = New System.Drawing.Point(110, 32)
        Me.btstart.Name = "btstart"
        Me.btstart.Size = New System.Drawing.Size(30, 17)
        Me.btstart.TabIndex = 41
        Me.btstart.Text = "Start"
        '
        'blstart
        '
        Me.blstart.BackColor = System.Drawing.Color.Transparent
        Me.blstart.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.blstart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.blstart.Location = New System.Drawing.Point(110, 16)
        Me.blstart.Name = "blstart"
        Me.blstart.Size = New System.Drawing.Size(30, 17)
        Me.blstart.TabIndex = 40
        Me.blstart.Text = "Start"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(8, 65)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 17)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "Anubis"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(8, 49)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 17)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "Bone Imperator"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(8, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(82, 17)
        Me.Label10.TabIndex = 37
        Me.Label10.Text = "Bone Tyrant"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(8, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(82, 17)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "Bone Lord"
        '
        'tmranu
        '
        Me.tmranu.Interval = 1000
        '
        'tmrbi
        '
        Me.tmrbi.Interval = 1000
        '
        'tmrbt
        '
        Me.tmrbt.Interval = 1000
        '
        'tmrbl
        '
        Me.tmrbl.Interval = 1000
        '
        'DLAB
        '
        Me.DLAB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DLAB.Controls.Add(Me.dagdur)
        Me.DLAB.Controls.Add(Me.basdur)
        Me.DLAB.Controls.Add(Me.bandur)
        Me.DLAB.Controls.Add(Me.dagcount)
        Me.DLAB.Controls.Add(Me.bascount)
        Me.DLAB.Controls.Add(Me.bancount)
        Me.DLAB.Controls.Add(Me.dagstart)
        Me.DLAB.Controls.Add(Me.basstart)
        Me.DLAB.Controls.Add(Me.banstart)
        Me.DLAB.Controls.Add(Me.Label8)
        Me.DLAB.Controls.Add(Me.Label7)
        Me.DLAB.Controls.Add(Me.Label6)
        Me.DLAB.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DLAB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DLAB.Location = New System.Drawing.Point(0, 129)
        Me.DLAB.Name = "DLAB"
        Me.DLAB.Size = New System.Drawing.Size(179, 66)
        Me.DLAB.TabIndex = 22
        Me.DLAB.TabStop = False
        Me.DLAB.Text = "Deep Labyrinth"
        '
        'dagdur
        '
        Me.dagdur.BackColor = System.Drawing.SystemColors.Window
        Me.dagdur.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dagdur.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dagdur.Location = New System.Drawing.Point(40, 16)
        Me.dagdur.Name = "dagdur"
        Me.dagdur.ReadOnly = True
        Me.dagdur.Size = New System.Drawing.Size(50, 22)
        Me.dagdur.TabIndex = 34
        Me.dagdur.Text = "4:00:00"
        Me.dagdur.Visible = False
        '
        'basdur
        '
        Me.basdur.BackColor = System.Drawing.SystemColors.Window
        Me.basdur.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.basdur.ForeColor = System.Drawing.SystemColors.WindowText
        Me.basdur.Location = New System.Drawing.Point(40, 16)
        Me.basdur.Name = "basdur"
        Me.basdur.ReadOnly = True
        Me.basdur.Size = New System.Drawing.Size(50, 22)
        Me.basdur.TabIndex = 33
        Me.basdur.Text = "4:00:00"
        Me.basdur.Visible = False
        '
        'bandur
        '
        Me.bandur.BackColor = System.Drawing.SystemColors.Window
        Me.bandur.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bandur.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bandur.Location = New System.Drawing.Point(40, 16)
        Me.bandur.Name = "bandur"
        Me.bandur.ReadOnly = True
        Me.bandur.Size = New System.Drawing.Size(50, 22)
        Me.bandur.TabIndex = 32
        Me.bandur.Text = "4:00:00"
        Me.bandur.Visible = False
        '
        'dagcount
        '
        Me.dagcount.BackColor = System.Drawing.Color.Transparent
        Me.dagcount.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dagcount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dagcount.Location = New System.Drawing.Point(138, 49)
        Me.dagcount.Name = "dagcount"
        Me.dagcount.Size = New System.Drawing.Size(41, 17)
        Me.dagcount.TabIndex = 31
        '
        'bascount
        '
        Me.bascount.BackColor = System.Drawing.Color.Transparent
        Me.bascount.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bascount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bascount.Location = New System.Drawing.Point(138, 32)
        Me.bascount.Name = "bascount"
        Me.bascount.Size = New System.Drawing.Size(41, 17)
        Me.bascount.TabIndex = 30
        '
        'bancount
        '
        Me.bancount.BackColor = System.Drawing.Color.Transparent
        Me.bancount.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bancount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bancount.Location = New System.Drawing.Point(138, 16)
        Me.bancount.Name = "bancount"
        Me.bancount.Size = New System.Drawing.Size(41, 17)
        Me.bancount.TabIndex = 29
        '
        'dagstart
        '
        Me.dagstart.BackColor = System.Drawing.Color.Transparent
        Me.dagstart.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dagstart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dagstart.Location = New System.Drawing.Point(103, 46)
        Me.dagstart.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.dagstart.Name = "dagstart"
        Me.dagstart.Size = New System.Drawing.Size(30, 17)
        Me.dagstart.TabIndex = 28
        Me.dagstart.Text = "Start"
        '
        'basstart
        '
        Me.basstart.BackColor = System.Drawing.Color.Transparent
        Me.basstart.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.basstart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.basstart.Location = New System.Drawing.Point(103, 31)
        Me.basstart.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.basstart.Name = "basstart"
        Me.basstart.Size = New System.Drawing.Size(30, 17)
        Me.basstart.TabIndex = 27
        Me.basstart.Text = "Start"
        '
        'banstart
        '
        Me.banstart.BackColor = System.Drawing.Color.Transparent
        Me.banstart.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.banstart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.banstart.Location = New System.Drawing.Point(103, 16)
        Me.banstart.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.banstart.Name = "banstart"
        Me.banstart.Size = New System.Drawing.Size(30, 17)
        Me.banstart.TabIndex = 26
        Me.banstart.Text = "Start"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(8, 46)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(82, 17)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Dagon"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(8, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 17)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "South Baphomet"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(8, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 17)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "North Baphomet"
        '
        'tmrdag
        '
        Me.tmrdag.Interval = 1000
        '
        'tmrbas
        '
        Me.tmrbas.Interval = 1000
        '
        'tmrban
        '
        Me.tmrban.Interval = 1000
        '
        'Labyrinth
        '
        Me.Labyrinth.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Labyrinth.Controls.Add(Me.reodur)
        Me.Labyrinth.Controls.Add(Me.modur)
        Me.Labyrinth.Controls.Add(Me.lardur)
        Me.Labyrinth.Controls.Add(Me.reocount)
        Me.Labyrinth.Controls.Add(Me.mocount)
        Me.Labyrinth.Controls.Add(Me.larcount)
        Me.Labyrinth.Controls.Add(Me.reostart)
        Me.Labyrinth.Controls.Add(Me.mostart)
        Me.Labyrinth.Controls.Add(Me.larstart)
        Me.Labyrinth.Controls.Add(Me.Label5)
        Me.Labyrinth.Controls.Add(Me.Label4)
        Me.Labyrinth.Controls.Add(Me.Label2)
        Me.Labyrinth.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labyrinth.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Labyrinth.Location = New System.Drawing.Point(0, 57)
        Me.Labyrinth.Name = "Labyrinth"
        Me.Labyrinth.Size = New System.Drawing.Size(179, 66)
        Me.Labyrinth.TabIndex = 9
        Me.Labyrinth.TabStop = False
        Me.Labyrinth.Text = "Labyrinth"
        '
        'reodur
        '
        Me.reodur.BackColor = System.Drawing.SystemColors.Window
        Me.reodur.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reodur.ForeColor = System.Drawing.SystemColors.WindowText
        Me.reodur.Location = New System.Drawing.Point(48, 16)
        Me.reodur.Name = "reodur"
        Me.reodur.ReadOnly = True
        Me.reodur.Size = New System.Drawing.Size(50, 22)
        Me.reodur.TabIndex = 21
        Me.reodur.TabStop = False
        Me.reodur.Text = "4:00:00"
        Me.reodur.Visible = False
        '
        'modur
        '
        Me.modur.BackColor = System.Drawing.SystemColors.Window
        Me.modur.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.modur.ForeColor = System.Drawing.SystemColors.WindowText
        Me.modur.Location = New System.Drawing.Point(49, 16)
        Me.modur.Name = "modur"
        Me.modur.ReadOnly = True
        Me.modur.Size = New System.Drawing.Size(50, 22)
        Me.modur.TabIndex = 20
        Me.modur.TabStop = False
        Me.modur.Text = "4:00:00"
        Me.modur.Visible = False
        '
        'lardur
        '
        Me.lardur.BackColor = System.Drawing.SystemColors.Window
        Me.lardur.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lardur.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lardur.Location = New System.Drawing.Point(49, 16)
        Me.lardur.Name = "lardur"
        Me.lardur.ReadOnly = True
        Me.lardur.Size = New System.Drawing.Size(50, 22)
        Me.lardur.TabIndex = 19
        Me.lardur.TabStop = False
        Me.lardur.Text = "4:00:00"
        Me.lardur.Visible = False
        '
        'reocount
        '
        Me.reocount.BackColor = System.Drawing.Color.Transparent
        Me.reocount.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reocount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.reocount.Location = New System.Drawing.Point(138, 49)
        Me.reocount.Name = "reocount"
        Me.reocount.Size = New System.Drawing.Size(41, 17)
        Me.reocount.TabIndex = 18
        '
        'mocount
        '
        Me.mocount.BackColor = System.Drawing.Color.Transparent
        Me.mocount.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mocount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mocount.Location = New System.Drawing.Point(138, 32)
        Me.mocount.Name = "mocount"
        Me.mocount.Size = New System.Drawing.Size(41, 17)
        Me.mocount.TabIndex = 17
        '
        'larcount
        '
        Me.larcount.BackColor = System.Drawing.Color.Transparent
        Me.larcount.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.larcount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.larcount.Location = New System.Drawing.Point(138, 16)
        Me.larcount.Name = "larcount"
        Me.larcount.Size = New System.Drawing.Size(41, 17)
        Me.larcount.TabIndex = 16
        '
        'reostart
        '
        Me.reostart.BackColor = System.Drawing.Color.Transparent
        Me.reostart.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reostart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.reostart.Location = New System.Drawing.Point(103, 49)
        Me.reostart.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.reostart.Name = "reostart"
        Me.reostart.Size = New System.Drawing.Size(30, 17)
        Me.reostart.TabIndex = 15
        Me.reostart.Text = "Start"
        '
        'mostart
        '
        Me.mostart.BackColor = System.Drawing.Color.Transparent
        Me.mostart.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mostart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mostart.Location = New System.Drawing.Point(103, 32)
        Me.mostart.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.mostart.Name = "mostart"
        Me.mostart.Size = New System.Drawing.Size(30, 17)
        Me.mostart.TabIndex = 14
        Me.mostart.Text = "Start"
        '
        'larstart
        '
        Me.larstart.BackColor = System.Drawing.Color.Transparent
        Me.larstart.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.larstart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.larstart.Location = New System.Drawing.Point(103, 16)
        Me.larstart.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.larstart.Name = "larstart"
        Me.larstart.Size = New System.Drawing.Size(30, 17)
        Me.larstart.TabIndex = 13
        Me.larstart.Text = "Start"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(8, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 17)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Reorth"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(8, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 17)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Moultz"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(8, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 17)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Larath"
        '
        'tmrreo
        '
        Me.tmrreo.Interval = 1000
        '
        'tmrmo
        '
        Me.tmrmo.Interval = 1000
        '
        'tmrlar
        '
        Me.tmrlar.Interval = 1000
        '
        'SpiritRealm
        '
        Me.SpiritRealm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SpiritRealm.Controls.Add(Me.dokkdur)
        Me.SpiritRealm.Controls.Add(Me.dokkcentdur)
        Me.SpiritRealm.Controls.Add(Me.dokkcount)
        Me.SpiritRealm.Controls.Add(Me.dokkcentstart)
        Me.SpiritRealm.Controls.Add(Me.dokkcentcount)
        Me.SpiritRealm.Controls.Add(Me.dokkstart)
        Me.SpiritRealm.Controls.Add(Me.Label3)
        Me.SpiritRealm.Controls.Add(Me.Label1)
        Me.SpiritRealm.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpiritRealm.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SpiritRealm.Location = New System.Drawing.Point(0, 0)
        Me.SpiritRealm.Name = "SpiritRealm"
        Me.SpiritRealm.Size = New System.Drawing.Size(179, 50)
        Me.SpiritRealm.TabIndex = 0
        Me.SpiritRealm.TabStop = False
        Me.SpiritRealm.Text = "Spirit Realm"
        '
        'dokkdur
        '
        Me.dokkdur.BackColor = System.Drawing.SystemColors.Window
        Me.dokkdur.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dokkdur.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dokkdur.Location = New System.Drawing.Point(6, 27)
        Me.dokkdur.Name = "dokkdur"
        Me.dokkdur.ReadOnly = True
        Me.dokkdur.Size = New System.Drawing.Size(50, 22)
        Me.dokkdur.TabIndex = 6
        Me.dokkdur.Text = "0:34:00"
        Me.dokkdur.Visible = False
        '
        'dokkcentdur
        '
        Me.dokkcentdur.BackColor = System.Drawing.SystemColors.Window
        Me.dokkcentdur.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dokkcentdur.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dokkcentdur.Location = New System.Drawing.Point(6, 11)
        Me.dokkcentdur.Name = "dokkcentdur"
        Me.dokkcentdur.ReadOnly = True
        Me.dokkcentdur.Size = New System.Drawing.Size(50, 22)
        Me.dokkcentdur.TabIndex = 5
        Me.dokkcentdur.Text = "0:24:00"
        Me.dokkcentdur.Visible = False
        '
        'dokkcount
        '
        Me.dokkcount.BackColor = System.Drawing.Color.Transparent
        Me.dokkcount.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dokkcount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dokkcount.Location = New System.Drawing.Point(138, 32)
        Me.dokkcount.Name = "dokkcount"
        Me.dokkcount.Size = New System.Drawing.Size(41, 17)
        Me.dokkcount.TabIndex = 8
        '
        'dokkcentstart
        '
        Me.dokkcentstart.BackColor = System.Drawing.Color.Transparent
        Me.dokkcentstart.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dokkcentstart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dokkcentstart.Location = New System.Drawing.Point(103, 16)
        Me.dokkcentstart.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.dokkcentstart.Name = "dokkcentstart"
        Me.dokkcentstart.Size = New System.Drawing.Size(30, 17)
        Me.dokkcentstart.TabIndex = 7
        Me.dokkcentstart.Text = "Start"
        '
        'dokkcentcount
        '
        Me.dokkcentcount.BackColor = System.Drawing.Color.Transparent
        Me.dokkcentcount.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dokkcentcount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dokkcentcount.Location = New System.Drawing.Point(138, 16)
        Me.dokkcentcount.Name = "dokkcentcount"
        Me.dokkcentcount.Size = New System.Drawing.Size(41, 17)
        Me.dokkcentcount.TabIndex = 4
        '
        'dokkstart
        '
        Me.dokkstart.BackColor = System.Drawing.Color.Transparent
        Me.dokkstart.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dokkstart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dokkstart.Location = New System.Drawing.Point(103, 32)
        Me.dokkstart.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.dokkstart.Name = "dokkstart"
        Me.dokkstart.Size = New System.Drawing.Size(30, 17)
        Me.dokkstart.TabIndex = 3
        Me.dokkstart.Text = "Start"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(8, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 17)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Dokk"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Dokk Centurions"
        '
        'tmrdokk
        '
        Me.tmrdokk.Interval = 1000
        '
        'tmrdokkcent
        '
        Me.tmrdokkcent.Interval = 1000
        '
        'resetdlab
        '
        Me.resetdlab.BackColor = System.Drawing.Color.Transparent
        Me.resetdlab.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resetdlab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.resetdlab.Location = New System.Drawing.Point(243, 194)
        Me.resetdlab.Name = "resetdlab"
        Me.resetdlab.Size = New System.Drawing.Size(86, 17)
        Me.resetdlab.TabIndex = 78
        Me.resetdlab.Text = "Reset Deep Lab"
        '
        'resetlab
        '
        Me.resetlab.BackColor = System.Drawing.Color.Transparent
        Me.resetlab.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resetlab.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.resetlab.Location = New System.Drawing.Point(186, 194)
        Me.resetlab.Name = "resetlab"
        Me.resetlab.Size = New System.Drawing.Size(56, 17)
        Me.resetlab.TabIndex = 77
        Me.resetlab.Text = "Reset Lab"
        '
        'resetdr
        '
        Me.resetdr.BackColor = System.Drawing.Color.Transparent
        Me.resetdr.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resetdr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.resetdr.Location = New System.Drawing.Point(129, 194)
        Me.resetdr.Name = "resetdr"
        Me.resetdr.Size = New System.Drawing.Size(54, 17)
        Me.resetdr.TabIndex = 76
        Me.resetdr.Text = "Reset DR"
        '
        'resetrotd
        '
        Me.resetrotd.BackColor = System.Drawing.Color.Transparent
        Me.resetrotd.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resetrotd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.resetrotd.Location = New System.Drawing.Point(65, 194)
        Me.resetrotd.Name = "resetrotd"
        Me.resetrotd.Size = New System.Drawing.Size(66, 17)
        Me.resetrotd.TabIndex = 75
        Me.resetrotd.Text = "Reset RotD"
        '
        'resetsr
        '
        Me.resetsr.BackColor = System.Drawing.Color.Transparent
        Me.resetsr.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resetsr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.resetsr.Location = New System.Drawing.Point(8, 194)
        Me.resetsr.Name = "resetsr"
        Me.resetsr.Size = New System.Drawing.Size(54, 17)
        Me.resetsr.TabIndex = 74
        Me.resetsr.Text = "Reset SR"
        '
        'resetall
        '
        Me.resetall.BackColor = System.Drawing.Color.Transparent
        Me.resetall.Font = New System.Drawing.Font("Palatino Linotype", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resetall.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.resetall.Location = New System.Drawing.Point(332, 194)
        Me.resetall.Name = "resetall"
        Me.resetall.Size = New System.Drawing.Size(50, 17)
        Me.resetall.TabIndex = 73
        Me.resetall.Text = "Reset all"
        '
        'Boss
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(382, 209)
        Me.Controls.Add(Me.DragonRealm)
        Me.Controls.Add(Me.ROTD)
        Me.Controls.Add(Me.DLAB)
        Me.Controls.Add(Me.Labyrinth)
        Me.Controls.Add(Me.SpiritRealm)
        Me.Controls.Add(Me.resetdlab)
        Me.Controls.Add(Me.resetlab)
        Me.Controls.Add(Me.resetdr)
        Me.Controls.Add(Me.resetrotd)
        Me.Controls.Add(Me.resetsr)
        Me.Controls.Add(Me.resetall)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Boss"
        Me.ShowInTaskbar = False
        Me.Text = " PocketWiki - Boss Timers"
        Me.DragonRealm.ResumeLayout(False)
        Me.DragonRealm.PerformLayout()
        Me.ROTD.ResumeLayout(False)
        Me.ROTD.PerformLayout()
        Me.DLAB.ResumeLayout(False)
        Me.DLAB.PerformLayout()
        Me.Labyrinth.ResumeLayout(False)
        Me.Labyrinth.PerformLayout()
        Me.SpiritRealm.ResumeLayout(False)
        Me.SpiritRealm.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
