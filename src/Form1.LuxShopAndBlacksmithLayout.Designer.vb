Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeLuxShopAndBlacksmithLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button9.Size = New System.Drawing.Size(64, 23)
        Me.Button9.TabIndex = 33
        Me.Button9.Text = "Calculate"
        Me.Button9.UseVisualStyleBackColor = True
        Me.GroupBox12.Location = New System.Drawing.Point(219, 48)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(78, 73)
        Me.GroupBox12.TabIndex = 32
        Me.GroupBox12.TabStop = False
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(6, 104)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(46, 13)
        Me.Label49.TabIndex = 31
        Me.Label49.Text = "Quantity"
        Me.LSQ1.Location = New System.Drawing.Point(120, 101)
        Me.LSQ1.Name = "LSQ1"
        Me.LSQ1.Size = New System.Drawing.Size(59, 20)
        Me.LSQ1.TabIndex = 30
        Me.LSQ1.Text = "0"
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(180, 78)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(13, 13)
        Me.Label45.TabIndex = 29
        Me.Label45.Text = "a"
        Me.LS2ndCrystalCostTXT.AutoSize = True
        Me.LS2ndCrystalCostTXT.Location = New System.Drawing.Point(6, 78)
        Me.LS2ndCrystalCostTXT.Name = "LS2ndCrystalCostTXT"
        Me.LS2ndCrystalCostTXT.Size = New System.Drawing.Size(62, 13)
        Me.LS2ndCrystalCostTXT.TabIndex = 28
        Me.LS2ndCrystalCostTXT.Text = "Crystal Cost"
        Me.LS2ndCrystalCost.Location = New System.Drawing.Point(120, 75)
        Me.LS2ndCrystalCost.Name = "LS2ndCrystalCost"
        Me.LS2ndCrystalCost.Size = New System.Drawing.Size(59, 20)
        Me.LS2ndCrystalCost.TabIndex = 27
        Me.LS2ndCrystalCost.Text = "0"
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(180, 52)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(13, 13)
        Me.Label43.TabIndex = 26
        Me.Label43.Text = "a"
        Me.LS1stCrystalCostTXT.AutoSize = True
        Me.LS1stCrystalCostTXT.Location = New System.Drawing.Point(6, 52)
        Me.LS1stCrystalCostTXT.Name = "LS1stCrystalCostTXT"
        Me.LS1stCrystalCostTXT.Size = New System.Drawing.Size(62, 13)
        Me.LS1stCrystalCostTXT.TabIndex = 25
        Me.LS1stCrystalCostTXT.Text = "Crystal Cost"
        Me.LS1stCrystalCost.Location = New System.Drawing.Point(120, 49)
        Me.LS1stCrystalCost.Name = "LS1stCrystalCost"
        Me.LS1stCrystalCost.Size = New System.Drawing.Size(59, 20)
        Me.LS1stCrystalCost.TabIndex = 24
        Me.LS1stCrystalCost.Text = "0"
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 25)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(66, 13)
        Me.Label30.TabIndex = 13
        Me.Label30.Text = "Choose Item"
        Me.LSweaponANDarmour.FormattingEnabled = True
        Me.LSweaponANDarmour.Items.AddRange(New Object() {"Akat Long Bow", "Aquastone Necklace", "Aquastone Ring", "Chain Boots", "Chain Gaters", "Chain Mail Shirt", "Chakram", "Composite Armour", "Composite Boots", "Crystal Staff", "Crystalized Ice Bow", "Cursed Dagger", "Dark Screamer", "Demon's Stockings", "Demon's Tunic", "Earring of Binding", "Eldrake", "Fist Blade", "Flamberge", "Karmian Stockings", "Karmian Tunic", "Mithril Gauntlets", "Mithril Shirt", "Moonstone Earring", "Necklace of Mermaid", "Orcish Glaive", "Poleaxe", "Reinforced Mithril Gloves", "Ring of Ages", "Sage's Staff", "Silver Axe", "Stormbringer", "Sword of Delusion", "Tempered Mithril Gaters", "Theca Leather Armour", "Theca Leather Gaiters", "Tower Shield", "War Axe"})
        Me.LSweaponANDarmour.Location = New System.Drawing.Point(120, 22)
        Me.LSweaponANDarmour.Name = "LSweaponANDarmour"
        Me.LSweaponANDarmour.Size = New System.Drawing.Size(177, 21)
        Me.LSweaponANDarmour.TabIndex = 12
        Me.TextBox28.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox28.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox28.Location = New System.Drawing.Point(6, 6)
        Me.TextBox28.Multiline = True
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(397, 27)
        Me.TextBox28.TabIndex = 14
        Me.TextBox28.Text = "Luxury Shop"
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TabPage3.Controls.Add(Me.GroupBox19)
        Me.TabPage3.Controls.Add(Me.GroupBox18)
        Me.TabPage3.Controls.Add(Me.GroupBox9)
        Me.TabPage3.Controls.Add(Me.TextBox30)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(409, 552)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Blacksmith"
        Me.TabPage3.UseVisualStyleBackColor = True
        Me.GroupBox19.Controls.Add(Me.Label100)
        Me.GroupBox19.Controls.Add(Me.AAEtotal)
        Me.GroupBox19.Controls.Add(Me.AAEButton)
        Me.GroupBox19.Controls.Add(Me.AAEred)
        Me.GroupBox19.Controls.Add(Me.Label99)
        Me.GroupBox19.Controls.Add(Me.AAEgreen)
        Me.GroupBox19.Controls.Add(Me.Label97)
        Me.GroupBox19.Controls.Add(Me.AAEblue)
        Me.GroupBox19.Controls.Add(Me.Label98)
        Me.GroupBox19.Location = New System.Drawing.Point(6, 395)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(397, 111)
        Me.GroupBox19.TabIndex = 15
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Ancient Adena Exchange"
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(335, 52)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(19, 13)
        Me.Label100.TabIndex = 35
        Me.Label100.Text = "aa"
        Me.AAEtotal.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.AAEtotal.Location = New System.Drawing.Point(261, 48)
        Me.AAEtotal.Name = "AAEtotal"
        Me.AAEtotal.Size = New System.Drawing.Size(74, 20)
        Me.AAEtotal.TabIndex = 22
        Me.AAEtotal.Text = "0"
        Me.AAEButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AAEButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AAEButton.Location = New System.Drawing.Point(207, 46)
        Me.AAEButton.Name = "AAEButton"
        Me.AAEButton.Size = New System.Drawing.Size(48, 24)
        Me.AAEButton.TabIndex = 21
        Me.AAEButton.Text = ">>>"
        Me.AAEButton.UseVisualStyleBackColor = True
        Me.AAEred.Location = New System.Drawing.Point(142, 74)
        Me.AAEred.Name = "AAEred"
        Me.AAEred.Size = New System.Drawing.Size(59, 20)
        Me.AAEred.TabIndex = 20
        Me.AAEred.Text = "0"
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(6, 77)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(87, 13)
        Me.Label99.TabIndex = 19
        Me.Label99.Text = "Red Seal Stones"
        Me.AAEgreen.Location = New System.Drawing.Point(142, 48)
        Me.AAEgreen.Name = "AAEgreen"
        Me.AAEgreen.Size = New System.Drawing.Size(59, 20)
        Me.AAEgreen.TabIndex = 18
        Me.AAEgreen.Text = "0"
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(6, 51)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(96, 13)
        Me.Label97.TabIndex = 17
        Me.Label97.Text = "Green Seal Stones"
        Me.AAEblue.Location = New System.Drawing.Point(142, 22)
        Me.AAEblue.Name = "AAEblue"
        Me.AAEblue.Size = New System.Drawing.Size(59, 20)
        Me.AAEblue.TabIndex = 16
        Me.AAEblue.Text = "0"
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(6, 25)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(88, 13)
        Me.Label98.TabIndex = 15
        Me.Label98.Text = "Blue Seal Stones"
        Me.GroupBox18.Controls.Add(Me.Label92)
        Me.GroupBox18.Controls.Add(Me.BMexchangeresult)
        Me.GroupBox18.Controls.Add(Me.Label91)
        Me.GroupBox18.Controls.Add(Me.BMitemexchange)
        Me.GroupBox18.Enabled = False
        Me.GroupBox18.Location = New System.Drawing.Point(6, 239)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(397, 150)
        Me.GroupBox18.TabIndex = 14
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Weapon Exchange"
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(6, 64)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(78, 13)
        Me.Label92.TabIndex = 17
        Me.Label92.Text = "Available Items"
        Me.BMexchangeresult.FormattingEnabled = True
        Me.BMexchangeresult.Location = New System.Drawing.Point(145, 64)
        Me.BMexchangeresult.Name = "BMexchangeresult"
        Me.BMexchangeresult.Size = New System.Drawing.Size(231, 69)
        Me.BMexchangeresult.TabIndex = 16
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(6, 25)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(133, 13)
        Me.Label91.TabIndex = 15
        Me.Label91.Text = "Choose Item To Exchange"
        Me.BMitemexchange.FormattingEnabled = True
        Me.BMitemexchange.Items.AddRange(New Object() {"ADD FILTER WEAPON HERE"})
        Me.BMitemexchange.Location = New System.Drawing.Point(145, 22)
        Me.BMitemexchange.Name = "BMitemexchange"
        Me.BMitemexchange.Size = New System.Drawing.Size(231, 21)
        Me.BMitemexchange.TabIndex = 14
        Me.GroupBox9.Controls.Add(Me.Label90)
        Me.GroupBox9.Controls.Add(Me.Label89)
        Me.GroupBox9.Controls.Add(Me.BMtotalcost)
        Me.GroupBox9.Controls.Add(Me.Label88)
        Me.GroupBox9.Controls.Add(Me.BMtotalaaneeded)
        Me.GroupBox9.Controls.Add(Me.Label87)
        Me.GroupBox9.Controls.Add(Me.BMquantity)
        Me.GroupBox9.Controls.Add(Me.Label84)
        Me.GroupBox9.Controls.Add(Me.Label85)
        Me.GroupBox9.Controls.Add(Me.BMaacost)
        Me.GroupBox9.Controls.Add(Me.GroupBox17)
        Me.GroupBox9.Controls.Add(Me.Label46)
        Me.GroupBox9.Controls.Add(Me.BMitem)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 39)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(397, 194)
        Me.GroupBox9.TabIndex = 13
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Unsealing Armour and Jewels"
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(236, 162)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(13, 13)
        Me.Label90.TabIndex = 34
        Me.Label90.Text = "a"
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(6, 161)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(55, 13)
        Me.Label89.TabIndex = 33
        Me.Label89.Text = "Total Cost"
        Me.BMtotalcost.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BMtotalcost.Location = New System.Drawing.Point(177, 158)
        Me.BMtotalcost.Name = "BMtotalcost"
        Me.BMtotalcost.Size = New System.Drawing.Size(59, 20)
        Me.BMtotalcost.TabIndex = 32
        Me.BMtotalcost.Text = "0"
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(6, 135)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(140, 13)
        Me.Label88.TabIndex = 31
        Me.Label88.Text = "Total Anciet Adena Quantity"
        Me.BMtotalaaneeded.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BMtotalaaneeded.Location = New System.Drawing.Point(177, 132)
        Me.BMtotalaaneeded.Name = "BMtotalaaneeded"
        Me.BMtotalaaneeded.Size = New System.Drawing.Size(59, 20)
        Me.BMtotalaaneeded.TabIndex = 30
        Me.BMtotalaaneeded.Text = "0"
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(6, 78)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(46, 13)
        Me.Label87.TabIndex = 28
        Me.Label87.Text = "Quantity"
        Me.BMquantity.Location = New System.Drawing.Point(120, 75)
        Me.BMquantity.Name = "BMquantity"
        Me.BMquantity.Size = New System.Drawing.Size(59, 20)
        Me.BMquantity.TabIndex = 27
        Me.BMquantity.Text = "1"
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(180, 52)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(13, 13)
        Me.Label84.TabIndex = 26
        Me.Label84.Text = "a"
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(6, 52)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(101, 13)
        Me.Label85.TabIndex = 25
        Me.Label85.Text = "Ancient Adena Cost"
        Me.BMaacost.Location = New System.Drawing.Point(120, 49)
        Me.BMaacost.Name = "BMaacost"
        Me.BMaacost.Size = New System.Drawing.Size(59, 20)
        Me.BMaacost.TabIndex = 24
        Me.BMaacost.Text = "2"
        Me.GroupBox17.Controls.Add(Me.PHOring)
        Me.GroupBox17.Controls.Add(Me.PHOear)
        Me.GroupBox17.Controls.Add(Me.PHOneck)
        Me.GroupBox17.Controls.Add(Me.MAJring)
        Me.GroupBox17.Controls.Add(Me.MAJear)
        Me.GroupBox17.Controls.Add(Me.MAJneck)
        Me.GroupBox17.Controls.Add(Me.TATring)
        Me.GroupBox17.Controls.Add(Me.TATear)
        Me.GroupBox17.Controls.Add(Me.TATneck)
        Me.GroupBox17.Controls.Add(Me.TALboots)
        Me.GroupBox17.Controls.Add(Me.TALgloves)
        Me.GroupBox17.Controls.Add(Me.TALhelm)
        Me.GroupBox17.Controls.Add(Me.TALstockings)
        Me.GroupBox17.Controls.Add(Me.TALtunic)
        Me.GroupBox17.Controls.Add(Me.TALleather)
        Me.GroupBox17.Controls.Add(Me.TALarmour)
        Me.GroupBox17.Controls.Add(Me.DCboots)
        Me.GroupBox17.Controls.Add(Me.DCgloves)
        Me.GroupBox17.Controls.Add(Me.DChelm)
        Me.GroupBox17.Controls.Add(Me.DCshield)
        Me.GroupBox17.Controls.Add(Me.DCrobe)
        Me.GroupBox17.Controls.Add(Me.DCleggings)
        Me.GroupBox17.Controls.Add(Me.DCleather)
        Me.GroupBox17.Controls.Add(Me.DCgaiters)
        Me.GroupBox17.Controls.Add(Me.DCbreast)
        Me.GroupBox17.Controls.Add(Me.NMboots)
        Me.GroupBox17.Controls.Add(Me.NMgloves)
        Me.GroupBox17.Controls.Add(Me.NMhelm)
        Me.GroupBox17.Controls.Add(Me.NMshield)
        Me.GroupBox17.Controls.Add(Me.NMrobe)
        Me.GroupBox17.Controls.Add(Me.NMleather)
        Me.GroupBox17.Controls.Add(Me.NMarmour)
        Me.GroupBox17.Controls.Add(Me.MAJarmour)
        Me.GroupBox17.Controls.Add(Me.MAJboots)
        Me.GroupBox17.Controls.Add(Me.MAJgloves)
        Me.GroupBox17.Controls.Add(Me.MAJhelm)
        Me.GroupBox17.Controls.Add(Me.MAJrobe)
        Me.GroupBox17.Controls.Add(Me.MAJleather)
        Me.GroupBox17.Controls.Add(Me.AMJarmour)
        Me.GroupBox17.Controls.Add(Me.ARCANAboots)
        Me.GroupBox17.Controls.Add(Me.ARCANAgloves)
        Me.GroupBox17.Controls.Add(Me.ARCANAhelm)
        Me.GroupBox17.Controls.Add(Me.ARCANArobe)
        Me.GroupBox17.Controls.Add(Me.DRACboots)
        Me.GroupBox17.Controls.Add(Me.DRACgloves)
        Me.GroupBox17.Controls.Add(Me.DRAChelm)
        Me.GroupBox17.Controls.Add(Me.DRACleather)
        Me.GroupBox17.Controls.Add(Me.ICshield)
        Me.GroupBox17.Controls.Add(Me.ICboots)
        Me.GroupBox17.Controls.Add(Me.ICgloves)
        Me.GroupBox17.Controls.Add(Me.IChelm)
        Me.GroupBox17.Controls.Add(Me.ICgaiters)
        Me.GroupBox17.Controls.Add(Me.ICbreast)
        Me.GroupBox17.Location = New System.Drawing.Point(219, 49)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(78, 73)
        Me.GroupBox17.TabIndex = 23
        Me.GroupBox17.TabStop = False
        Me.PHOring.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PHOring.Image = CType(resources.GetObject("PHOring.Image"), System.Drawing.Image)
        Me.PHOring.Location = New System.Drawing.Point(22, 23)
        Me.PHOring.Name = "PHOring"
        Me.PHOring.Size = New System.Drawing.Size(34, 34)
        Me.PHOring.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PHOring.TabIndex = 82
        Me.PHOring.TabStop = False
        Me.PHOring.Visible = False
        Me.PHOear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PHOear.Image = CType(resources.GetObject("PHOear.Image"), System.Drawing.Image)
        Me.PHOear.Location = New System.Drawing.Point(22, 23)
        Me.PHOear.Name = "PHOear"
        Me.PHOear.Size = New System.Drawing.Size(34, 34)
        Me.PHOear.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PHOear.TabIndex = 81
        Me.PHOear.TabStop = False
        Me.PHOear.Visible = False
        Me.PHOneck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PHOneck.Image = CType(resources.GetObject("PHOneck.Image"), System.Drawing.Image)
        Me.PHOneck.Location = New System.Drawing.Point(22, 23)
        Me.PHOneck.Name = "PHOneck"
        Me.PHOneck.Size = New System.Drawing.Size(34, 34)
        Me.PHOneck.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PHOneck.TabIndex = 80
        Me.PHOneck.TabStop = False
        Me.PHOneck.Visible = False
        Me.MAJring.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MAJring.Image = CType(resources.GetObject("MAJring.Image"), System.Drawing.Image)
        Me.MAJring.Location = New System.Drawing.Point(22, 23)
        Me.MAJring.Name = "MAJring"
        Me.MAJring.Size = New System.Drawing.Size(34, 34)
        Me.MAJring.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MAJring.TabIndex = 79
        Me.MAJring.TabStop = False
        Me.MAJring.Visible = False
        Me.MAJear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MAJear.Image = CType(resources.GetObject("MAJear.Image"), System.Drawing.Image)
        Me.MAJear.Location = New System.Drawing.Point(22, 23)
        Me.MAJear.Name = "MAJear"
        Me.MAJear.Size = New System.Drawing.Size(34, 34)
        Me.MAJear.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MAJear.TabIndex = 78
        Me.MAJear.TabStop = False
        Me.MAJear.Visible = False
        Me.MAJneck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MAJneck.Image = CType(resources.GetObject("MAJneck.Image"), System.Drawing.Image)
        Me.MAJneck.Location = New System.Drawing.Point(22, 23)
        Me.MAJneck.Name = "MAJneck"
        Me.MAJneck.Size = New System.Drawing.Size(34, 34)
        Me.MAJneck.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MAJneck.TabIndex = 77
        Me.MAJneck.TabStop = False
        Me.MAJneck.Visible = False
        Me.TATring.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TATring.Image = CType(resources.GetObject("TATring.Image"), System.Drawing.Image)
        Me.TATring.Location = New System.Drawing.Point(22, 23)
        Me.TATring.Name = "TATring"
        Me.TATring.Size = New System.Drawing.Size(34, 34)
        Me.TATring.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.TATring.TabIndex = 76
        Me.TATring.TabStop = False
        Me.TATring.Visible = False
        Me.TATear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TATear.Image = CType(resources.GetObject("TATear.Image"), System.Drawing.Image)
        Me.TATear.Location = New System.Drawing.Point(22, 23)
        Me.TATear.Name = "TATear"
        Me.TATear.Size = New System.Drawing.Size(34, 34)
        Me.TATear.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.TATear.TabIndex = 75
        Me.TATear.TabStop = False
        Me.TATear.Visible = False
        Me.TATneck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TATneck.Image = CType(resources.GetObject("TATneck.Image"), System.Drawing.Image)
        Me.TATneck.Location = New System.Drawing.Point(22, 23)
        Me.TATneck.Name = "TATneck"
        Me.TATneck.Size = New System.Drawing.Size(34, 34)
        Me.TATneck.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.TATneck.TabIndex = 74
        Me.TATneck.TabStop = False
        Me.TATneck.Visible = False
        Me.TALboots.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TALboots.Image = CType(resources.GetObject("TALboots.Image"), System.Drawing.Image)
        Me.TALboots.Location = New System.Drawing.Point(22, 23)
        Me.TALboots.Name = "TALboots"
        Me.TALboots.Size = New System.Drawing.Size(34, 34)
        Me.TALboots.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.TALboots.TabIndex = 73
        Me.TALboots.TabStop = False
        Me.TALboots.Visible = False
        Me.TALgloves.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TALgloves.Image = CType(resources.GetObject("TALgloves.Image"), System.Drawing.Image)
        Me.TALgloves.Location = New System.Drawing.Point(22, 23)
        Me.TALgloves.Name = "TALgloves"
        Me.TALgloves.Size = New System.Drawing.Size(34, 34)
        Me.TALgloves.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.TALgloves.TabIndex = 72
        Me.TALgloves.TabStop = False
        Me.TALgloves.Visible = False
        Me.TALhelm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TALhelm.Image = CType(resources.GetObject("TALhelm.Image"), System.Drawing.Image)
        Me.TALhelm.Location = New System.Drawing.Point(22, 23)
        Me.TALhelm.Name = "TALhelm"
        Me.TALhelm.Size = New System.Drawing.Size(34, 34)
        Me.TALhelm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.TALhelm.TabIndex = 71
        Me.TALhelm.TabStop = False
        Me.TALhelm.Visible = False
        Me.TALstockings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TALstockings.Image = CType(resources.GetObject("TALstockings.Image"), System.Drawing.Image)
        Me.TALstockings.Location = New System.Drawing.Point(22, 23)
        Me.TALstockings.Name = "TALstockings"
        Me.TALstockings.Size = New System.Drawing.Size(34, 34)
        Me.TALstockings.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.TALstockings.TabIndex = 70
        Me.TALstockings.TabStop = False
        Me.TALstockings.Visible = False
        Me.TALtunic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TALtunic.Image = CType(resources.GetObject("TALtunic.Image"), System.Drawing.Image)
        Me.TALtunic.Location = New System.Drawing.Point(22, 23)
        Me.TALtunic.Name = "TALtunic"
        Me.TALtunic.Size = New System.Drawing.Size(34, 34)
        Me.TALtunic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.TALtunic.TabIndex = 69
        Me.TALtunic.TabStop = False
        Me.TALtunic.Visible = False
        Me.TALleather.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TALleather.Image = CType(resources.GetObject("TALleather.Image"), System.Drawing.Image)
        Me.TALleather.Location = New System.Drawing.Point(22, 23)
        Me.TALleather.Name = "TALleather"
        Me.TALleather.Size = New System.Drawing.Size(34, 34)
        Me.TALleather.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.TALleather.TabIndex = 68
        Me.TALleather.TabStop = False
        Me.TALleather.Visible = False
        Me.TALarmour.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TALarmour.Image = CType(resources.GetObject("TALarmour.Image"), System.Drawing.Image)
        Me.TALarmour.Location = New System.Drawing.Point(22, 23)
        Me.TALarmour.Name = "TALarmour"
        Me.TALarmour.Size = New System.Drawing.Size(34, 34)
        Me.TALarmour.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.TALarmour.TabIndex = 67
        Me.TALarmour.TabStop = False
        Me.TALarmour.Visible = False
        Me.DCboots.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DCboots.Image = CType(resources.GetObject("DCboots.Image"), System.Drawing.Image)
        Me.DCboots.Location = New System.Drawing.Point(22, 23)
        Me.DCboots.Name = "DCboots"
        Me.DCboots.Size = New System.Drawing.Size(34, 34)
        Me.DCboots.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.DCboots.TabIndex = 66
        Me.DCboots.TabStop = False
        Me.DCboots.Visible = False
        Me.DCgloves.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DCgloves.Image = CType(resources.GetObject("DCgloves.Image"), System.Drawing.Image)
        Me.DCgloves.Location = New System.Drawing.Point(22, 23)
        Me.DCgloves.Name = "DCgloves"
        Me.DCgloves.Size = New System.Drawing.Size(34, 34)
        Me.DCgloves.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.DCgloves.TabIndex = 65
        Me.DCgloves.TabStop = False
        Me.DCgloves.Visible = False
        Me.DChelm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DChelm.Image = CType(resources.GetObject("DChelm.Image"), System.Drawing.Image)
        Me.DChelm.Location = New System.Drawing.Point(22, 23)
        Me.DChelm.Name = "DChelm"
        Me.DChelm.Size = New System.Drawing.Size(34, 34)
        Me.DChelm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.DChelm.TabIndex = 64
        Me.DChelm.TabStop = False
        Me.DChelm.Visible = False
        Me.DCshield.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DCshield.Image = CType(resources.GetObject("DCshield.Image"), System.Drawing.Image)
        Me.DCshield.Location = New System.Drawing.Point(22, 23)
        Me.DCshield.Name = "DCshield"
        Me.DCshield.Size = New System.Drawing.Size(34, 34)
        Me.DCshield.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.DCshield.TabIndex = 63
        Me.DCshield.TabStop = False
        Me.DCshield.Visible = False
        Me.DCrobe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DCrobe.Image = CType(resources.GetObject("DCrobe.Image"), System.Drawing.Image)
        Me.DCrobe.Location = New System.Drawing.Point(22, 23)
        Me.DCrobe.Name = "DCrobe"
        Me.DCrobe.Size = New System.Drawing.Size(34, 34)
        Me.DCrobe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.DCrobe.TabIndex = 62
        Me.DCrobe.TabStop = False
        Me.DCrobe.Visible = False
        Me.DCleggings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DCleggings.Image = CType(resources.GetObject("DCleggings.Image"), System.Drawing.Image)
        Me.DCleggings.Location = New System.Drawing.Point(22, 23)
        Me.DCleggings.Name = "DCleggings"
        Me.DCleggings.Size = New System.Drawing.Size(34, 34)
        Me.DCleggings.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.DCleggings.TabIndex = 61
        Me.DCleggings.TabStop = False
        Me.DCleggings.Visible = False
        Me.DCleather.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DCleather.Image = CType(resources.GetObject("DCleather.Image"), System.Drawing.Image)
        Me.DCleather.Location = New System.Drawing.Point(22, 23)
        Me.DCleather.Name = "DCleather"
        Me.DCleather.Size = New System.Drawing.Size(34, 34)
        Me.DCleather.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.DCleather.TabIndex = 60
        Me.DCleather.TabStop = False
        Me.DCleather.Visible = False
        Me.DCgaiters.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DCgaiters.Image = CType(resources.GetObject("DCgaiters.Image"), System.Drawing.Image)
        Me.DCgaiters.Location = New System.Drawing.Point(22, 23)
        Me.DCgaiters.Name = "DCgaiters"
        Me.DCgaiters.Size = New System.Drawing.Size(34, 34)
        Me.DCgaiters.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.DCgaiters.TabIndex = 59
        Me.DCgaiters.TabStop = False
        Me.DCgaiters.Visible = False
        Me.DCbreast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DCbreast.Image = CType(resources.GetObject("DCbreast.Image"), System.Drawing.Image)
        Me.DCbreast.Location = New System.Drawing.Point(22, 23)
        Me.DCbreast.Name = "DCbreast"
        Me.DCbreast.Size = New System.Drawing.Size(34, 34)
        Me.DCbreast.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.DCbreast.TabIndex = 58
        Me.DCbreast.TabStop = False
        Me.DCbreast.Visible = False
        Me.NMboots.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NMboots.Image = CType(resources.GetObject("NMboots.Image"), System.Drawing.Image)
        Me.NMboots.Location = New System.Drawing.Point(22, 23)
        Me.NMboots.Name = "NMboots"
        Me.NMboots.Size = New System.Drawing.Size(34, 34)
        Me.NMboots.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.NMboots.TabIndex = 57
        Me.NMboots.TabStop = False
        Me.NMboots.Visible = False
        Me.NMgloves.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NMgloves.Image = CType(resources.GetObject("NMgloves.Image"), System.Drawing.Image)
        Me.NMgloves.Location = New System.Drawing.Point(22, 23)
        Me.NMgloves.Name = "NMgloves"
        Me.NMgloves.Size = New System.Drawing.Size(34, 34)
        Me.NMgloves.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.NMgloves.TabIndex = 56
        Me.NMgloves.TabStop = False
        Me.NMgloves.Visible = False
        Me.NMhelm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NMhelm.Image = CType(resources.GetObject("NMhelm.Image"), System.Drawing.Image)
        Me.NMhelm.Location = New System.Drawing.Point(22, 23)
        Me.NMhelm.Name = "NMhelm"
        Me.NMhelm.Size = New System.Drawing.Size(34, 34)
        Me.NMhelm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.NMhelm.TabIndex = 55
        Me.NMhelm.TabStop = False
        Me.NMhelm.Visible = False
        Me.NMshield.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NMshield.Image = CType(resources.GetObject("NMshield.Image"), System.Drawing.Image)
        Me.NMshield.Location = New System.Drawing.Point(22, 23)
        Me.NMshield.Name = "NMshield"
        Me.NMshield.Size = New System.Drawing.Size(34, 34)
        Me.NMshield.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.NMshield.TabIndex = 54
        Me.NMshield.TabStop = False
        Me.NMshield.Visible = False
        Me.NMrobe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NMrobe.Image = CType(resources.GetObject("NMrobe.Image"), System.Drawing.Image)
        Me.NMrobe.Location = New System.Drawing.Point(22, 23)
        Me.NMrobe.Name = "NMrobe"
        Me.NMrobe.Size = New System.Drawing.Size(34, 34)
        Me.NMrobe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.NMrobe.TabIndex = 53
        Me.NMrobe.TabStop = False
        Me.NMrobe.Visible = False
        Me.NMleather.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NMleather.Image = CType(resources.GetObject("NMleather.Image"), System.Drawing.Image)
        Me.NMleather.Location = New System.Drawing.Point(22, 23)
        Me.NMleather.Name = "NMleather"
        Me.NMleather.Size = New System.Drawing.Size(34, 34)
        Me.NMleather.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.NMleather.TabIndex = 52
        Me.NMleather.TabStop = False
        Me.NMleather.Visible = False
        Me.NMarmour.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NMarmour.Image = CType(resources.GetObject("NMarmour.Image"), System.Drawing.Image)
        Me.NMarmour.Location = New System.Drawing.Point(22, 23)
        Me.NMarmour.Name = "NMarmour"
        Me.NMarmour.Size = New System.Drawing.Size(34, 34)
        Me.NMarmour.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.NMarmour.TabIndex = 51
        Me.NMarmour.TabStop = False
        Me.NMarmour.Visible = False
        Me.MAJarmour.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MAJarmour.Image = CType(resources.GetObject("MAJarmour.Image"), System.Drawing.Image)
        Me.MAJarmour.Location = New System.Drawing.Point(22, 23)
        Me.MAJarmour.Name = "MAJarmour"
        Me.MAJarmour.Size = New System.Drawing.Size(34, 34)
        Me.MAJarmour.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MAJarmour.TabIndex = 50
        Me.MAJarmour.TabStop = False
        Me.MAJarmour.Visible = False
        Me.MAJboots.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MAJboots.Image = CType(resources.GetObject("MAJboots.Image"), System.Drawing.Image)
        Me.MAJboots.Location = New System.Drawing.Point(22, 23)
        Me.MAJboots.Name = "MAJboots"
        Me.MAJboots.Size = New System.Drawing.Size(34, 34)
        Me.MAJboots.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MAJboots.TabIndex = 49
        Me.MAJboots.TabStop = False
        Me.MAJboots.Visible = False
        Me.MAJgloves.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MAJgloves.Image = CType(resources.GetObject("MAJgloves.Image"), System.Drawing.Image)
        Me.MAJgloves.Location = New System.Drawing.Point(22, 23)
        Me.MAJgloves.Name = "MAJgloves"
        Me.MAJgloves.Size = New System.Drawing.Size(34, 34)
        Me.MAJgloves.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MAJgloves.TabIndex = 48
        Me.MAJgloves.TabStop = False
        Me.MAJgloves.Visible = False
        Me.MAJhelm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MAJhelm.Image = CType(resources.GetObject("MAJhelm.Image"), System.Drawing.Image)
        Me.MAJhelm.Location = New System.Drawing.Point(22, 23)
        Me.MAJhelm.Name = "MAJhelm"
        Me.MAJhelm.Size = New System.Drawing.Size(34, 34)
        Me.MAJhelm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MAJhelm.TabIndex = 47
        Me.MAJhelm.TabStop = False
        Me.MAJhelm.Visible = False
        Me.MAJrobe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MAJrobe.Image = CType(resources.GetObject("MAJrobe.Image"), System.Drawing.Image)
        Me.MAJrobe.Location = New System.Drawing.Point(22, 23)
        Me.MAJrobe.Name = "MAJrobe"
        Me.MAJrobe.Size = New System.Drawing.Size(34, 34)
        Me.MAJrobe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MAJrobe.TabIndex = 46
        Me.MAJrobe.TabStop = False
        Me.MAJrobe.Visible = False
        Me.MAJleather.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MAJleather.Image = CType(resources.GetObject("MAJleather.Image"), System.Drawing.Image)
        Me.MAJleather.Location = New System.Drawing.Point(22, 23)
        Me.MAJleather.Name = "MAJleather"
        Me.MAJleather.Size = New System.Drawing.Size(34, 34)
        Me.MAJleather.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MAJleather.TabIndex = 45
        Me.MAJleather.TabStop = False
        Me.MAJleather.Visible = False
        Me.AMJarmour.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AMJarmour.Image = CType(resources.GetObject("AMJarmour.Image"), System.Drawing.Image)
        Me.AMJarmour.Location = New System.Drawing.Point(22, 23)
        Me.AMJarmour.Name = "AMJarmour"
        Me.AMJarmour.Size = New System.Drawing.Size(34, 34)
        Me.AMJarmour.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.AMJarmour.TabIndex = 44
        Me.AMJarmour.TabStop = False
        Me.AMJarmour.Visible = False
        Me.ARCANAboots.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ARCANAboots.Image = CType(resources.GetObject("ARCANAboots.Image"), System.Drawing.Image)
        Me.ARCANAboots.Location = New System.Drawing.Point(22, 23)
        Me.ARCANAboots.Name = "ARCANAboots"
        Me.ARCANAboots.Size = New System.Drawing.Size(34, 34)
        Me.ARCANAboots.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ARCANAboots.TabIndex = 43
        Me.ARCANAboots.TabStop = False
        Me.ARCANAboots.Visible = False
        Me.ARCANAgloves.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ARCANAgloves.Image = CType(resources.GetObject("ARCANAgloves.Image"), System.Drawing.Image)
        Me.ARCANAgloves.Location = New System.Drawing.Point(22, 23)
        Me.ARCANAgloves.Name = "ARCANAgloves"
        Me.ARCANAgloves.Size = New System.Drawing.Size(34, 34)
        Me.ARCANAgloves.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ARCANAgloves.TabIndex = 42
        Me.ARCANAgloves.TabStop = False
        Me.ARCANAgloves.Visible = False
        Me.ARCANAhelm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ARCANAhelm.Image = CType(resources.GetObject("ARCANAhelm.Image"), System.Drawing.Image)
        Me.ARCANAhelm.Location = New System.Drawing.Point(22, 23)
        Me.ARCANAhelm.Name = "ARCANAhelm"
        Me.ARCANAhelm.Size = New System.Drawing.Size(34, 34)
        Me.ARCANAhelm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ARCANAhelm.TabIndex = 41
        Me.ARCANAhelm.TabStop = False
        Me.ARCANAhelm.Visible = False
        Me.ARCANArobe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ARCANArobe.Image = CType(resources.GetObject("ARCANArobe.Image"), System.Drawing.Image)
        Me.ARCANArobe.Location = New System.Drawing.Point(22, 23)
        Me.ARCANArobe.Name = "ARCANArobe"
        Me.ARCANArobe.Size = New System.Drawing.Size(34, 34)
        Me.ARCANArobe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ARCANArobe.TabIndex = 40
        Me.ARCANArobe.TabStop = False
        Me.ARCANArobe.Visible = False
        Me.DRACboots.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DRACboots.Image = CType(resources.GetObject("DRACboots.Image"), System.Drawing.Image)
        Me.DRACboots.Location = New System.Drawing.Point(22, 23)
        Me.DRACboots.Name = "DRACboots"
        Me.DRACboots.Size = New System.Drawing.Size(34, 34)
        Me.DRACboots.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.DRACboots.TabIndex = 39
        Me.DRACboots.TabStop = False
        Me.DRACboots.Visible = False
        Me.DRACgloves.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DRACgloves.Image = CType(resources.GetObject("DRACgloves.Image"), System.Drawing.Image)
        Me.DRACgloves.Location = New System.Drawing.Point(22, 23)
        Me.DRACgloves.Name = "DRACgloves"
        Me.DRACgloves.Size = New System.Drawing.Size(34, 34)
        Me.DRACgloves.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.DRACgloves.TabIndex = 38
        Me.DRACgloves.TabStop = False
        Me.DRACgloves.Visible = False
        Me.DRAChelm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DRAChelm.Image = CType(resources.GetObject("DRAChelm.Image"), System.Drawing.Image)
        Me.DRAChelm.Location = New System.Drawing.Point(22, 23)
        Me.DRAChelm.Name = "DRAChelm"
        Me.DRAChelm.Size = New System.Drawing.Size(34, 34)
        Me.DRAChelm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.DRAChelm.TabIndex = 37
        Me.DRAChelm.TabStop = False
        Me.DRAChelm.Visible = False
        Me.DRACleather.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DRACleather.Image = CType(resources.GetObject("DRACleather.Image"), System.Drawing.Image)
        Me.DRACleather.Location = New System.Drawing.Point(22, 23)
        Me.DRACleather.Name = "DRACleather"
        Me.DRACleather.Size = New System.Drawing.Size(34, 34)
        Me.DRACleather.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.DRACleather.TabIndex = 36
        Me.DRACleather.TabStop = False
        Me.DRACleather.Visible = False
        Me.ICshield.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ICshield.Image = CType(resources.GetObject("ICshield.Image"), System.Drawing.Image)
        Me.ICshield.Location = New System.Drawing.Point(22, 23)
        Me.ICshield.Name = "ICshield"
        Me.ICshield.Size = New System.Drawing.Size(34, 34)
        Me.ICshield.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ICshield.TabIndex = 35
        Me.ICshield.TabStop = False
        Me.ICshield.Visible = False
        Me.ICboots.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ICboots.Image = CType(resources.GetObject("ICboots.Image"), System.Drawing.Image)
        Me.ICboots.Location = New System.Drawing.Point(22, 23)
        Me.ICboots.Name = "ICboots"
        Me.ICboots.Size = New System.Drawing.Size(34, 34)
        Me.ICboots.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ICboots.TabIndex = 34
        Me.ICboots.TabStop = False
        Me.ICboots.Visible = False
        Me.ICgloves.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ICgloves.Image = CType(resources.GetObject("ICgloves.Image"), System.Drawing.Image)
        Me.ICgloves.Location = New System.Drawing.Point(22, 23)
        Me.ICgloves.Name = "ICgloves"
        Me.ICgloves.Size = New System.Drawing.Size(34, 34)
        Me.ICgloves.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ICgloves.TabIndex = 33
        Me.ICgloves.TabStop = False
        Me.ICgloves.Visible = False
        Me.IChelm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IChelm.Image = CType(resources.GetObject("IChelm.Image"), System.Drawing.Image)
        Me.IChelm.Location = New System.Drawing.Point(22, 23)
        Me.IChelm.Name = "IChelm"
        Me.IChelm.Size = New System.Drawing.Size(34, 34)
        Me.IChelm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.IChelm.TabIndex = 32
        Me.IChelm.TabStop = False
        Me.IChelm.Visible = False
        Me.ICgaiters.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ICgaiters.Image = CType(resources.GetObject("ICgaiters.Image"), System.Drawing.Image)
        Me.ICgaiters.Location = New System.Drawing.Point(22, 23)
        Me.ICgaiters.Name = "ICgaiters"
        Me.ICgaiters.Size = New System.Drawing.Size(34, 34)
        Me.ICgaiters.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ICgaiters.TabIndex = 31
        Me.ICgaiters.TabStop = False
        Me.ICgaiters.Visible = False
        Me.ICbreast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ICbreast.Image = CType(resources.GetObject("ICbreast.Image"), System.Drawing.Image)
        Me.ICbreast.Location = New System.Drawing.Point(22, 23)
        Me.ICbreast.Name = "ICbreast"
        Me.ICbreast.Size = New System.Drawing.Size(34, 34)
        Me.ICbreast.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ICbreast.TabIndex = 30
        Me.ICbreast.TabStop = False
        Me.ICbreast.Visible = False
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(6, 25)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(66, 13)
        Me.Label46.TabIndex = 13
        Me.Label46.Text = "Choose Item"
        Me.BMitem.FormattingEnabled = True
        Me.BMitem.Items.AddRange(New Object() {"Imperial Crusader Brestplate", "Imperial Crusader Gaiters", "Imperial Crusader Shield", "Imperial Crusader Helmet", "Imperial Crusader Gloves", "Imperial Crusader Boots", "   Draconic Leather Armour", "   Draconic Helmet", "   Draconic Gloves", "   Draconic Boots", "Major Arcana Robe", "Major Arcana Helmet", "Major Arcana Gloves", "Major Arcana Boots", "   Majestic Plate Armour", "   Majestic Leather Armour", "   Majestic Robe", "   Majestic Helmet", "   Majestic Gloves", "   Majestic Boots", "Nightmare Armour", "Nightmare Leather Armour", "Nightmare Robe", "Nightmare Shield", "Nightmare Helmet", "Nightmare Gloves", "Nightmare Boots", "   Dark Crystal Brestplate", "   Dark Crystal Gaiters", "   Dark Crystal Leather Armour", "   Dark Crystal Leggings", "   Dark Crystal Robe", "   Dark Crystal Shield", "   Dark Crystal Helmet", "   Dark Crystal Gloves", "   Dark Crystal Boots", "Tallum Plate Armour", "Tallum Leather Armour", "Tallum Tunic", "Tallum Stockings", "Tallum Helmet", "Tallum Gloves", "Tallum Boots", "   Tateossian Necklace", "   Tateossian Earring", "   Tateossian Ring", "Majestic Necklace", "Majestic Earring", "Majestic Ring", "   Phoenix Necklace", "   Phoenix Earring", "   Phoenix Ring"})
        Me.BMitem.Location = New System.Drawing.Point(120, 22)
        Me.BMitem.Name = "BMitem"
        Me.BMitem.Size = New System.Drawing.Size(177, 21)
        Me.BMitem.TabIndex = 12
        Me.TextBox30.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox30.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
End Class
