<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mobinfo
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
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Slithis", "1", "1", "1", "20"}, -1)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Common Minotaur", "1", "1", "1", "30"}, -1)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Wooden Golem", "1", "2", "1", "80"}, -1)
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Skeleton", "2", "4", "2", "30"}, -1)
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Sabertooth", "2", "1", "3", "60"}, -1)
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Tawny Minotaur", "2", "2", "2", "60"}, -1)
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Decaying Golem", "2", "3", "2", "120"}, -1)
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Spider", "3", "1", "1", "25"}, -1)
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Thieving Spirit", "3", "3", "3", "90"}, -1)
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Ice Tiger", "3", "3", "4", "100"}, -1)
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Dirt Golem", "3", "4", "3", "200"}, -1)
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Iron Golem", "3", "5", "6", "360"}, -1)
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Dark Spider", "4", "2", "2", "80"}, -1)
        Dim ListViewItem14 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Jade Minotaur", "4", "2", "3", "120"}, -1)
        Dim ListViewItem15 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Armored Minotaur", "4", "7", "4", "180"}, -1)
        Dim ListViewItem16 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Killer Plant", "5", "1", "5", "150"}, -1)
        Dim ListViewItem17 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Hunting Spider", "5", "3", "3", "160"}, -1)
        Dim ListViewItem18 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Jaguar", "5", "4", "6", "240"}, -1)
        Dim ListViewItem19 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Ghost", "6", "18", "6", "50"}, -1)
        Dim ListViewItem20 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Orc", "6", "4", "4", "300"}, -1)
        Dim ListViewItem21 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Stone Golem", "6", "7", "6", "800"}, -1)
        Dim ListViewItem22 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Hairy Spider", "7", "5", "5", "300"}, -1)
        Dim ListViewItem23 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Werewolf", "7", "5", "9", "480"}, -1)
        Dim ListViewItem24 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Demon Minotaur", "7", "7", "7", "600"}, -1)
        Dim ListViewItem25 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Granite Golem", "7", "9", "7", "1800"}, -1)
        Dim ListViewItem26 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Whight", "8", "20", "7", "80"}, -1)
        Dim ListViewItem27 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Spirit Minotaur", "8", "18", "8", "150"}, -1)
        Dim ListViewItem28 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Red Werewolf", "8", "6", "10", "560"}, -1)
        Dim ListViewItem29 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Venomous Spider", "9", "7", "9", "450"}, -1)
        Dim ListViewItem30 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Frost Werewolf", "9", "7", "11", "660"}, -1)
        Dim ListViewItem31 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Spectre", "10", "24", "8", "120"}, -1)
        Dim ListViewItem32 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Albino Bat", "10", "10", "10", "500"}, -1)
        Dim ListViewItem33 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Malacite Werewolf", "10", "8", "13", "780"}, -1)
        Dim ListViewItem34 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Stone Werewolf", "11", "14", "14", "1200"}, -1)
        Dim ListViewItem35 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Banshee", "12", "30", "11", "180"}, -1)
        Dim ListViewItem36 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Shade", "12", "15", "12", "300"}, -1)
        Dim ListViewItem37 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Orc Bully", "12", "8", "8", "600"}, -1)
        Dim ListViewItem38 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Hornet Spidren", "12", "9", "9", "750"}, -1)
        Dim ListViewItem39 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Spirit Golem", "12", "26", "12", "800"}, -1)
        Dim ListViewItem40 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Demon Spider", "13", "10", "10", "1000"}, -1)
        Dim ListViewItem41 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Zombie", "15", "20", "20", "1000"}, -1)
        Dim ListViewItem42 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Green Dragon", "15", "15", "15", "1500"}, -1)
        Dim ListViewItem43 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Serpent Plant", "15", "15", "15", "1500"}, -1)
        Dim ListViewItem44 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Bone Warrior", "16", "12", "12", "200"}, -1)
        Dim ListViewItem45 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Spirit Vision", "16", "24", "14", "300"}, -1)
        Dim ListViewItem46 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Spirit Tiger", "18", "24", "18", "800"}, -1)
        Dim ListViewItem47 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Dragon Queen", "18", "18", "18", "3000"}, -1)
        Dim ListViewItem48 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Spirit Creeper", "20", "18", "24", "1000"}, -1)
        Dim ListViewItem49 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Orc Warrior", "20", "12", "16", "1200"}, -1)
        Dim ListViewItem50 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Spirit Skeleton", "22", "28", "22", "1000"}, -1)
        Dim ListViewItem51 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Guardian Dragon", "23", "23", "23", "5000"}, -1)
        Dim ListViewItem52 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Spirit Werewolf", "24", "30", "26", "1200"}, -1)
        Dim ListViewItem53 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Worker Spidren", "25", "20", "12", "1000"}, -1)
        Dim ListViewItem54 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Spirit Spider", "26", "32", "20", "750"}, -1)
        Dim ListViewItem55 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Haunt", "28", "30", "16", "600"}, -1)
        Dim ListViewItem56 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Orc Fanatic", "28", "18", "24", "2400"}, -1)
        Dim ListViewItem57 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Bat", "30", "70", "10", "500"}, -1)
        Dim ListViewItem58 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Spirit Dragon", "30", "36", "28", "2000"}, -1)
        Dim ListViewItem59 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Bone Sergeant", "31", "24", "20", "600"}, -1)
        Dim ListViewItem60 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Dokk's Centurion", "33", "38", "28", "2500"}, -1)
        Dim ListViewItem61 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Wraith", "36", "45", "20", "1200"}, -1)
        Dim ListViewItem62 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Orc Champion", "37", "24", "30", "5000"}, -1)
        Dim ListViewItem63 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Dragon Illusion", "38", "30", "24", "100"}, -1)
        Dim ListViewItem64 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Dokk", "38", "44", "34", "6000"}, -1)
        Dim ListViewItem65 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Drone Spidren", "40", "35", "15", "2000"}, -1)
        Dim ListViewItem66 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Wraith Mistress", "42", "60", "24", "2400"}, -1)
        Dim ListViewItem67 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Dragon Prelate", "45", "45", "22", "2500"}, -1)
        Dim ListViewItem68 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Bone Lieutenant", "46", "36", "28", "1800"}, -1)
        Dim ListViewItem69 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Orc Assassin", "48", "30", "40", "500"}, -1)
        Dim ListViewItem70 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Wurm", "50", "60", "24", "4000"}, -1)
        Dim ListViewItem71 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Bone Lord", "50", "50", "34", "5000"}, -1)
        Dim ListViewItem72 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Dragon Chaplain", "50", "60", "24", "15000"}, -1)
        Dim ListViewItem73 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Dragon Acolyte", "55", "80", "20", "3000"}, -1)
        Dim ListViewItem74 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Zerad Wurm", "55", "85", "28", "8000"}, -1)
        Dim ListViewItem75 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Violent Bat", "60", "100", "20", "1500"}, -1)
        Dim ListViewItem76 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Queen Spidren", "60", "50", "25", "4000"}, -1)
        Dim ListViewItem77 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Spidren", "60", "50", "25", "4000"}, -1)
        Dim ListViewItem78 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Bone Tyrant", "60", "60", "33", "6000"}, -1)
        Dim ListViewItem79 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Dusk Wurm", "60", "60", "30", "10000"}, -1)
        Dim ListViewItem80 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Dragon Archmage", "60", "50", "22", "25000"}, -1)
        Dim ListViewItem81 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Ghoul", "65", "80", "30", "2000"}, -1)
        Dim ListViewItem82 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Dragon Knight", "65", "115", "32", "6000"}, -1)
        Dim ListViewItem83 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Bone Imperator", "70", "70", "32", "7000"}, -1)
        Dim ListViewItem84 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Pewny Lizard Man", "80", "120", "50", "500"}, -1)
        Dim ListViewItem85 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Dragon Archon", "80", "80", "30", "10000"}, -1)
        Dim ListViewItem86 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Anubis", "80", "80", "30", "15000"}, -1)
        Dim ListViewItem87 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Stingtail Bat", "90", "130", "30", "5000"}, -1)
        Dim ListViewItem88 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Larath", "90", "135", "40", "80000"}, -1)
        Dim ListViewItem89 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Dragon Overlord (DR)", "90", "135", "40", "80000"}, -1)
        Dim ListViewItem90 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Small Lizard Man", "100", "150", "70", "1500"}, -1)
        Dim ListViewItem91 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Moultz", "100", "145", "40", "80000"}, -1)
        Dim ListViewItem92 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Reorth", "110", "155", "40", "80000"}, -1)
        Dim ListViewItem93 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Vampire", "115", "130", "40", "5000"}, -1)
        Dim ListViewItem94 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Moon Bat", "120", "160", "40", "25000"}, -1)
        Dim ListViewItem95 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Dragon Overlord", "140", "140", "40", "100000"}, -1)
        Dim ListViewItem96 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Lizard Man", "150", "200", "100", "5000"}, -1)
        Dim ListViewItem97 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Baphomet", "150", "200", "60", "10000"}, -1)
        Dim ListViewItem98 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Silver Bat", "150", "190", "50", "50000"}, -1)
        Dim ListViewItem99 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Ash Vampire", "165", "200", "60", "10000"}, -1)
        Dim ListViewItem100 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Dagon", "200", "250", "80", "15000"}, -1)
        Dim ListViewItem101 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Lizard Warrior", "200", "250", "160", "15000"}, -1)
        Dim ListViewItem102 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Pit Vampire", "215", "250", "80", "20000"}, -1)
        Dim ListViewItem103 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Mantus", "250", "300", "100", "20000"}, -1)
        Dim ListViewItem104 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Sammael", "300", "350", "120", "25000"}, -1)
        Dim ListViewItem105 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Lizard Sentinel", "300", "350", "200", "30000"}, -1)
        Dim ListViewItem106 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Thoth", "350", "400", "140", "30000"}, -1)
        Dim ListViewItem107 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Lizard King", "350", "400", "250", "50000"}, -1)
        Dim ListViewItem108 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Typhon", "400", "450", "160", "35000"}, -1)
        Dim ListViewItem109 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Baby Bunny", "90", "120", "60", "600"}, -1)
        Dim ListViewItem110 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Fluffy Bunny", "110", "150", "80", "1600"}, -1)
        Dim ListViewItem111 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Little Bunny Foo Foo", "160", "200", "150", "5500"}, -1)
        Dim ListViewItem112 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Peter Rabbit", "210", "250", "170", "16000"}, -1)
        Dim ListViewItem113 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Wascally Wabbit", "310", "350", "250", "35000"}, -1)
        Dim ListViewItem114 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Vorpal Bunny", "360", "400", "350", "55000"}, -1)
        Dim ListViewItem115 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Fluttershy", "160", "210", "70", "700"}, -1)
        Dim ListViewItem116 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Pinky Pie", "210", "260", "90", "1700"}, -1)
        Dim ListViewItem117 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Applejack", "260", "310", "110", "16000"}, -1)
        Dim ListViewItem118 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Rarity", "310", "360", "130", "17000"}, -1)
        Dim ListViewItem119 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Rainbow Dash", "360", "410", "150", "31000"}, -1)
        Dim ListViewItem120 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Twilight Sparkle", "410", "460", "170", "36000"}, -1)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mobinfo))
        Me.mobview = New System.Windows.Forms.ListView()
        Me.monster = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.tohit = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.defense = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.damage = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.health = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'mobview
        '
        Me.mobview.AutoArrange = False
        Me.mobview.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mobview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mobview.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.monster, Me.tohit, Me.defense, Me.damage, Me.health})
        Me.mobview.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mobview.ForeColor = System.Drawing.Color.Green
        Me.mobview.FullRowSelect = True
        Me.mobview.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6, ListViewItem7, ListViewItem8, ListViewItem9, ListViewItem10, ListViewItem11, ListViewItem12, ListViewItem13, ListViewItem14, ListViewItem15, ListViewItem16, ListViewItem17, ListViewItem18, ListViewItem19, ListViewItem20, ListViewItem21, ListViewItem22, ListViewItem23, ListViewItem24, ListViewItem25, ListViewItem26, ListViewItem27, ListViewItem28, ListViewItem29, ListViewItem30, ListViewItem31, ListViewItem32, ListViewItem33, ListViewItem34, ListViewItem35, ListViewItem36, ListViewItem37, ListViewItem38, ListViewItem39, ListViewItem40, ListViewItem41, ListViewItem42, ListViewItem43, ListViewItem44, ListViewItem45, ListViewItem46, ListViewItem47, ListViewItem48, ListViewItem49, ListViewItem50, ListViewItem51, ListViewItem52, ListViewItem53, ListViewItem54, ListViewItem55, ListViewItem56, ListViewItem57, ListViewItem58, ListViewItem59, ListViewItem60, ListViewItem61, ListViewItem62, ListViewItem63, ListViewItem64, ListViewItem65, ListViewItem66, ListViewItem67, ListViewItem68, ListViewItem69, ListViewItem70, ListViewItem71, ListViewItem72, ListViewItem73, ListViewItem74, ListViewItem75, ListViewItem76, ListViewItem77, ListViewItem78, ListViewItem79, ListViewItem80, ListViewItem81, ListViewItem82, ListViewItem83, ListViewItem84, ListViewItem85, ListViewItem86, ListViewItem87, ListViewItem88, ListViewItem89, ListViewItem90, ListViewItem91, ListViewItem92, ListViewItem93, ListViewItem94, ListViewItem95, ListViewItem96, ListViewItem97, ListViewItem98, ListViewItem99, ListViewItem100, ListViewItem101, ListViewItem102, ListViewItem103, ListViewItem104, ListViewItem105, ListViewItem106, ListViewItem107, ListViewItem108, ListViewItem109, ListViewItem110, ListViewItem111, ListViewItem112, ListViewItem113, ListViewItem114, ListViewItem115, ListViewItem116, ListViewItem117, ListViewItem118, ListViewItem119, ListViewItem120})
        Me.mobview.LabelWrap = False
        Me.mobview.Location = New System.Drawing.Point(4, 6)
        Me.mobview.MultiSelect = False
        Me.mobview.Name = "mobview"
        Me.mobview.Size = New System.Drawing.Size(339, 345)
        Me.mobview.TabIndex = 0
        Me.mobview.TabStop = False
        Me.mobview.UseCompatibleStateImageBehavior = False
        Me.mobview.View = System.Windows.Forms.View.Details
        '
        'monster
        '
        Me.monster.Text = "Monster Name"
        Me.monster.Width = 126
        '
        'tohit
        '
        Me.tohit.Text = "To Hit"
        Me.tohit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tohit.Width = 44
        '
        'defense
        '
        Me.defense.Text = "Defense"
        Me.defense.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.defense.Width = 55
        '
        'damage
        '
        Me.damage.Text = "Dmg"
        Me.damage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.damage.Width = 41
        '
        'health
        '
        Me.health.Text = "Health"
        Me.health.Width = 54
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(1, 354)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(336, 48)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'mobinfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(349, 402)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.mobview)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "mobinfo"
        Me.ShowInTaskbar = False
        Me.Text = "PocketWiki - Monster Information"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mobview As System.Windows.Forms.ListView
    Friend WithEvents monster As System.Windows.Forms.ColumnHeader
    Friend WithEvents tohit As System.Windows.Forms.ColumnHeader
    Friend WithEvents defense As System.Windows.Forms.ColumnHeader
    Friend WithEvents health As System.Windows.Forms.ColumnHeader
    Friend WithEvents damage As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
