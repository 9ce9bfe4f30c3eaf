Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeShotsTabsAndFormLayout()
        '
        'SCchange
        '
        Me.SCchange.Size = New System.Drawing.Size(78, 23)
        Me.SCchange.TabIndex = 20
        Me.SCchange.Text = "Change"
        Me.SCchange.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 131)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 13)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Number of Shots"
        '
        'SCmultiplyer
        '
        Me.SCmultiplyer.Location = New System.Drawing.Point(120, 128)
        Me.SCmultiplyer.Name = "SCmultiplyer"
        Me.SCmultiplyer.Size = New System.Drawing.Size(59, 20)
        Me.SCmultiplyer.TabIndex = 18
        Me.SCmultiplyer.Text = "1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 105)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Craft Cost"
        '
        'SCcraftcost
        '
        Me.SCcraftcost.Location = New System.Drawing.Point(120, 102)
        Me.SCcraftcost.Name = "SCcraftcost"
        Me.SCcraftcost.Size = New System.Drawing.Size(59, 20)
        Me.SCcraftcost.TabIndex = 16
        Me.SCcraftcost.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 78)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Crystal Cost"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(106, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Soul / Spirit Ore Cost"
        '
        'SCcrystalcost
        '
        Me.SCcrystalcost.Location = New System.Drawing.Point(120, 75)
        Me.SCcrystalcost.Name = "SCcrystalcost"
        Me.SCcrystalcost.Size = New System.Drawing.Size(59, 20)
        Me.SCcrystalcost.TabIndex = 13
        Me.SCcrystalcost.Text = "0"
        '
        'SCorecost
        '
        Me.SCorecost.Location = New System.Drawing.Point(120, 49)
        Me.SCorecost.Name = "SCorecost"
        Me.SCorecost.Size = New System.Drawing.Size(59, 20)
        Me.SCorecost.TabIndex = 12
        Me.SCorecost.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(89, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Select Shot Type"
        '
        'SCtype
        '
        Me.SCtype.FormattingEnabled = True
        Me.SCtype.Items.AddRange(New Object() {"Soul Shot", "Spirit Shot", "Blessed Spirit Shot"})
        Me.SCtype.Location = New System.Drawing.Point(167, 22)
        Me.SCtype.Name = "SCtype"
        Me.SCtype.Size = New System.Drawing.Size(130, 21)
        Me.SCtype.TabIndex = 10
        '
        'SCgrade
        '
        Me.SCgrade.FormattingEnabled = True
        Me.SCgrade.Items.AddRange(New Object() {"D", "C", "B", "A", "S"})
        Me.SCgrade.Location = New System.Drawing.Point(120, 22)
        Me.SCgrade.Name = "SCgrade"
        Me.SCgrade.Size = New System.Drawing.Size(41, 21)
        Me.SCgrade.TabIndex = 9
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox4.Location = New System.Drawing.Point(6, 6)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(397, 27)
        Me.TextBox4.TabIndex = 9
        Me.TextBox4.Text = "Shot Calculator"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(12, 36)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(417, 578)
        Me.TabControl1.TabIndex = 0
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(441, 651)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "L2 Utills"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.PHOring, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PHOear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PHOneck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MAJring, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MAJear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MAJneck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TATring, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TATear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TATneck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TALboots, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TALgloves, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TALhelm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TALstockings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TALtunic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TALleather, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TALarmour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DCboots, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DCgloves, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DChelm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DCshield, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DCrobe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DCleggings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DCleather, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DCgaiters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DCbreast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NMboots, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NMgloves, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NMhelm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NMshield, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NMrobe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NMleather, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NMarmour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MAJarmour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MAJboots, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MAJgloves, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MAJhelm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MAJrobe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MAJleather, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AMJarmour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ARCANAboots, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ARCANAgloves, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ARCANAhelm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ARCANArobe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DRACboots, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DRACgloves, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DRAChelm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DRACleather, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ICshield, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ICboots, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ICgloves, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IChelm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ICgaiters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ICbreast, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.MMhighdye, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MMlowdye, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MMbrez, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MMbsoe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MMcrystalS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MMcrystalA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MMgemstoneS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MMgemstoneA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MMeaa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MMewb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MMewc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MMewd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MMeab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MMeac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MMead, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.SCSBSPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCABSPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCBBSPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCCBSPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCDBSPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCSSPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCASPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCBSPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCCSPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCDSPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCSSS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCASS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCBSS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCCSS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SCDSS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
