Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeCraftHelperAndLuxShopLayout()
        Me.ComboBoxJ.Items.AddRange(New Object() {"Adamentite Nugget", "Animal Bone", "Animal Skin", "Asofe", "Charcoal", "Coal", "Enria", "Iron Ore", "Mithril Ore", "Mold Hardener", "Mold Glue", "Mold Lubricant", "Oriharukon Ore", "Silver Nugget", "Stem", "Stone Of Purity", "Suede", "Thons", "Thread", "Varnish", "", "Braided Hemp", "Coarse Bone Powder", "Cokes", "Compound Braid", "Crafted Leather", "Cord", "Durable Metal Plate", "High Grade Suede", "Leather", "Metal Hardener", "Metalic Fiber", "Metalic Thread", "Oriharukon", "Steel", "Synthetic Cokes", "Varnish Of Purity", "", "Arcsmith's Anvil", "Artisans Frame", "Blacksmith's Frame", "Craftsman Mold", "Leolin's Mold", "Maestro Anvil Lock", "Maestro Holder", "Silver Mold", "Steel Mold", "Warsmith's Holder", "Warsmith's Mold"})
        Me.ComboBoxJ.Location = New System.Drawing.Point(9, 284)
        Me.ComboBoxJ.Name = "ComboBoxJ"
        Me.ComboBoxJ.Size = New System.Drawing.Size(111, 21)
        Me.ComboBoxJ.TabIndex = 84
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(382, 261)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(13, 13)
        Me.Label78.TabIndex = 83
        Me.Label78.Text = "a"
        '
        'I5
        '
        Me.I5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.I5.Location = New System.Drawing.Point(320, 258)
        Me.I5.Name = "I5"
        Me.I5.Size = New System.Drawing.Size(62, 20)
        Me.I5.TabIndex = 82
        Me.I5.Text = "0"
        '
        'I4
        '
        Me.I4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.I4.Location = New System.Drawing.Point(274, 258)
        Me.I4.Name = "I4"
        Me.I4.Size = New System.Drawing.Size(40, 20)
        Me.I4.TabIndex = 81
        Me.I4.Text = "0"
        '
        'I3
        '
        Me.I3.Location = New System.Drawing.Point(228, 259)
        Me.I3.Name = "I3"
        Me.I3.Size = New System.Drawing.Size(40, 20)
        Me.I3.TabIndex = 80
        Me.I3.Text = "0"
        '
        'I2
        '
        Me.I2.Location = New System.Drawing.Point(182, 259)
        Me.I2.Name = "I2"
        Me.I2.Size = New System.Drawing.Size(40, 20)
        Me.I2.TabIndex = 79
        Me.I2.Text = "0"
        '
        'I1
        '
        Me.I1.Location = New System.Drawing.Point(136, 258)
        Me.I1.Name = "I1"
        Me.I1.Size = New System.Drawing.Size(40, 20)
        Me.I1.TabIndex = 78
        Me.I1.Text = "0"
        '
        'ComboBoxI
        '
        Me.ComboBoxI.FormattingEnabled = True
        Me.ComboBoxI.Items.AddRange(New Object() {"Adamentite Nugget", "Animal Bone", "Animal Skin", "Asofe", "Charcoal", "Coal", "Enria", "Iron Ore", "Mithril Ore", "Mold Hardener", "Mold Glue", "Mold Lubricant", "Oriharukon Ore", "Silver Nugget", "Stem", "Stone Of Purity", "Suede", "Thons", "Thread", "Varnish", "", "Braided Hemp", "Coarse Bone Powder", "Cokes", "Compound Braid", "Crafted Leather", "Cord", "Durable Metal Plate", "High Grade Suede", "Leather", "Metal Hardener", "Metalic Fiber", "Metalic Thread", "Oriharukon", "Steel", "Synthetic Cokes", "Varnish Of Purity", "", "Arcsmith's Anvil", "Artisans Frame", "Blacksmith's Frame", "Craftsman Mold", "Leolin's Mold", "Maestro Anvil Lock", "Maestro Holder", "Silver Mold", "Steel Mold", "Warsmith's Holder", "Warsmith's Mold"})
        Me.ComboBoxI.Location = New System.Drawing.Point(9, 257)
        Me.ComboBoxI.Name = "ComboBoxI"
        Me.ComboBoxI.Size = New System.Drawing.Size(111, 21)
        Me.ComboBoxI.TabIndex = 77
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(382, 234)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(13, 13)
        Me.Label77.TabIndex = 76
        Me.Label77.Text = "a"
        '
        'H5
        '
        Me.H5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.H5.Location = New System.Drawing.Point(320, 231)
        Me.H5.Name = "H5"
        Me.H5.Size = New System.Drawing.Size(62, 20)
        Me.H5.TabIndex = 75
        Me.H5.Text = "0"
        '
        'H4
        '
        Me.H4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.H4.Location = New System.Drawing.Point(274, 231)
        Me.H4.Name = "H4"
        Me.H4.Size = New System.Drawing.Size(40, 20)
        Me.H4.TabIndex = 74
        Me.H4.Text = "0"
        '
        'H3
        '
        Me.H3.Location = New System.Drawing.Point(228, 232)
        Me.H3.Name = "H3"
        Me.H3.Size = New System.Drawing.Size(40, 20)
        Me.H3.TabIndex = 73
        Me.H3.Text = "0"
        '
        'H2
        '
        Me.H2.Location = New System.Drawing.Point(182, 232)
        Me.H2.Name = "H2"
        Me.H2.Size = New System.Drawing.Size(40, 20)
        Me.H2.TabIndex = 72
        Me.H2.Text = "0"
        '
        'H1
        '
        Me.H1.Location = New System.Drawing.Point(136, 231)
        Me.H1.Name = "H1"
        Me.H1.Size = New System.Drawing.Size(40, 20)
        Me.H1.TabIndex = 71
        Me.H1.Text = "0"
        '
        'ComboBoxH
        '
        Me.ComboBoxH.FormattingEnabled = True
        Me.ComboBoxH.Items.AddRange(New Object() {"Adamentite Nugget", "Animal Bone", "Animal Skin", "Asofe", "Charcoal", "Coal", "Enria", "Iron Ore", "Mithril Ore", "Mold Hardener", "Mold Glue", "Mold Lubricant", "Oriharukon Ore", "Silver Nugget", "Stem", "Stone Of Purity", "Suede", "Thons", "Thread", "Varnish", "", "Braided Hemp", "Coarse Bone Powder", "Cokes", "Compound Braid", "Crafted Leather", "Cord", "Durable Metal Plate", "High Grade Suede", "Leather", "Metal Hardener", "Metalic Fiber", "Metalic Thread", "Oriharukon", "Steel", "Synthetic Cokes", "Varnish Of Purity", "", "Arcsmith's Anvil", "Artisans Frame", "Blacksmith's Frame", "Craftsman Mold", "Leolin's Mold", "Maestro Anvil Lock", "Maestro Holder", "Silver Mold", "Steel Mold", "Warsmith's Holder", "Warsmith's Mold"})
        Me.ComboBoxH.Location = New System.Drawing.Point(9, 230)
        Me.ComboBoxH.Name = "ComboBoxH"
        Me.ComboBoxH.Size = New System.Drawing.Size(111, 21)
        Me.ComboBoxH.TabIndex = 70
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(382, 207)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(13, 13)
        Me.Label76.TabIndex = 69
        Me.Label76.Text = "a"
        '
        'G5
        '
        Me.G5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.G5.Location = New System.Drawing.Point(320, 204)
        Me.G5.Name = "G5"
        Me.G5.Size = New System.Drawing.Size(62, 20)
        Me.G5.TabIndex = 68
        Me.G5.Text = "0"
        '
        'G4
        '
        Me.G4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.G4.Location = New System.Drawing.Point(274, 204)
        Me.G4.Name = "G4"
        Me.G4.Size = New System.Drawing.Size(40, 20)
        Me.G4.TabIndex = 67
        Me.G4.Text = "0"
        '
        'G3
        '
        Me.G3.Location = New System.Drawing.Point(228, 205)
        Me.G3.Name = "G3"
        Me.G3.Size = New System.Drawing.Size(40, 20)
        Me.G3.TabIndex = 66
        Me.G3.Text = "0"
        '
        'G2
        '
        Me.G2.Location = New System.Drawing.Point(182, 205)
        Me.G2.Name = "G2"
        Me.G2.Size = New System.Drawing.Size(40, 20)
        Me.G2.TabIndex = 65
        Me.G2.Text = "0"
        '
        'G1
        '
        Me.G1.Location = New System.Drawing.Point(136, 204)
        Me.G1.Name = "G1"
        Me.G1.Size = New System.Drawing.Size(40, 20)
        Me.G1.TabIndex = 64
        Me.G1.Text = "0"
        '
        'ComboBoxG
        '
        Me.ComboBoxG.FormattingEnabled = True
        Me.ComboBoxG.Items.AddRange(New Object() {"Adamentite Nugget", "Animal Bone", "Animal Skin", "Asofe", "Charcoal", "Coal", "Enria", "Iron Ore", "Mithril Ore", "Mold Hardener", "Mold Glue", "Mold Lubricant", "Oriharukon Ore", "Silver Nugget", "Stem", "Stone Of Purity", "Suede", "Thons", "Thread", "Varnish", "", "Braided Hemp", "Coarse Bone Powder", "Cokes", "Compound Braid", "Crafted Leather", "Cord", "Durable Metal Plate", "High Grade Suede", "Leather", "Metal Hardener", "Metalic Fiber", "Metalic Thread", "Oriharukon", "Steel", "Synthetic Cokes", "Varnish Of Purity", "", "Arcsmith's Anvil", "Artisans Frame", "Blacksmith's Frame", "Craftsman Mold", "Leolin's Mold", "Maestro Anvil Lock", "Maestro Holder", "Silver Mold", "Steel Mold", "Warsmith's Holder", "Warsmith's Mold"})
        Me.ComboBoxG.Location = New System.Drawing.Point(9, 203)
        Me.ComboBoxG.Name = "ComboBoxG"
        Me.ComboBoxG.Size = New System.Drawing.Size(111, 21)
        Me.ComboBoxG.TabIndex = 63
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(382, 180)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(13, 13)
        Me.Label75.TabIndex = 62
        Me.Label75.Text = "a"
        '
        'F5
        '
        Me.F5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.F5.Location = New System.Drawing.Point(320, 177)
        Me.F5.Name = "F5"
        Me.F5.Size = New System.Drawing.Size(62, 20)
        Me.F5.TabIndex = 61
        Me.F5.Text = "0"
        '
        'F4
        '
        Me.F4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.F4.Location = New System.Drawing.Point(274, 177)
        Me.F4.Name = "F4"
        Me.F4.Size = New System.Drawing.Size(40, 20)
        Me.F4.TabIndex = 60
        Me.F4.Text = "0"
        '
        'F3
        '
        Me.F3.Location = New System.Drawing.Point(228, 178)
        Me.F3.Name = "F3"
        Me.F3.Size = New System.Drawing.Size(40, 20)
        Me.F3.TabIndex = 59
        Me.F3.Text = "0"
        '
        'F2
        '
        Me.F2.Location = New System.Drawing.Point(182, 178)
        Me.F2.Name = "F2"
        Me.F2.Size = New System.Drawing.Size(40, 20)
        Me.F2.TabIndex = 58
        Me.F2.Text = "0"
        '
        'F1
        '
        Me.F1.Location = New System.Drawing.Point(136, 177)
        Me.F1.Name = "F1"
        Me.F1.Size = New System.Drawing.Size(40, 20)
        Me.F1.TabIndex = 57
        Me.F1.Text = "0"
        '
        'ComboBoxF
        '
        Me.ComboBoxF.FormattingEnabled = True
        Me.ComboBoxF.Items.AddRange(New Object() {"Adamentite Nugget", "Animal Bone", "Animal Skin", "Asofe", "Charcoal", "Coal", "Enria", "Iron Ore", "Mithril Ore", "Mold Hardener", "Mold Glue", "Mold Lubricant", "Oriharukon Ore", "Silver Nugget", "Stem", "Stone Of Purity", "Suede", "Thons", "Thread", "Varnish", "", "Braided Hemp", "Coarse Bone Powder", "Cokes", "Compound Braid", "Crafted Leather", "Cord", "Durable Metal Plate", "High Grade Suede", "Leather", "Metal Hardener", "Metalic Fiber", "Metalic Thread", "Oriharukon", "Steel", "Synthetic Cokes", "Varnish Of Purity", "", "Arcsmith's Anvil", "Artisans Frame", "Blacksmith's Frame", "Craftsman Mold", "Leolin's Mold", "Maestro Anvil Lock", "Maestro Holder", "Silver Mold", "Steel Mold", "Warsmith's Holder", "Warsmith's Mold"})
        Me.ComboBoxF.Location = New System.Drawing.Point(9, 176)
        Me.ComboBoxF.Name = "ComboBoxF"
        Me.ComboBoxF.Size = New System.Drawing.Size(111, 21)
        Me.ComboBoxF.TabIndex = 56
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(382, 153)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(13, 13)
        Me.Label74.TabIndex = 55
        Me.Label74.Text = "a"
        '
        'E5
        '
        Me.E5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.E5.Location = New System.Drawing.Point(320, 150)
        Me.E5.Name = "E5"
        Me.E5.Size = New System.Drawing.Size(62, 20)
        Me.E5.TabIndex = 54
        Me.E5.Text = "0"
        '
        'E4
        '
        Me.E4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.E4.Location = New System.Drawing.Point(274, 150)
        Me.E4.Name = "E4"
        Me.E4.Size = New System.Drawing.Size(40, 20)
        Me.E4.TabIndex = 53
        Me.E4.Text = "0"
        '
        'E3
        '
        Me.E3.Location = New System.Drawing.Point(228, 151)
        Me.E3.Name = "E3"
        Me.E3.Size = New System.Drawing.Size(40, 20)
        Me.E3.TabIndex = 52
        Me.E3.Text = "0"
        '
        'E2
        '
        Me.E2.Location = New System.Drawing.Point(182, 151)
        Me.E2.Name = "E2"
        Me.E2.Size = New System.Drawing.Size(40, 20)
        Me.E2.TabIndex = 51
        Me.E2.Text = "0"
        '
        'E1
        '
        Me.E1.Location = New System.Drawing.Point(136, 150)
        Me.E1.Name = "E1"
        Me.E1.Size = New System.Drawing.Size(40, 20)
        Me.E1.TabIndex = 50
        Me.E1.Text = "0"
        '
        'ComboBoxE
        '
        Me.ComboBoxE.FormattingEnabled = True
        Me.ComboBoxE.Items.AddRange(New Object() {"Adamentite Nugget", "Animal Bone", "Animal Skin", "Asofe", "Charcoal", "Coal", "Enria", "Iron Ore", "Mithril Ore", "Mold Hardener", "Mold Glue", "Mold Lubricant", "Oriharukon Ore", "Silver Nugget", "Stem", "Stone Of Purity", "Suede", "Thons", "Thread", "Varnish", "", "Braided Hemp", "Coarse Bone Powder", "Cokes", "Compound Braid", "Crafted Leather", "Cord", "Durable Metal Plate", "High Grade Suede", "Leather", "Metal Hardener", "Metalic Fiber", "Metalic Thread", "Oriharukon", "Steel", "Synthetic Cokes", "Varnish Of Purity", "", "Arcsmith's Anvil", "Artisans Frame", "Blacksmith's Frame", "Craftsman Mold", "Leolin's Mold", "Maestro Anvil Lock", "Maestro Holder", "Silver Mold", "Steel Mold", "Warsmith's Holder", "Warsmith's Mold"})
        Me.ComboBoxE.Location = New System.Drawing.Point(9, 149)
        Me.ComboBoxE.Name = "ComboBoxE"
        Me.ComboBoxE.Size = New System.Drawing.Size(111, 21)
        Me.ComboBoxE.TabIndex = 49
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(382, 126)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(13, 13)
        Me.Label73.TabIndex = 48
        Me.Label73.Text = "a"
        '
        'D5
        '
        Me.D5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.D5.Location = New System.Drawing.Point(320, 123)
        Me.D5.Name = "D5"
        Me.D5.Size = New System.Drawing.Size(62, 20)
        Me.D5.TabIndex = 47
        Me.D5.Text = "0"
        '
        'D4
        '
        Me.D4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.D4.Location = New System.Drawing.Point(274, 123)
        Me.D4.Name = "D4"
        Me.D4.Size = New System.Drawing.Size(40, 20)
        Me.D4.TabIndex = 46
        Me.D4.Text = "0"
        '
        'D3
        '
        Me.D3.Location = New System.Drawing.Point(228, 124)
        Me.D3.Name = "D3"
        Me.D3.Size = New System.Drawing.Size(40, 20)
        Me.D3.TabIndex = 45
        Me.D3.Text = "0"
        '
        'D2
        '
        Me.D2.Location = New System.Drawing.Point(182, 124)
        Me.D2.Name = "D2"
        Me.D2.Size = New System.Drawing.Size(40, 20)
        Me.D2.TabIndex = 44
        Me.D2.Text = "0"
        '
        'D1
        '
        Me.D1.Location = New System.Drawing.Point(136, 123)
        Me.D1.Name = "D1"
        Me.D1.Size = New System.Drawing.Size(40, 20)
        Me.D1.TabIndex = 43
        Me.D1.Text = "0"
        '
        'ComboBoxD
        '
        Me.ComboBoxD.FormattingEnabled = True
        Me.ComboBoxD.Items.AddRange(New Object() {"Adamentite Nugget", "Animal Bone", "Animal Skin", "Asofe", "Charcoal", "Coal", "Enria", "Iron Ore", "Mithril Ore", "Mold Hardener", "Mold Glue", "Mold Lubricant", "Oriharukon Ore", "Silver Nugget", "Stem", "Stone Of Purity", "Suede", "Thons", "Thread", "Varnish", "", "Braided Hemp", "Coarse Bone Powder", "Cokes", "Compound Braid", "Crafted Leather", "Cord", "Durable Metal Plate", "High Grade Suede", "Leather", "Metal Hardener", "Metalic Fiber", "Metalic Thread", "Oriharukon", "Steel", "Synthetic Cokes", "Varnish Of Purity", "", "Arcsmith's Anvil", "Artisans Frame", "Blacksmith's Frame", "Craftsman Mold", "Leolin's Mold", "Maestro Anvil Lock", "Maestro Holder", "Silver Mold", "Steel Mold", "Warsmith's Holder", "Warsmith's Mold"})
        Me.ComboBoxD.Location = New System.Drawing.Point(9, 122)
        Me.ComboBoxD.Name = "ComboBoxD"
        Me.ComboBoxD.Size = New System.Drawing.Size(111, 21)
        Me.ComboBoxD.TabIndex = 42
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(382, 99)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(13, 13)
        Me.Label72.TabIndex = 41
        Me.Label72.Text = "a"
        '
        'C5
        '
        Me.C5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.C5.Location = New System.Drawing.Point(320, 96)
        Me.C5.Name = "C5"
        Me.C5.Size = New System.Drawing.Size(62, 20)
        Me.C5.TabIndex = 40
        Me.C5.Text = "0"
        '
        'C4
        '
        Me.C4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.C4.Location = New System.Drawing.Point(274, 96)
        Me.C4.Name = "C4"
        Me.C4.Size = New System.Drawing.Size(40, 20)
        Me.C4.TabIndex = 39
        Me.C4.Text = "0"
        '
        'C3
        '
        Me.C3.Location = New System.Drawing.Point(228, 97)
        Me.C3.Name = "C3"
        Me.C3.Size = New System.Drawing.Size(40, 20)
        Me.C3.TabIndex = 38
        Me.C3.Text = "0"
        '
        'C2
        '
        Me.C2.Location = New System.Drawing.Point(182, 97)
        Me.C2.Name = "C2"
        Me.C2.Size = New System.Drawing.Size(40, 20)
        Me.C2.TabIndex = 37
        Me.C2.Text = "0"
        '
        'C1
        '
        Me.C1.Location = New System.Drawing.Point(136, 96)
        Me.C1.Name = "C1"
        Me.C1.Size = New System.Drawing.Size(40, 20)
        Me.C1.TabIndex = 36
        Me.C1.Text = "0"
        '
        'ComboBoxC
        '
        Me.ComboBoxC.FormattingEnabled = True
        Me.ComboBoxC.Items.AddRange(New Object() {"Adamentite Nugget", "Animal Bone", "Animal Skin", "Asofe", "Charcoal", "Coal", "Enria", "Iron Ore", "Mithril Ore", "Mold Hardener", "Mold Glue", "Mold Lubricant", "Oriharukon Ore", "Silver Nugget", "Stem", "Stone Of Purity", "Suede", "Thons", "Thread", "Varnish", "", "Braided Hemp", "Coarse Bone Powder", "Cokes", "Compound Braid", "Crafted Leather", "Cord", "Durable Metal Plate", "High Grade Suede", "Leather", "Metal Hardener", "Metalic Fiber", "Metalic Thread", "Oriharukon", "Steel", "Synthetic Cokes", "Varnish Of Purity", "", "Arcsmith's Anvil", "Artisans Frame", "Blacksmith's Frame", "Craftsman Mold", "Leolin's Mold", "Maestro Anvil Lock", "Maestro Holder", "Silver Mold", "Steel Mold", "Warsmith's Holder", "Warsmith's Mold"})
        Me.ComboBoxC.Location = New System.Drawing.Point(9, 95)
        Me.ComboBoxC.Name = "ComboBoxC"
        Me.ComboBoxC.Size = New System.Drawing.Size(111, 21)
        Me.ComboBoxC.TabIndex = 35
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(382, 72)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(13, 13)
        Me.Label71.TabIndex = 34
        Me.Label71.Text = "a"
        '
        'B5
        '
        Me.B5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.B5.Location = New System.Drawing.Point(320, 69)
        Me.B5.Name = "B5"
        Me.B5.Size = New System.Drawing.Size(62, 20)
        Me.B5.TabIndex = 33
        Me.B5.Text = "0"
        '
        'B4
        '
        Me.B4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.B4.Location = New System.Drawing.Point(274, 69)
        Me.B4.Name = "B4"
        Me.B4.Size = New System.Drawing.Size(40, 20)
        Me.B4.TabIndex = 32
        Me.B4.Text = "0"
        '
        'B3
        '
        Me.B3.Location = New System.Drawing.Point(228, 70)
        Me.B3.Name = "B3"
        Me.B3.Size = New System.Drawing.Size(40, 20)
        Me.B3.TabIndex = 31
        Me.B3.Text = "0"
        '
        'B2
        '
        Me.B2.Location = New System.Drawing.Point(182, 70)
        Me.B2.Name = "B2"
        Me.B2.Size = New System.Drawing.Size(40, 20)
        Me.B2.TabIndex = 30
        Me.B2.Text = "0"
        '
        'B1
        '
        Me.B1.Location = New System.Drawing.Point(136, 69)
        Me.B1.Name = "B1"
        Me.B1.Size = New System.Drawing.Size(40, 20)
        Me.B1.TabIndex = 29
        Me.B1.Text = "0"
        '
        'ComboBoxB
        '
        Me.ComboBoxB.FormattingEnabled = True
        Me.ComboBoxB.Items.AddRange(New Object() {"Adamentite Nugget", "Animal Bone", "Animal Skin", "Asofe", "Charcoal", "Coal", "Enria", "Iron Ore", "Mithril Ore", "Mold Hardener", "Mold Glue", "Mold Lubricant", "Oriharukon Ore", "Silver Nugget", "Stem", "Stone Of Purity", "Suede", "Thons", "Thread", "Varnish", "", "Braided Hemp", "Coarse Bone Powder", "Cokes", "Compound Braid", "Crafted Leather", "Cord", "Durable Metal Plate", "High Grade Suede", "Leather", "Metal Hardener", "Metalic Fiber", "Metalic Thread", "Oriharukon", "Steel", "Synthetic Cokes", "Varnish Of Purity", "", "Arcsmith's Anvil", "Artisans Frame", "Blacksmith's Frame", "Craftsman Mold", "Leolin's Mold", "Maestro Anvil Lock", "Maestro Holder", "Silver Mold", "Steel Mold", "Warsmith's Holder", "Warsmith's Mold"})
        Me.ComboBoxB.Location = New System.Drawing.Point(9, 68)
        Me.ComboBoxB.Name = "ComboBoxB"
        Me.ComboBoxB.Size = New System.Drawing.Size(111, 21)
        Me.ComboBoxB.TabIndex = 28
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(382, 45)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(13, 13)
        Me.Label70.TabIndex = 27
        Me.Label70.Text = "a"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(332, 26)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(38, 13)
        Me.Label69.TabIndex = 23
        Me.Label69.Text = "T Cost"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A5
        '
        Me.A5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.A5.Location = New System.Drawing.Point(320, 42)
        Me.A5.Name = "A5"
        Me.A5.Size = New System.Drawing.Size(62, 20)
        Me.A5.TabIndex = 22
        Me.A5.Text = "0"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(278, 26)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(33, 13)
        Me.Label68.TabIndex = 21
        Me.Label68.Text = "Need"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A4
        '
        Me.A4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.A4.Location = New System.Drawing.Point(274, 42)
        Me.A4.Name = "A4"
        Me.A4.Size = New System.Drawing.Size(40, 20)
        Me.A4.TabIndex = 20
        Me.A4.Text = "0"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(225, 27)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(46, 13)
        Me.Label67.TabIndex = 19
        Me.Label67.Text = "Cost per"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A3
        '
        Me.A3.Location = New System.Drawing.Point(228, 42)
        Me.A3.Name = "A3"
        Me.A3.Size = New System.Drawing.Size(40, 20)
        Me.A3.TabIndex = 18
        Me.A3.Text = "0"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(187, 28)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(29, 13)
        Me.Label66.TabIndex = 17
        Me.Label66.Text = "Held"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A2
        '
        Me.A2.Location = New System.Drawing.Point(182, 43)
        Me.A2.Name = "A2"
        Me.A2.Size = New System.Drawing.Size(40, 20)
        Me.A2.TabIndex = 16
        Me.A2.Text = "0"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(133, 26)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(45, 13)
        Me.Label65.TabIndex = 15
        Me.Label65.Text = "Needed"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A1
        '
        Me.A1.Location = New System.Drawing.Point(136, 42)
        Me.A1.Name = "A1"
        Me.A1.Size = New System.Drawing.Size(40, 20)
        Me.A1.TabIndex = 14
        Me.A1.Text = "0"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(28, 25)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(44, 13)
        Me.Label26.TabIndex = 13
        Me.Label26.Text = "Material"
        '
        'ComboBoxA
        '
        Me.ComboBoxA.FormattingEnabled = True
        Me.ComboBoxA.Items.AddRange(New Object() {"Adamentite Nugget", "Animal Bone", "Animal Skin", "Asofe", "Charcoal", "Coal", "Enria", "Iron Ore", "Mithril Ore", "Mold Hardener", "Mold Glue", "Mold Lubricant", "Oriharukon Ore", "Silver Nugget", "Stem", "Stone Of Purity", "Suede", "Thons", "Thread", "Varnish", "", "Braided Hemp", "Coarse Bone Powder", "Cokes", "Compound Braid", "Crafted Leather", "Cord", "Durable Metal Plate", "High Grade Suede", "Leather", "Metal Hardener", "Metalic Fiber", "Metalic Thread", "Oriharukon", "Steel", "Synthetic Cokes", "Varnish Of Purity", "", "Arcsmith's Anvil", "Artisans Frame", "Blacksmith's Frame", "Craftsman Mold", "Leolin's Mold", "Maestro Anvil Lock", "Maestro Holder", "Silver Mold", "Steel Mold", "Warsmith's Holder", "Warsmith's Mold"})
        Me.ComboBoxA.Location = New System.Drawing.Point(9, 41)
        Me.ComboBoxA.Name = "ComboBoxA"
        Me.ComboBoxA.Size = New System.Drawing.Size(111, 21)
        Me.ComboBoxA.TabIndex = 12
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox27.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox27.Location = New System.Drawing.Point(6, 6)
        Me.TextBox27.Multiline = True
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(397, 27)
        Me.TextBox27.TabIndex = 14
        Me.TextBox27.Text = "Craft Helper"
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(155, 406)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(123, 23)
        Me.Button11.TabIndex = 121
        Me.Button11.Text = "Hidden Refresh Button"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox15)
        Me.TabPage4.Controls.Add(Me.GroupBox13)
        Me.TabPage4.Controls.Add(Me.GroupBox11)
        Me.TabPage4.Controls.Add(Me.TextBox28)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(409, 552)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Lux Shop"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label55)
        Me.GroupBox15.Controls.Add(Me.Label56)
        Me.GroupBox15.Controls.Add(Me.TextBox36)
        Me.GroupBox15.Controls.Add(Me.Label57)
        Me.GroupBox15.Controls.Add(Me.Label58)
        Me.GroupBox15.Controls.Add(Me.TextBox37)
        Me.GroupBox15.Controls.Add(Me.Label59)
        Me.GroupBox15.Controls.Add(Me.Label60)
        Me.GroupBox15.Controls.Add(Me.TextBox38)
        Me.GroupBox15.Controls.Add(Me.Label61)
        Me.GroupBox15.Controls.Add(Me.TextBox39)
        Me.GroupBox15.Controls.Add(Me.Label62)
        Me.GroupBox15.Controls.Add(Me.Label63)
        Me.GroupBox15.Controls.Add(Me.TextBox40)
        Me.GroupBox15.Controls.Add(Me.Label64)
        Me.GroupBox15.Controls.Add(Me.TextBox41)
        Me.GroupBox15.Location = New System.Drawing.Point(6, 321)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(397, 207)
        Me.GroupBox15.TabIndex = 17
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Result"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(238, 175)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(13, 13)
        Me.Label55.TabIndex = 42
        Me.Label55.Text = "a"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(6, 175)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(55, 13)
        Me.Label56.TabIndex = 41
        Me.Label56.Text = "Total Cost"
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox36.Location = New System.Drawing.Point(177, 172)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(59, 20)
        Me.TextBox36.TabIndex = 40
        Me.TextBox36.Text = "0"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(238, 149)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(13, 13)
        Me.Label57.TabIndex = 39
        Me.Label57.Text = "a"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(6, 149)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(70, 13)
        Me.Label58.TabIndex = 38
        Me.Label58.Text = "Cost Per Item"
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox37.Location = New System.Drawing.Point(177, 146)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(59, 20)
        Me.TextBox37.TabIndex = 37
        Me.TextBox37.Text = "0"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(238, 113)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(13, 13)
        Me.Label59.TabIndex = 36
        Me.Label59.Text = "a"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(6, 113)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(89, 13)
        Me.Label60.TabIndex = 35
        Me.Label60.Text = "Total Crystal Cost"
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox38.Location = New System.Drawing.Point(177, 110)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(59, 20)
        Me.TextBox38.TabIndex = 34
        Me.TextBox38.Text = "0"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(6, 87)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(107, 13)
        Me.Label61.TabIndex = 32
        Me.Label61.Text = "Total Crystal Quantity"
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox39.Location = New System.Drawing.Point(177, 84)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(59, 20)
        Me.TextBox39.TabIndex = 31
        Me.TextBox39.Text = "0"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(238, 51)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(13, 13)
        Me.Label62.TabIndex = 30
        Me.Label62.Text = "a"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(6, 51)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(89, 13)
        Me.Label63.TabIndex = 29
        Me.Label63.Text = "Total Crystal Cost"
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox40.Location = New System.Drawing.Point(177, 48)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(59, 20)
        Me.TextBox40.TabIndex = 28
        Me.TextBox40.Text = "0"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(6, 25)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(107, 13)
        Me.Label64.TabIndex = 26
        Me.Label64.Text = "Total Crystal Quantity"
        '
        'TextBox41
        '
        Me.TextBox41.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox41.Location = New System.Drawing.Point(177, 22)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(59, 20)
        Me.TextBox41.TabIndex = 25
        Me.TextBox41.Text = "0"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Button10)
        Me.GroupBox13.Controls.Add(Me.GroupBox14)
        Me.GroupBox13.Controls.Add(Me.Label48)
        Me.GroupBox13.Controls.Add(Me.LSQ2)
        Me.GroupBox13.Controls.Add(Me.Label50)
        Me.GroupBox13.Controls.Add(Me.LS4thCrystalCostTXT)
        Me.GroupBox13.Controls.Add(Me.LS4thCrystalCost)
        Me.GroupBox13.Controls.Add(Me.Label52)
        Me.GroupBox13.Controls.Add(Me.LS3rdCrystalCostTXT)
        Me.GroupBox13.Controls.Add(Me.LS3rdCrystalCost)
        Me.GroupBox13.Controls.Add(Me.Label54)
        Me.GroupBox13.Controls.Add(Me.LSsoulcrystals)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(6, 180)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(397, 135)
        Me.GroupBox13.TabIndex = 16
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Soul Crystals"
        '
        'Button10
        '
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.Location = New System.Drawing.Point(316, 98)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(64, 23)
        Me.Button10.TabIndex = 34
        Me.Button10.Text = "Calculate"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Location = New System.Drawing.Point(219, 48)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(78, 73)
        Me.GroupBox14.TabIndex = 32
        Me.GroupBox14.TabStop = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(6, 104)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(46, 13)
        Me.Label48.TabIndex = 31
        Me.Label48.Text = "Quantity"
        '
        'LSQ2
        '
        Me.LSQ2.Location = New System.Drawing.Point(120, 101)
        Me.LSQ2.Name = "LSQ2"
        Me.LSQ2.Size = New System.Drawing.Size(59, 20)
        Me.LSQ2.TabIndex = 30
        Me.LSQ2.Text = "0"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(180, 78)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(13, 13)
        Me.Label50.TabIndex = 29
        Me.Label50.Text = "a"
        '
        'LS4thCrystalCostTXT
        '
        Me.LS4thCrystalCostTXT.AutoSize = True
        Me.LS4thCrystalCostTXT.Location = New System.Drawing.Point(6, 78)
        Me.LS4thCrystalCostTXT.Name = "LS4thCrystalCostTXT"
        Me.LS4thCrystalCostTXT.Size = New System.Drawing.Size(67, 13)
        Me.LS4thCrystalCostTXT.TabIndex = 28
        Me.LS4thCrystalCostTXT.Text = "Crystals Cost"
        '
        'LS4thCrystalCost
        '
        Me.LS4thCrystalCost.Location = New System.Drawing.Point(120, 75)
        Me.LS4thCrystalCost.Name = "LS4thCrystalCost"
        Me.LS4thCrystalCost.Size = New System.Drawing.Size(59, 20)
        Me.LS4thCrystalCost.TabIndex = 27
        Me.LS4thCrystalCost.Text = "0"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(180, 52)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(13, 13)
        Me.Label52.TabIndex = 26
        Me.Label52.Text = "a"
        '
        'LS3rdCrystalCostTXT
        '
        Me.LS3rdCrystalCostTXT.AutoSize = True
        Me.LS3rdCrystalCostTXT.Location = New System.Drawing.Point(6, 52)
        Me.LS3rdCrystalCostTXT.Name = "LS3rdCrystalCostTXT"
        Me.LS3rdCrystalCostTXT.Size = New System.Drawing.Size(67, 13)
        Me.LS3rdCrystalCostTXT.TabIndex = 25
        Me.LS3rdCrystalCostTXT.Text = "Crystals Cost"
        '
        'LS3rdCrystalCost
        '
        Me.LS3rdCrystalCost.Location = New System.Drawing.Point(120, 49)
        Me.LS3rdCrystalCost.Name = "LS3rdCrystalCost"
        Me.LS3rdCrystalCost.Size = New System.Drawing.Size(59, 20)
        Me.LS3rdCrystalCost.TabIndex = 24
        Me.LS3rdCrystalCost.Text = "0"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(6, 25)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(66, 13)
        Me.Label54.TabIndex = 13
        Me.Label54.Text = "Choose Item"
        '
        'LSsoulcrystals
        '
        Me.LSsoulcrystals.FormattingEnabled = True
        Me.LSsoulcrystals.Items.AddRange(New Object() {"Green lvl (7)", "Green lvl (8)", "Green lvl (9)", "Green lvl (10)", "Red lvl (7)", "Red lvl (8)", "Red lvl (9)", "Red lvl (10)", "Blue lvl (7)", "Blue lvl (8)", "Blue lvl (9)", "Blue lvl (10)"})
        Me.LSsoulcrystals.Location = New System.Drawing.Point(120, 22)
        Me.LSsoulcrystals.Name = "LSsoulcrystals"
        Me.LSsoulcrystals.Size = New System.Drawing.Size(177, 21)
        Me.LSsoulcrystals.TabIndex = 12
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Button9)
        Me.GroupBox11.Controls.Add(Me.GroupBox12)
        Me.GroupBox11.Controls.Add(Me.Label49)
        Me.GroupBox11.Controls.Add(Me.LSQ1)
        Me.GroupBox11.Controls.Add(Me.Label45)
        Me.GroupBox11.Controls.Add(Me.LS2ndCrystalCostTXT)
        Me.GroupBox11.Controls.Add(Me.LS2ndCrystalCost)
        Me.GroupBox11.Controls.Add(Me.Label43)
        Me.GroupBox11.Controls.Add(Me.LS1stCrystalCostTXT)
        Me.GroupBox11.Controls.Add(Me.LS1stCrystalCost)
        Me.GroupBox11.Controls.Add(Me.Label30)
        Me.GroupBox11.Controls.Add(Me.LSweaponANDarmour)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 39)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(397, 135)
        Me.GroupBox11.TabIndex = 15
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Weapons and Armour"
        '
        'Button9
        '
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.Location = New System.Drawing.Point(316, 99)
        Me.Button9.Name = "Button9"
    End Sub
End Class
