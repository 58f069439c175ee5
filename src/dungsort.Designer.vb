<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dungsort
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
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "224,132", "Crypt of Maal Del", "Fingle", "1"}, -1)
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "200,170", "Tomb of Tarath Wid", "Fingle", "1"}, -1)
        Dim ListViewItem23 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "190,134", "Warrens of Tien Il", "Fingle", "1"}, -1)
        Dim ListViewItem29 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "186,188", "Crypt of Maal Il", "Binu", "2"}, -1)
        Dim ListViewItem34 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "192,220", "Labrinth of Chiang Pola", "Jereston", "3"}, -1)
        Dim ListViewItem40 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "168,116", "Pit of Tal Jhor", "Felloan", "5"}, -1)
        Dim ListViewItem45 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "148,90", "Pit of Tal Wid", "Felloan", "5"}, -1)
        Dim ListViewItem54 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "174,75", "Crack of Brael Shan", "Magarnas", "6"}, -1)
        Dim ListViewItem55 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "176,54", "Crack of Chiang Shan", "Magarnas", "6"}, -1)
        Dim ListViewItem56 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "188,70", "Crack of Tal Jhor", "Magarnas", "6"}, -1)
        Dim ListViewItem57 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "172,40", "Labrinth of Chiang Goll", "Magarnas", "6"}, -1)
        Dim ListViewItem58 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "210,54", "Labrinth of Daar Del", "Magarnas", "6"}, -1)
        Dim ListViewItem59 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "168,74", "Pit of Tarath Hoth", "Magarnas", "6"}, -1)
        Dim ListViewItem60 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "130,136", "Crypt of Brael Shan", "Mostool", "7"}, -1)
        Dim ListViewItem61 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "142,118", "Dungeon of Brael Shan", "Mostool", "7"}, -1)
        Dim ListViewItem62 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "118,158", "Dungeon of Tal Shan", "Mostool", "7"}, -1)
        Dim ListViewItem63 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "126,160", "Labrinth of Rudon Pola", "Mostool", "7"}, -1)
        Dim ListViewItem64 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "146,144", "Pit of Brael Beon", "Mostool", "7"}, -1)
        Dim ListViewItem65 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "136,178", "Tomb of Tal Quel", "Mostool", "7"}, -1)
        Dim ListViewItem66 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "220,34", "Crypt of Tal Del", "Rac", "8"}, -1)
        Dim ListViewItem67 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "214,14", "Dungeon of Tal Shan", "Rac", "8"}, -1)
        Dim ListViewItem68 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "170,16", "Labrinth of Rudon Wid", "Rac", "8"}, -1)
        Dim ListViewItem69 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "246,36", "Crack of Brael Hoth", "Gentanos", "9"}, -1)
        Dim ListViewItem70 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "238,42", "Dungeon of Daar Quel", "Gentanos", "9"}, -1)
        Dim ListViewItem71 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "238,8", "Labrinth of Tarath Quel", "Gentanos", "9"}, -1)
        Dim ListViewItem72 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "252,24", "Warrens of Chiang Toor", "Gentanos", "9"}, -1)
        Dim ListViewItem73 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "244,78", "Crack of Tarath Pola", "Aldebar", "10"}, -1)
        Dim ListViewItem74 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "216,92", "Crypt of Rudon Quel", "Aldebar", "10"}, -1)
        Dim ListViewItem75 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "252,126", "Warrens of Daar Hoth", "Aldebar", "10"}, -1)
        Dim ListViewItem76 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "146,56", "Dungeon of Brael Toor", "Mirial", "11"}, -1)
        Dim ListViewItem77 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "124,50", "Labrinth of Maal Goll", "Mirial", "11"}, -1)
        Dim ListViewItem78 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "146,8", "Labrinth of Tien Quel", "Mirial", "11"}, -1)
        Dim ListViewItem79 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "134,30", "Labrinth of Tien Toor", "Mirial", "11"}, -1)
        Dim ListViewItem80 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "162,35", "Tomb of Brael Jhor", "Mirial", "11"}, -1)
        Dim ListViewItem81 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "136,54", "Tomb of Tien Hoth", "Mirial", "11"}, -1)
        Dim ListViewItem82 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "106,14", "Warrens of Daar Quel", "Mirial", "11"}, -1)
        Dim ListViewItem83 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "120,20", "Warrens of Tal Pola", "Mirial", "11"}, -1)
        Dim ListViewItem84 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "100,76", "Tomb of Daar Goll", "Van Togo", "12"}, -1)
        Dim ListViewItem85 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "82,10", "Dungeon of Maal Goll", "Floan", "13"}, -1)
        Dim ListViewItem86 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "90,54", "Dungeon of Rudon Del", "Floan", "13"}, -1)
        Dim ListViewItem90 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "102,6", "Pit of Tal Jhor", "Floan", "13"}, -1)
        Dim ListViewItem91 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "90,28", "Pit of Tien Wid", "Floan", "13"}, -1)
        Dim ListViewItem92 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "118,112", "Crack of Maal Jhor", "Bora Mist", "14"}, -1)
        Dim ListViewItem93 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "112,136", "Crypt of Maal Jhor", "Bora Mist", "14"}, -1)
        Dim ListViewItem94 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "92,118", "Crypt of Rudon Hoth", "Bora Mist", "14"}, -1)
        Dim ListViewItem95 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "88,144", "Pit of Daar Quel", "Bora Mist", "14"}, -1)
        Dim ListViewItem96 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "116,118", "Warrens of Maal Shan", "Bora Mist", "14"}, -1)
        Dim ListViewItem97 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "109,152", "Warrens of Tien Pola", "Bora Mist", "14"}, -1)
        Dim ListViewItem98 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "114,182", "Crypt of Tal Wid", "Jinn", "15"}, -1)
        Dim ListViewItem99 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "126,196", "Dungeon of Tarath Quel", "Jinn", "15"}, -1)
        Dim ListViewItem100 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "96,224", "Labrinth of Rudon Jhor", "Jinn", "15"}, -1)
        Dim ListViewItem101 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "84,208", "Pit of Tarath Goll", "Bucansa", "16"}, -1)
        Dim ListViewItem102 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "68,186", "Warrens of Maal Wid", "Bucansa", "16"}, -1)
        Dim ListViewItem103 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "77,241", "Warrens of Tarath Quel", "Quixonta", "17"}, -1)
        Dim ListViewItem104 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "72,120", "Crack of Chiang Jhor", "Naral", "18"}, -1)
        Dim ListViewItem105 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "78,132", "Dungeon of Chiang Beon", "Naral", "18"}, -1)
        Dim ListViewItem106 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "23,86", "Dungeon of Tarath Pola", "Naral", "18"}, -1)
        Dim ListViewItem107 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "62,140", "Tomb of Tarath Quel", "Naral", "18"}, -1)
        Dim ListViewItem108 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "48,159", "Crypt of Tien Il", "Sintil", "20"}, -1)
        Dim ListViewItem109 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "26,140", "Labrinth of Rudon Shan", "Sintil", "20"}, -1)
        Dim ListViewItem111 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "44,136", "Pit of Tien Jhor", "Sintil", "20"}, -1)
        Dim ListViewItem112 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "16,142", "Tomb of Tal Wid", "Sintil", "20"}, -1)
        Dim ListViewItem113 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "6,110", "Warrens of Daar Quel", "Sintil", "20"}, -1)
        Dim ListViewItem114 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "74,164", "Dungeon of Tien Shan", "Zandall", "22"}, -1)
        Dim ListViewItem115 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "58,166", "Tomb of Maal Goll", "Zandall", "22"}, -1)
        Dim ListViewItem116 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "242,222", "Crack of Brael Toor", "Mangel", "23"}, -1)
        Dim ListViewItem117 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "250,250", "Crypt of Daar Del", "Mangel", "23"}, -1)
        Dim ListViewItem118 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "232,230", "Warrens of Daar Jhor", "Mangel", "23"}, -1)
        Dim ListViewItem119 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "250,234", "Warrens of Lethal Rebel", "Mangel", "23"}, -1)
        Dim ListViewItem120 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "238,188", "Labrinth of Daar Hoth", "Vargras", "24"}, -1)
        Dim ListViewItem121 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "224,206", "Labrinth of Daar Wid", "Vargras", "24"}, -1)
        Dim ListViewItem122 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "226,172", "Tomb of Daar Il", "Vargras", "24"}, -1)
        Dim ListViewItem123 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "6,46", "Crack of Brael Hoth", "Volcano", "30"}, -1)
        Dim ListViewItem124 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "16,12", "Pit of Tarath Toor", "Volcano", "30"}, -1)
        Dim ListViewItem125 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "40,46", "Warrens of Brael Beon", "Volcano", "30"}, -1)
        Dim ListViewItem126 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"", "32,68", "Warrens of Tarath Jhor", "Volcano", "30"}, -1)
        Me.dungsrt = New System.Windows.Forms.ListView()
        Me.Distance = New System.Windows.Forms.ColumnHeader()
        Me.LocationColumn = New System.Windows.Forms.ColumnHeader()
        Me.Dungeon = New System.Windows.Forms.ColumnHeader()
        Me.Town = New System.Windows.Forms.ColumnHeader()
        Me.Townindex = New System.Windows.Forms.ColumnHeader()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CalculateLabel = New System.Windows.Forms.Label()
        Me.currloc = New System.Windows.Forms.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'dungsrt
        '
        Me.dungsrt.AutoArrange = False
        Me.dungsrt.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dungsrt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dungsrt.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Distance, Me.LocationColumn, Me.Dungeon, Me.Town, Me.Townindex})
        Me.dungsrt.Font = New System.Drawing.Font("Palatino Linotype", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dungsrt.ForeColor = System.Drawing.Color.Green
        Me.dungsrt.FullRowSelect = True
        Me.dungsrt.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem12, ListViewItem23, ListViewItem29, ListViewItem34, ListViewItem40, ListViewItem45, ListViewItem54, ListViewItem55, ListViewItem56, ListViewItem57, ListViewItem58, ListViewItem59, ListViewItem60, ListViewItem61, ListViewItem62, ListViewItem63, ListViewItem64, ListViewItem65, ListViewItem66, ListViewItem67, ListViewItem68, ListViewItem69, ListViewItem70, ListViewItem71, ListViewItem72, ListViewItem73, ListViewItem74, ListViewItem75, ListViewItem76, ListViewItem77, ListViewItem78, ListViewItem79, ListViewItem80, ListViewItem81, ListViewItem82, ListViewItem83, ListViewItem84, ListViewItem85, ListViewItem86, ListViewItem90, ListViewItem91, ListViewItem92, ListViewItem93, ListViewItem94, ListViewItem95, ListViewItem96, ListViewItem97, ListViewItem98, ListViewItem99, ListViewItem100, ListViewItem101, ListViewItem102, ListViewItem103, ListViewItem104, ListViewItem105, ListViewItem106, ListViewItem107, ListViewItem108, ListViewItem109, ListViewItem111, ListViewItem112, ListViewItem113, ListViewItem114, ListViewItem115, ListViewItem116, ListViewItem117, ListViewItem118, ListViewItem119, ListViewItem120, ListViewItem121, ListViewItem122, ListViewItem123, ListViewItem124, ListViewItem125, ListViewItem126})
        Me.dungsrt.LabelWrap = False
        Me.dungsrt.Location = New System.Drawing.Point(5, 31)
        Me.dungsrt.Margin = New System.Windows.Forms.Padding(0)
        Me.dungsrt.MultiSelect = False
        Me.dungsrt.Name = "dungsrt"
        Me.dungsrt.Size = New System.Drawing.Size(358, 369)
        Me.dungsrt.TabIndex = 1000
        Me.dungsrt.TabStop = False
        Me.dungsrt.UseCompatibleStateImageBehavior = False
        Me.dungsrt.View = System.Windows.Forms.View.Details
        '
        'Distance
        '
        Me.Distance.Text = "Dist"
        Me.Distance.Width = 43
        '
        'LocationColumn
        '
        Me.LocationColumn.Text = "Location"
        Me.LocationColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LocationColumn.Width = 62
        '
        'Dungeon
        '
        Me.Dungeon.Text = "Dungeon"
        Me.Dungeon.Width = 131
        '
        'Town
        '
        Me.Town.Text = "Town"
        Me.Town.Width = 71
        '
        'Townindex
        '
        Me.Townindex.Text = "#"
        Me.Townindex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Townindex.Width = 33
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Palatino Linotype", 8.25!)
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(4, 8)
        Me.Label1.Margin = New System.Windows.Forms.Padding(1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 16)
        Me.Label1.TabIndex = 1001
        Me.Label1.Text = "Current Location"
        '
        'CalculateLabel
        '
        Me.CalculateLabel.AutoSize = True
        Me.CalculateLabel.BackColor = System.Drawing.Color.Transparent
        Me.CalculateLabel.Font = New System.Drawing.Font("Palatino Linotype", 8.25!)
        Me.CalculateLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CalculateLabel.Location = New System.Drawing.Point(172, 8)
        Me.CalculateLabel.Margin = New System.Windows.Forms.Padding(1)
        Me.CalculateLabel.Name = "CalculateLabel"
        Me.CalculateLabel.Size = New System.Drawing.Size(104, 16)
        Me.CalculateLabel.TabIndex = 1002
        Me.CalculateLabel.Text = "Calculate Distances"
        '
        'currloc
        '
        Me.currloc.Location = New System.Drawing.Point(106, 6)
        Me.currloc.Margin = New System.Windows.Forms.Padding(1)
        Me.currloc.Name = "currloc"
        Me.currloc.Size = New System.Drawing.Size(56, 20)
        Me.currloc.TabIndex = 1
        Me.currloc.Text = "210,156"
        Me.currloc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(328, 8)
        Me.Label2.Margin = New System.Windows.Forms.Padding(1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 16)
        Me.Label2.TabIndex = 1003
        Me.Label2.Text = "Reset"
        '
        'dungsort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(365, 405)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.currloc)
        Me.Controls.Add(Me.CalculateLabel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dungsrt)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dungsort"
        Me.ShowInTaskbar = False
        Me.Text = " PocketWiki Reference - Dungeon Locations"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dungsrt As System.Windows.Forms.ListView
    Friend WithEvents Distance As System.Windows.Forms.ColumnHeader
    Friend WithEvents LocationColumn As System.Windows.Forms.ColumnHeader
    Friend WithEvents Dungeon As System.Windows.Forms.ColumnHeader
    Friend WithEvents Town As System.Windows.Forms.ColumnHeader
    Friend WithEvents Townindex As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CalculateLabel As System.Windows.Forms.Label
    Friend WithEvents currloc As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
