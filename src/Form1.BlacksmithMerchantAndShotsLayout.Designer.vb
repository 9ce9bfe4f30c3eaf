Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeBlacksmithMerchantAndShotsLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        'TextBox30
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox30.Location = New System.Drawing.Point(6, 6)
        Me.TextBox30.Multiline = True
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(397, 27)
        Me.TextBox30.TabIndex = 12
        Me.TextBox30.Text = "Blacksmith Of Mamon"
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TabPage2
        Me.TabPage2.Controls.Add(Me.Button6)
        Me.TabPage2.Controls.Add(Me.MMcalculate)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.TextBox14)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(409, 552)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Merchant"
        Me.TabPage2.UseVisualStyleBackColor = True
        'Button6
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Enabled = False
        Me.Button6.Location = New System.Drawing.Point(102, 180)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(101, 23)
        Me.Button6.TabIndex = 26
        Me.Button6.Text = "Sales Information"
        Me.Button6.UseVisualStyleBackColor = True
        'MMcalculate
        Me.MMcalculate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MMcalculate.Location = New System.Drawing.Point(225, 180)
        Me.MMcalculate.Name = "MMcalculate"
        Me.MMcalculate.Size = New System.Drawing.Size(78, 23)
        Me.MMcalculate.TabIndex = 25
        Me.MMcalculate.Text = "Calculate"
        Me.MMcalculate.UseVisualStyleBackColor = True
        'GroupBox8
        Me.GroupBox8.Controls.Add(Me.Label38)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.Label40)
        Me.GroupBox8.Controls.Add(Me.MMtotalprofit)
        Me.GroupBox8.Controls.Add(Me.MMsell)
        Me.GroupBox8.Controls.Add(Me.Label41)
        Me.GroupBox8.Controls.Add(Me.MMprofitperitem)
        Me.GroupBox8.Controls.Add(Me.Label42)
        Me.GroupBox8.Controls.Add(Me.MMsalesprice)
        Me.GroupBox8.Location = New System.Drawing.Point(7, 422)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(396, 113)
        Me.GroupBox8.TabIndex = 24
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Sale"
        'Label38
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(237, 88)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(13, 13)
        Me.Label38.TabIndex = 28
        Me.Label38.Text = "a"
        'Label39
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(237, 62)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(13, 13)
        Me.Label39.TabIndex = 27
        Me.Label39.Text = "a"
        'Label40
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(4, 88)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(58, 13)
        Me.Label40.TabIndex = 26
        Me.Label40.Text = "Total Profit"
        'MMtotalprofit
        Me.MMtotalprofit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MMtotalprofit.Location = New System.Drawing.Point(175, 85)
        Me.MMtotalprofit.Name = "MMtotalprofit"
        Me.MMtotalprofit.Size = New System.Drawing.Size(59, 20)
        Me.MMtotalprofit.TabIndex = 25
        Me.MMtotalprofit.Text = "0"
        'MMsell
        Me.MMsell.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MMsell.Location = New System.Drawing.Point(182, 22)
        Me.MMsell.Name = "MMsell"
        Me.MMsell.Size = New System.Drawing.Size(52, 20)
        Me.MMsell.TabIndex = 24
        Me.MMsell.Text = "Sell"
        Me.MMsell.UseVisualStyleBackColor = True
        'Label41
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(5, 62)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(73, 13)
        Me.Label41.TabIndex = 23
        Me.Label41.Text = "Profit Per Item"
        'MMprofitperitem
        Me.MMprofitperitem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MMprofitperitem.Location = New System.Drawing.Point(176, 59)
        Me.MMprofitperitem.Name = "MMprofitperitem"
        Me.MMprofitperitem.Size = New System.Drawing.Size(59, 20)
        Me.MMprofitperitem.TabIndex = 22
        Me.MMprofitperitem.Text = "0"
        'Label42
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(5, 25)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(94, 13)
        Me.Label42.TabIndex = 21
        Me.Label42.Text = "Sales Price (Each)"
        'MMsalesprice
        Me.MMsalesprice.Location = New System.Drawing.Point(119, 22)
        Me.MMsalesprice.Name = "MMsalesprice"
        Me.MMsalesprice.Size = New System.Drawing.Size(59, 20)
        Me.MMsalesprice.TabIndex = 20
        Me.MMsalesprice.Text = "0"
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.Label36)
        Me.GroupBox7.Controls.Add(Me.Label37)
        Me.GroupBox7.Controls.Add(Me.MMtotalcost)
        Me.GroupBox7.Controls.Add(Me.Label34)
        Me.GroupBox7.Controls.Add(Me.Label35)
        Me.GroupBox7.Controls.Add(Me.MMcosteach)
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.Label33)
        Me.GroupBox7.Controls.Add(Me.MMtotalaacost)
        Me.GroupBox7.Controls.Add(Me.Label31)
        Me.GroupBox7.Controls.Add(Me.MMtotalaaquantity)
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.MMtotalscrollcost)
        Me.GroupBox7.Controls.Add(Me.Label27)
        Me.GroupBox7.Controls.Add(Me.MMtotalscrollquantity)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 209)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(397, 207)
        Me.GroupBox7.TabIndex = 12
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Result"
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(238, 175)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(13, 13)
        Me.Label36.TabIndex = 42
        Me.Label36.Text = "a"
        'Label37
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 175)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(55, 13)
        Me.Label37.TabIndex = 41
        Me.Label37.Text = "Total Cost"
        'MMtotalcost
        Me.MMtotalcost.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MMtotalcost.Location = New System.Drawing.Point(177, 172)
        Me.MMtotalcost.Name = "MMtotalcost"
        Me.MMtotalcost.Size = New System.Drawing.Size(59, 20)
        Me.MMtotalcost.TabIndex = 40
        Me.MMtotalcost.Text = "0"
        'Label34
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(238, 149)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(13, 13)
        Me.Label34.TabIndex = 39
        Me.Label34.Text = "a"
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 149)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(70, 13)
        Me.Label35.TabIndex = 38
        Me.Label35.Text = "Cost Per Item"
        'MMcosteach
        Me.MMcosteach.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MMcosteach.Location = New System.Drawing.Point(177, 146)
        Me.MMcosteach.Name = "MMcosteach"
        Me.MMcosteach.Size = New System.Drawing.Size(59, 20)
        Me.MMcosteach.TabIndex = 37
        Me.MMcosteach.Text = "0"
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(238, 113)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(13, 13)
        Me.Label32.TabIndex = 36
        Me.Label32.Text = "a"
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 113)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(128, 13)
        Me.Label33.TabIndex = 35
        Me.Label33.Text = "Total Ancient Adena Cost"
        'MMtotalaacost
        Me.MMtotalaacost.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MMtotalaacost.Location = New System.Drawing.Point(177, 110)
        Me.MMtotalaacost.Name = "MMtotalaacost"
        Me.MMtotalaacost.Size = New System.Drawing.Size(59, 20)
        Me.MMtotalaacost.TabIndex = 34
        Me.MMtotalaacost.Text = "0"
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 87)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(146, 13)
        Me.Label31.TabIndex = 32
        Me.Label31.Text = "Total Ancient Adena Quantity"
        'MMtotalaaquantity
        Me.MMtotalaaquantity.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MMtotalaaquantity.Location = New System.Drawing.Point(177, 84)
        Me.MMtotalaaquantity.Name = "MMtotalaaquantity"
        Me.MMtotalaaquantity.Size = New System.Drawing.Size(59, 20)
        Me.MMtotalaaquantity.TabIndex = 31
        Me.MMtotalaaquantity.Text = "0"
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(238, 51)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(13, 13)
        Me.Label28.TabIndex = 30
        Me.Label28.Text = "a"
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 51)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(114, 13)
        Me.Label29.TabIndex = 29
        Me.Label29.Text = "Total Blank Scroll Cost"
        'MMtotalscrollcost
        Me.MMtotalscrollcost.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MMtotalscrollcost.Location = New System.Drawing.Point(177, 48)
        Me.MMtotalscrollcost.Name = "MMtotalscrollcost"
        Me.MMtotalscrollcost.Size = New System.Drawing.Size(59, 20)
        Me.MMtotalscrollcost.TabIndex = 28
        Me.MMtotalscrollcost.Text = "0"
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(6, 25)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(132, 13)
        Me.Label27.TabIndex = 26
        Me.Label27.Text = "Total Blank Scroll Quantity"
        'MMtotalscrollquantity
        Me.MMtotalscrollquantity.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MMtotalscrollquantity.Location = New System.Drawing.Point(177, 22)
        Me.MMtotalscrollquantity.Name = "MMtotalscrollquantity"
        Me.MMtotalscrollquantity.Size = New System.Drawing.Size(59, 20)
        Me.MMtotalscrollquantity.TabIndex = 25
        Me.MMtotalscrollquantity.Text = "0"
        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.MMquantity)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.MMaacost)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.MMscrollcost)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.MMitem)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 39)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(397, 135)
        Me.GroupBox5.TabIndex = 11
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Input"
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 104)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(46, 13)
        Me.Label25.TabIndex = 26
        Me.Label25.Text = "Quantity"
        'MMquantity
        Me.MMquantity.Location = New System.Drawing.Point(120, 101)
        Me.MMquantity.Name = "MMquantity"
        Me.MMquantity.Size = New System.Drawing.Size(59, 20)
        Me.MMquantity.TabIndex = 25
        Me.MMquantity.Text = "1"
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(180, 78)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(13, 13)
        Me.Label24.TabIndex = 24
        Me.Label24.Text = "a"
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(180, 52)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(13, 13)
        Me.Label23.TabIndex = 23
        Me.Label23.Text = "a"
        'GroupBox6
        Me.GroupBox6.Controls.Add(Me.MMhighdye)
        Me.GroupBox6.Controls.Add(Me.MMlowdye)
        Me.GroupBox6.Controls.Add(Me.MMbrez)
        Me.GroupBox6.Controls.Add(Me.MMbsoe)
        Me.GroupBox6.Controls.Add(Me.MMcrystalS)
        Me.GroupBox6.Controls.Add(Me.MMcrystalA)
        Me.GroupBox6.Controls.Add(Me.MMgemstoneS)
        Me.GroupBox6.Controls.Add(Me.MMgemstoneA)
        Me.GroupBox6.Controls.Add(Me.MMeaa)
        Me.GroupBox6.Controls.Add(Me.MMewb)
        Me.GroupBox6.Controls.Add(Me.MMewc)
        Me.GroupBox6.Controls.Add(Me.MMewd)
        Me.GroupBox6.Controls.Add(Me.MMeab)
        Me.GroupBox6.Controls.Add(Me.MMeac)
        Me.GroupBox6.Controls.Add(Me.MMead)
        Me.GroupBox6.Location = New System.Drawing.Point(219, 49)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(78, 73)
        Me.GroupBox6.TabIndex = 22
        Me.GroupBox6.TabStop = False
        'MMhighdye
        Me.MMhighdye.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MMhighdye.Image = CType(resources.GetObject("MMhighdye.Image"), System.Drawing.Image)
        Me.MMhighdye.Location = New System.Drawing.Point(22, 23)
        Me.MMhighdye.Name = "MMhighdye"
        Me.MMhighdye.Size = New System.Drawing.Size(34, 34)
        Me.MMhighdye.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MMhighdye.TabIndex = 29
        Me.MMhighdye.TabStop = False
        Me.MMhighdye.Visible = False
        'MMlowdye
        Me.MMlowdye.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MMlowdye.Image = CType(resources.GetObject("MMlowdye.Image"), System.Drawing.Image)
        Me.MMlowdye.Location = New System.Drawing.Point(22, 23)
        Me.MMlowdye.Name = "MMlowdye"
        Me.MMlowdye.Size = New System.Drawing.Size(34, 34)
        Me.MMlowdye.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MMlowdye.TabIndex = 28
        Me.MMlowdye.TabStop = False
        Me.MMlowdye.Visible = False
        'MMbrez
        Me.MMbrez.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MMbrez.Image = CType(resources.GetObject("MMbrez.Image"), System.Drawing.Image)
        Me.MMbrez.Location = New System.Drawing.Point(22, 23)
        Me.MMbrez.Name = "MMbrez"
        Me.MMbrez.Size = New System.Drawing.Size(34, 34)
        Me.MMbrez.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MMbrez.TabIndex = 27
        Me.MMbrez.TabStop = False
        Me.MMbrez.Visible = False
        'MMbsoe
        Me.MMbsoe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MMbsoe.Image = CType(resources.GetObject("MMbsoe.Image"), System.Drawing.Image)
        Me.MMbsoe.Location = New System.Drawing.Point(22, 23)
        Me.MMbsoe.Name = "MMbsoe"
        Me.MMbsoe.Size = New System.Drawing.Size(34, 34)
        Me.MMbsoe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MMbsoe.TabIndex = 26
        Me.MMbsoe.TabStop = False
        Me.MMbsoe.Visible = False
        'MMcrystalS
        Me.MMcrystalS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MMcrystalS.Image = CType(resources.GetObject("MMcrystalS.Image"), System.Drawing.Image)
        Me.MMcrystalS.Location = New System.Drawing.Point(22, 23)
        Me.MMcrystalS.Name = "MMcrystalS"
        Me.MMcrystalS.Size = New System.Drawing.Size(34, 34)
        Me.MMcrystalS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MMcrystalS.TabIndex = 25
        Me.MMcrystalS.TabStop = False
        Me.MMcrystalS.Visible = False
        'MMcrystalA
        Me.MMcrystalA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MMcrystalA.Image = CType(resources.GetObject("MMcrystalA.Image"), System.Drawing.Image)
        Me.MMcrystalA.Location = New System.Drawing.Point(22, 23)
        Me.MMcrystalA.Name = "MMcrystalA"
        Me.MMcrystalA.Size = New System.Drawing.Size(34, 34)
        Me.MMcrystalA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MMcrystalA.TabIndex = 24
        Me.MMcrystalA.TabStop = False
        Me.MMcrystalA.Visible = False
        'MMgemstoneS
        Me.MMgemstoneS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MMgemstoneS.Image = CType(resources.GetObject("MMgemstoneS.Image"), System.Drawing.Image)
        Me.MMgemstoneS.Location = New System.Drawing.Point(22, 23)
        Me.MMgemstoneS.Name = "MMgemstoneS"
        Me.MMgemstoneS.Size = New System.Drawing.Size(34, 34)
        Me.MMgemstoneS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MMgemstoneS.TabIndex = 23
        Me.MMgemstoneS.TabStop = False
        Me.MMgemstoneS.Visible = False
        'MMgemstoneA
        Me.MMgemstoneA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MMgemstoneA.Image = CType(resources.GetObject("MMgemstoneA.Image"), System.Drawing.Image)
        Me.MMgemstoneA.Location = New System.Drawing.Point(22, 23)
        Me.MMgemstoneA.Name = "MMgemstoneA"
        Me.MMgemstoneA.Size = New System.Drawing.Size(34, 34)
        Me.MMgemstoneA.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MMgemstoneA.TabIndex = 22
        Me.MMgemstoneA.TabStop = False
        Me.MMgemstoneA.Visible = False
        'MMeaa
        Me.MMeaa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MMeaa.Image = CType(resources.GetObject("MMeaa.Image"), System.Drawing.Image)
        Me.MMeaa.Location = New System.Drawing.Point(22, 23)
        Me.MMeaa.Name = "MMeaa"
        Me.MMeaa.Size = New System.Drawing.Size(34, 34)
        Me.MMeaa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MMeaa.TabIndex = 21
        Me.MMeaa.TabStop = False
        Me.MMeaa.Visible = False
        'MMewb
        Me.MMewb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MMewb.Image = CType(resources.GetObject("MMewb.Image"), System.Drawing.Image)
        Me.MMewb.Location = New System.Drawing.Point(22, 23)
        Me.MMewb.Name = "MMewb"
        Me.MMewb.Size = New System.Drawing.Size(34, 34)
        Me.MMewb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MMewb.TabIndex = 20
        Me.MMewb.TabStop = False
        Me.MMewb.Visible = False
        'MMewc
        Me.MMewc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MMewc.Image = CType(resources.GetObject("MMewc.Image"), System.Drawing.Image)
        Me.MMewc.Location = New System.Drawing.Point(22, 23)
        Me.MMewc.Name = "MMewc"
        Me.MMewc.Size = New System.Drawing.Size(34, 34)
        Me.MMewc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MMewc.TabIndex = 19
        Me.MMewc.TabStop = False
        Me.MMewc.Visible = False
        'MMewd
        Me.MMewd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MMewd.Image = CType(resources.GetObject("MMewd.Image"), System.Drawing.Image)
        Me.MMewd.Location = New System.Drawing.Point(22, 23)
        Me.MMewd.Name = "MMewd"
        Me.MMewd.Size = New System.Drawing.Size(34, 34)
        Me.MMewd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MMewd.TabIndex = 18
        Me.MMewd.TabStop = False
        Me.MMewd.Visible = False
        'MMeab
        Me.MMeab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MMeab.Image = CType(resources.GetObject("MMeab.Image"), System.Drawing.Image)
        Me.MMeab.Location = New System.Drawing.Point(22, 23)
        Me.MMeab.Name = "MMeab"
        Me.MMeab.Size = New System.Drawing.Size(34, 34)
        Me.MMeab.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MMeab.TabIndex = 17
        Me.MMeab.TabStop = False
        Me.MMeab.Visible = False
        'MMeac
        Me.MMeac.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MMeac.Image = CType(resources.GetObject("MMeac.Image"), System.Drawing.Image)
        Me.MMeac.Location = New System.Drawing.Point(22, 23)
        Me.MMeac.Name = "MMeac"
        Me.MMeac.Size = New System.Drawing.Size(34, 34)
        Me.MMeac.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MMeac.TabIndex = 16
        Me.MMeac.TabStop = False
        Me.MMeac.Visible = False
        'MMead
        Me.MMead.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MMead.Image = CType(resources.GetObject("MMead.Image"), System.Drawing.Image)
        Me.MMead.Location = New System.Drawing.Point(22, 23)
        Me.MMead.Name = "MMead"
        Me.MMead.Size = New System.Drawing.Size(34, 34)
        Me.MMead.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.MMead.TabIndex = 15
        Me.MMead.TabStop = False
        Me.MMead.Visible = False
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 78)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(101, 13)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "Ancient Adena Cost"
        'MMaacost
        Me.MMaacost.Location = New System.Drawing.Point(120, 75)
        Me.MMaacost.Name = "MMaacost"
        Me.MMaacost.Size = New System.Drawing.Size(59, 20)
        Me.MMaacost.TabIndex = 17
        Me.MMaacost.Text = "2"
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 52)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(87, 13)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "Blank Scroll Cost"
        'MMscrollcost
        Me.MMscrollcost.Location = New System.Drawing.Point(120, 49)
        Me.MMscrollcost.Name = "MMscrollcost"
        Me.MMscrollcost.Size = New System.Drawing.Size(59, 20)
        Me.MMscrollcost.TabIndex = 15
        Me.MMscrollcost.Text = "3000"
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 25)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(66, 13)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "Choose Item"
        'MMitem
        Me.MMitem.FormattingEnabled = True
        Me.MMitem.Items.AddRange(New Object() {"Weapon Enchant D", "Weapon Enchant C", "Weapon Enchant B", "Armour Enchant D", "Armour Enchant C", "Armour Enchant B", "Armour Enchant A", "Gemstones A", "Gemstones S", "Crystals A", "Crystals S", "Dye  +1  -1", "Dye  +2  -2", "Dye  +3  -3", "Dye  +4  -4", "Blessed Scroll Of Escape", "Blessed Scroll Of Resurrection"})
        Me.MMitem.Location = New System.Drawing.Point(120, 22)
        Me.MMitem.Name = "MMitem"
        Me.MMitem.Size = New System.Drawing.Size(177, 21)
        Me.MMitem.TabIndex = 12
        'TextBox14
        Me.TextBox14.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox14.Location = New System.Drawing.Point(6, 6)
        Me.TextBox14.Multiline = True
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(397, 27)
        Me.TextBox14.TabIndex = 10
        Me.TextBox14.Text = "Merchant Of Mamon"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TabPage1
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.SCcalculate)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(409, 552)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Shots"
        Me.TabPage1.UseVisualStyleBackColor = True
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.SCtotalprofit)
        Me.GroupBox3.Controls.Add(Me.SCsell)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.SCprofitpershot)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.SCsalesprice)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 398)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(396, 113)
        Me.GroupBox3.TabIndex = 23
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Sale"
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(237, 88)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(13, 13)
        Me.Label22.TabIndex = 28
        Me.Label22.Text = "a"
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(237, 62)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(13, 13)
        Me.Label21.TabIndex = 27
        Me.Label21.Text = "a"
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(4, 88)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 13)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Total Profit"
        'SCtotalprofit
        Me.SCtotalprofit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SCtotalprofit.Location = New System.Drawing.Point(175, 85)
        Me.SCtotalprofit.Name = "SCtotalprofit"
        Me.SCtotalprofit.Size = New System.Drawing.Size(59, 20)
        Me.SCtotalprofit.TabIndex = 25
        Me.SCtotalprofit.Text = "0"
        'SCsell
        Me.SCsell.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SCsell.Location = New System.Drawing.Point(182, 22)
        Me.SCsell.Name = "SCsell"
        Me.SCsell.Size = New System.Drawing.Size(52, 20)
        Me.SCsell.TabIndex = 24
        Me.SCsell.Text = "Sell"
        Me.SCsell.UseVisualStyleBackColor = True
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(5, 62)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(75, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Profit Per Shot"
        'SCprofitpershot
        Me.SCprofitpershot.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SCprofitpershot.Location = New System.Drawing.Point(176, 59)
        Me.SCprofitpershot.Name = "SCprofitpershot"
        Me.SCprofitpershot.Size = New System.Drawing.Size(59, 20)
        Me.SCprofitpershot.TabIndex = 22
        Me.SCprofitpershot.Text = "0"
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(5, 25)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(94, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Sales Price (Each)"
        'SCsalesprice
        Me.SCsalesprice.Location = New System.Drawing.Point(119, 22)
        Me.SCsalesprice.Name = "SCsalesprice"
        Me.SCsalesprice.Size = New System.Drawing.Size(59, 20)
        Me.SCsalesprice.TabIndex = 20
        Me.SCsalesprice.Text = "0"
        'Button3
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(106, 204)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(92, 23)
        Me.Button3.TabIndex = 22
        Me.Button3.Text = "Craft Information"
        Me.Button3.UseVisualStyleBackColor = True
        'SCcalculate
        Me.SCcalculate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SCcalculate.Location = New System.Drawing.Point(224, 204)
        Me.SCcalculate.Name = "SCcalculate"
        Me.SCcalculate.Size = New System.Drawing.Size(78, 23)
        Me.SCcalculate.TabIndex = 21
        Me.SCcalculate.Text = "Calculate"
        Me.SCcalculate.UseVisualStyleBackColor = True
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.Label94)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.SCtotalcreated)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.SCtotalcost)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.SCcostpershot)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.SCtotalcrystalsneeded)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.SCtotaloreneeded)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 233)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(397, 159)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Result"
        'Label94
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(238, 79)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(13, 13)
        Me.Label94.TabIndex = 25
        Me.Label94.Text = "a"
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(238, 105)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 13)
        Me.Label20.TabIndex = 24
        Me.Label20.Text = "a"
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 131)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(101, 13)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Total Shots Created"
        'SCtotalcreated
        Me.SCtotalcreated.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SCtotalcreated.Location = New System.Drawing.Point(177, 128)
        Me.SCtotalcreated.Name = "SCtotalcreated"
        Me.SCtotalcreated.Size = New System.Drawing.Size(59, 20)
        Me.SCtotalcreated.TabIndex = 23
        Me.SCtotalcreated.Text = "0"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 105)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 13)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Total Cost"
        'SCtotalcost
        Me.SCtotalcost.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SCtotalcost.Location = New System.Drawing.Point(177, 102)
        Me.SCtotalcost.Name = "SCtotalcost"
        Me.SCtotalcost.Size = New System.Drawing.Size(59, 20)
        Me.SCtotalcost.TabIndex = 21
        Me.SCtotalcost.Text = "0"
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Cost Per Shot"
        'SCcostpershot
        Me.SCcostpershot.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SCcostpershot.Location = New System.Drawing.Point(177, 76)
        Me.SCcostpershot.Name = "SCcostpershot"
        Me.SCcostpershot.Size = New System.Drawing.Size(59, 20)
        Me.SCcostpershot.TabIndex = 19
        Me.SCcostpershot.Text = "0"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Crystals Needed"
        'SCtotalcrystalsneeded
        Me.SCtotalcrystalsneeded.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SCtotalcrystalsneeded.Location = New System.Drawing.Point(177, 50)
        Me.SCtotalcrystalsneeded.Name = "SCtotalcrystalsneeded"
        Me.SCtotalcrystalsneeded.Size = New System.Drawing.Size(59, 20)
        Me.SCtotalcrystalsneeded.TabIndex = 17
        Me.SCtotalcrystalsneeded.Text = "0"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Soul / Spirit Ore Needed"
        'SCtotaloreneeded
        Me.SCtotaloreneeded.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.SCtotaloreneeded.Location = New System.Drawing.Point(177, 24)
        Me.SCtotaloreneeded.Name = "SCtotaloreneeded"
        Me.SCtotaloreneeded.Size = New System.Drawing.Size(59, 20)
        Me.SCtotaloreneeded.TabIndex = 15
        Me.SCtotaloreneeded.Text = "0"
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.Label101)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.SCchange)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.SCmultiplyer)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.SCcraftcost)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.SCcrystalcost)
        Me.GroupBox1.Controls.Add(Me.SCorecost)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.SCtype)
        Me.GroupBox1.Controls.Add(Me.SCgrade)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 39)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(397, 159)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Input"
        'Label101
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(184, 127)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(32, 24)
        Me.Label101.TabIndex = 25
        Me.Label101.Text = "<<"
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(180, 105)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 13)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "a"
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(180, 78)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(13, 13)
        Me.Label18.TabIndex = 23
        Me.Label18.Text = "a"
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(180, 52)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(13, 13)
        Me.Label17.TabIndex = 22
        Me.Label17.Text = "a"
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.SCSBSPS)
        Me.GroupBox4.Controls.Add(Me.SCABSPS)
        Me.GroupBox4.Controls.Add(Me.SCBBSPS)
        Me.GroupBox4.Controls.Add(Me.SCCBSPS)
        Me.GroupBox4.Controls.Add(Me.SCDBSPS)
        Me.GroupBox4.Controls.Add(Me.SCSSPS)
        Me.GroupBox4.Controls.Add(Me.SCASPS)
        Me.GroupBox4.Controls.Add(Me.SCBSPS)
        Me.GroupBox4.Controls.Add(Me.SCCSPS)
        Me.GroupBox4.Controls.Add(Me.SCDSPS)
        Me.GroupBox4.Controls.Add(Me.SCSSS)
        Me.GroupBox4.Controls.Add(Me.SCASS)
        Me.GroupBox4.Controls.Add(Me.SCBSS)
        Me.GroupBox4.Controls.Add(Me.SCCSS)
        Me.GroupBox4.Controls.Add(Me.SCDSS)
        Me.GroupBox4.Location = New System.Drawing.Point(219, 49)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(78, 73)
        Me.GroupBox4.TabIndex = 21
        Me.GroupBox4.TabStop = False
        'SCSBSPS
        Me.SCSBSPS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SCSBSPS.Image = CType(resources.GetObject("SCSBSPS.Image"), System.Drawing.Image)
        Me.SCSBSPS.Location = New System.Drawing.Point(22, 23)
        Me.SCSBSPS.Name = "SCSBSPS"
        Me.SCSBSPS.Size = New System.Drawing.Size(34, 34)
        Me.SCSBSPS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SCSBSPS.TabIndex = 14
        Me.SCSBSPS.TabStop = False
        Me.SCSBSPS.Visible = False
        'SCABSPS
        Me.SCABSPS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SCABSPS.Image = CType(resources.GetObject("SCABSPS.Image"), System.Drawing.Image)
        Me.SCABSPS.Location = New System.Drawing.Point(22, 23)
        Me.SCABSPS.Name = "SCABSPS"
        Me.SCABSPS.Size = New System.Drawing.Size(34, 34)
        Me.SCABSPS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SCABSPS.TabIndex = 13
        Me.SCABSPS.TabStop = False
        Me.SCABSPS.Visible = False
        'SCBBSPS
        Me.SCBBSPS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SCBBSPS.Image = CType(resources.GetObject("SCBBSPS.Image"), System.Drawing.Image)
        Me.SCBBSPS.Location = New System.Drawing.Point(22, 23)
        Me.SCBBSPS.Name = "SCBBSPS"
        Me.SCBBSPS.Size = New System.Drawing.Size(34, 34)
        Me.SCBBSPS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SCBBSPS.TabIndex = 12
        Me.SCBBSPS.TabStop = False
        Me.SCBBSPS.Visible = False
        'SCCBSPS
        Me.SCCBSPS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SCCBSPS.Image = CType(resources.GetObject("SCCBSPS.Image"), System.Drawing.Image)
        Me.SCCBSPS.Location = New System.Drawing.Point(22, 23)
        Me.SCCBSPS.Name = "SCCBSPS"
        Me.SCCBSPS.Size = New System.Drawing.Size(34, 34)
        Me.SCCBSPS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SCCBSPS.TabIndex = 11
        Me.SCCBSPS.TabStop = False
        Me.SCCBSPS.Visible = False
        'SCDBSPS
        Me.SCDBSPS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SCDBSPS.Image = CType(resources.GetObject("SCDBSPS.Image"), System.Drawing.Image)
        Me.SCDBSPS.Location = New System.Drawing.Point(22, 23)
        Me.SCDBSPS.Name = "SCDBSPS"
        Me.SCDBSPS.Size = New System.Drawing.Size(34, 34)
        Me.SCDBSPS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SCDBSPS.TabIndex = 10
        Me.SCDBSPS.TabStop = False
        Me.SCDBSPS.Visible = False
        'SCSSPS
        Me.SCSSPS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SCSSPS.Image = CType(resources.GetObject("SCSSPS.Image"), System.Drawing.Image)
        Me.SCSSPS.Location = New System.Drawing.Point(22, 23)
        Me.SCSSPS.Name = "SCSSPS"
        Me.SCSSPS.Size = New System.Drawing.Size(34, 34)
        Me.SCSSPS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SCSSPS.TabIndex = 9
        Me.SCSSPS.TabStop = False
        Me.SCSSPS.Visible = False
        'SCASPS
        Me.SCASPS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SCASPS.Image = CType(resources.GetObject("SCASPS.Image"), System.Drawing.Image)
        Me.SCASPS.Location = New System.Drawing.Point(22, 23)
        Me.SCASPS.Name = "SCASPS"
        Me.SCASPS.Size = New System.Drawing.Size(34, 34)
        Me.SCASPS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SCASPS.TabIndex = 8
        Me.SCASPS.TabStop = False
        Me.SCASPS.Visible = False
        'SCBSPS
        Me.SCBSPS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SCBSPS.Image = CType(resources.GetObject("SCBSPS.Image"), System.Drawing.Image)
        Me.SCBSPS.Location = New System.Drawing.Point(22, 23)
        Me.SCBSPS.Name = "SCBSPS"
        Me.SCBSPS.Size = New System.Drawing.Size(34, 34)
        Me.SCBSPS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SCBSPS.TabIndex = 7
        Me.SCBSPS.TabStop = False
        Me.SCBSPS.Visible = False
        'SCCSPS
        Me.SCCSPS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SCCSPS.Image = CType(resources.GetObject("SCCSPS.Image"), System.Drawing.Image)
        Me.SCCSPS.Location = New System.Drawing.Point(22, 23)
        Me.SCCSPS.Name = "SCCSPS"
        Me.SCCSPS.Size = New System.Drawing.Size(34, 34)
        Me.SCCSPS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SCCSPS.TabIndex = 6
        Me.SCCSPS.TabStop = False
        Me.SCCSPS.Visible = False
        'SCDSPS
        Me.SCDSPS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SCDSPS.Image = CType(resources.GetObject("SCDSPS.Image"), System.Drawing.Image)
        Me.SCDSPS.Location = New System.Drawing.Point(22, 23)
        Me.SCDSPS.Name = "SCDSPS"
        Me.SCDSPS.Size = New System.Drawing.Size(34, 34)
        Me.SCDSPS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SCDSPS.TabIndex = 5
        Me.SCDSPS.TabStop = False
        Me.SCDSPS.Visible = False
        'SCSSS
        Me.SCSSS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SCSSS.Image = CType(resources.GetObject("SCSSS.Image"), System.Drawing.Image)
        Me.SCSSS.Location = New System.Drawing.Point(22, 23)
        Me.SCSSS.Name = "SCSSS"
        Me.SCSSS.Size = New System.Drawing.Size(34, 34)
        Me.SCSSS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SCSSS.TabIndex = 4
        Me.SCSSS.TabStop = False
        Me.SCSSS.Visible = False
        'SCASS
        Me.SCASS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SCASS.Image = CType(resources.GetObject("SCASS.Image"), System.Drawing.Image)
        Me.SCASS.Location = New System.Drawing.Point(22, 23)
        Me.SCASS.Name = "SCASS"
        Me.SCASS.Size = New System.Drawing.Size(34, 34)
        Me.SCASS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SCASS.TabIndex = 3
        Me.SCASS.TabStop = False
        Me.SCASS.Visible = False
        'SCBSS
        Me.SCBSS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SCBSS.Image = CType(resources.GetObject("SCBSS.Image"), System.Drawing.Image)
        Me.SCBSS.Location = New System.Drawing.Point(22, 23)
        Me.SCBSS.Name = "SCBSS"
        Me.SCBSS.Size = New System.Drawing.Size(34, 34)
        Me.SCBSS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SCBSS.TabIndex = 2
        Me.SCBSS.TabStop = False
        Me.SCBSS.Visible = False
        'SCCSS
        Me.SCCSS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SCCSS.Image = CType(resources.GetObject("SCCSS.Image"), System.Drawing.Image)
        Me.SCCSS.Location = New System.Drawing.Point(22, 23)
        Me.SCCSS.Name = "SCCSS"
        Me.SCCSS.Size = New System.Drawing.Size(34, 34)
        Me.SCCSS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SCCSS.TabIndex = 1
        Me.SCCSS.TabStop = False
        Me.SCCSS.Visible = False
        'SCDSS
        Me.SCDSS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SCDSS.Image = CType(resources.GetObject("SCDSS.Image"), System.Drawing.Image)
        Me.SCDSS.Location = New System.Drawing.Point(22, 23)
        Me.SCDSS.Name = "SCDSS"
        Me.SCDSS.Size = New System.Drawing.Size(34, 34)
        Me.SCDSS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SCDSS.TabIndex = 0
        Me.SCDSS.TabStop = False
        Me.SCDSS.Visible = False
        'SCchange
        Me.SCchange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SCchange.Location = New System.Drawing.Point(219, 128)
        Me.SCchange.Name = "SCchange"
    End Sub

End Class
