Partial Class frmVerb
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVerb))
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(17, 59)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(41, 15)
        Me.Label56.TabIndex = 25
        Me.Label56.Text = "複数"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(17, 33)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(41, 15)
        Me.Label57.TabIndex = 24
        Me.Label57.Text = "単数"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(3, 88)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(75, 15)
        Me.Label58.TabIndex = 23
        Me.Label58.Text = "未来分詞"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(3, 11)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(75, 15)
        Me.Label60.TabIndex = 21
        Me.Label60.Text = "完了分詞"
        '
        'mnuStrip
        '
        Me.mnuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuVariFilter})
        Me.mnuStrip.Location = New System.Drawing.Point(0, 0)
        Me.mnuStrip.Name = "mnuStrip"
        Me.mnuStrip.Size = New System.Drawing.Size(1016, 24)
        Me.mnuStrip.TabIndex = 13
        Me.mnuStrip.Text = "MenuStrip1"
        '
        'mnuVariFilter
        '
        Me.mnuVariFilter.Checked = True
        Me.mnuVariFilter.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuVariFilter.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.No1MenuItem, Me.No2MenuItem, Me.No3MenuItem, Me.No3bMenuItem, Me.No4MenuItem, Me.IregularMenuItem, Me.ImperfectMenuItem, Me.ToolStripSeparator1, Me.ReleaseMenuItem})
        Me.mnuVariFilter.Name = "mnuVariFilter"
        Me.mnuVariFilter.Size = New System.Drawing.Size(89, 20)
        Me.mnuVariFilter.Text = "変化フィルタ(&F)"
        '
        'No1MenuItem
        '
        Me.No1MenuItem.Name = "No1MenuItem"
        Me.No1MenuItem.Size = New System.Drawing.Size(130, 22)
        Me.No1MenuItem.Tag = "1"
        Me.No1MenuItem.Text = "第１変化"
        '
        'No2MenuItem
        '
        Me.No2MenuItem.Name = "No2MenuItem"
        Me.No2MenuItem.Size = New System.Drawing.Size(130, 22)
        Me.No2MenuItem.Tag = "2"
        Me.No2MenuItem.Text = "第２変化"
        '
        'No3MenuItem
        '
        Me.No3MenuItem.Name = "No3MenuItem"
        Me.No3MenuItem.Size = New System.Drawing.Size(130, 22)
        Me.No3MenuItem.Tag = "3"
        Me.No3MenuItem.Text = "第３変化"
        '
        'No3bMenuItem
        '
        Me.No3bMenuItem.Name = "No3bMenuItem"
        Me.No3bMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.No3bMenuItem.Tag = "3b"
        Me.No3bMenuItem.Text = "第３ｂ変化"
        '
        'No4MenuItem
        '
        Me.No4MenuItem.Name = "No4MenuItem"
        Me.No4MenuItem.Size = New System.Drawing.Size(130, 22)
        Me.No4MenuItem.Tag = "4"
        Me.No4MenuItem.Text = "第４変化"
        '
        'IregularMenuItem
        '
        Me.IregularMenuItem.Name = "IregularMenuItem"
        Me.IregularMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.IregularMenuItem.Tag = "ireg"
        Me.IregularMenuItem.Text = "不規則動詞"
        '
        'ImperfectMenuItem
        '
        Me.ImperfectMenuItem.Name = "ImperfectMenuItem"
        Me.ImperfectMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.ImperfectMenuItem.Tag = "imper"
        Me.ImperfectMenuItem.Text = "不完全動詞"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(127, 6)
        '
        'ReleaseMenuItem
        '
        Me.ReleaseMenuItem.Name = "ReleaseMenuItem"
        Me.ReleaseMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.ReleaseMenuItem.Tag = "releas"
        Me.ReleaseMenuItem.Text = "解除"
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(354, 0)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(25, 32)
        Me.btnNext.TabIndex = 1
        Me.btnNext.Text = ">"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnLast
        '
        Me.btnLast.Location = New System.Drawing.Point(378, 0)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Size = New System.Drawing.Size(25, 32)
        Me.btnLast.TabIndex = 3
        Me.btnLast.Text = ">>"
        Me.btnLast.UseVisualStyleBackColor = True
        '
        'btnPrevious
        '
        Me.btnPrevious.Location = New System.Drawing.Point(167, 0)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(25, 32)
        Me.btnPrevious.TabIndex = 2
        Me.btnPrevious.Text = "<"
        Me.btnPrevious.UseVisualStyleBackColor = True
        '
        'btnFirst
        '
        Me.btnFirst.Location = New System.Drawing.Point(143, 0)
        Me.btnFirst.Name = "btnFirst"
        Me.btnFirst.Size = New System.Drawing.Size(25, 32)
        Me.btnFirst.TabIndex = 4
        Me.btnFirst.Text = "<<"
        Me.btnFirst.UseVisualStyleBackColor = True
        '
        'lblDep
        '
        Me.lblDep.AutoSize = True
        Me.lblDep.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.lblDep.ForeColor = System.Drawing.Color.Red
        Me.lblDep.Location = New System.Drawing.Point(1, 198)
        Me.lblDep.Name = "lblDep"
        Me.lblDep.Size = New System.Drawing.Size(56, 18)
        Me.lblDep.TabIndex = 18
        Me.lblDep.Text = "Label5"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(285, 141)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 22)
        Me.Label8.TabIndex = 11
        Me.Label8.Tag = "5"
        Me.Label8.Text = "Label"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(285, 92)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 22)
        Me.Label9.TabIndex = 10
        Me.Label9.Tag = "4"
        Me.Label9.Text = "Label"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(285, 43)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 22)
        Me.Label10.TabIndex = 9
        Me.Label10.Tag = "3"
        Me.Label10.Text = "Label"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(70, 141)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(57, 22)
        Me.Label11.TabIndex = 8
        Me.Label11.Tag = "2"
        Me.Label11.Text = "Label"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(70, 92)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 22)
        Me.Label12.TabIndex = 7
        Me.Label12.Tag = "1"
        Me.Label12.Text = "Label"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(70, 43)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 22)
        Me.Label13.TabIndex = 6
        Me.Label13.Tag = "0"
        Me.Label13.Text = "Label"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 146)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 15)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "未来"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 97)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 15)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "完了"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 48)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 15)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "現在"
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(11, 33)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(500, 1)
        Me.Label17.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(285, 10)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(58, 15)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "受動相"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(70, 10)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 15)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "能動相"
        '
        'pnlFoundation
        '
        Me.pnlFoundation.Controls.Add(Me.btnSentenseDisp)
        Me.pnlFoundation.Controls.Add(Me.btnMainPanel)
        Me.pnlFoundation.Controls.Add(Me.lblDep)
        Me.pnlFoundation.Controls.Add(Me.tbcLarge)
        Me.pnlFoundation.Controls.Add(Me.tbcSmall)
        Me.pnlFoundation.Controls.Add(Me.btnPrevious)
        Me.pnlFoundation.Controls.Add(Me.btnFirst)
        Me.pnlFoundation.Controls.Add(Me.btnLast)
        Me.pnlFoundation.Controls.Add(Me.btnNext)
        Me.pnlFoundation.Controls.Add(Me.lblVariation)
        Me.pnlFoundation.Controls.Add(Me.lblWord4M)
        Me.pnlFoundation.Controls.Add(Me.lblWord3M)
        Me.pnlFoundation.Controls.Add(Me.lblWord2M)
        Me.pnlFoundation.Controls.Add(Me.lblWord1M)
        Me.pnlFoundation.Controls.Add(Me.lblMeaning)
        Me.pnlFoundation.Controls.Add(Me.lblWord4)
        Me.pnlFoundation.Controls.Add(Me.lblWord3)
        Me.pnlFoundation.Controls.Add(Me.lblWord2)
        Me.pnlFoundation.Controls.Add(Me.cboVerbList)
        Me.pnlFoundation.Location = New System.Drawing.Point(11, 36)
        Me.pnlFoundation.Name = "pnlFoundation"
        Me.pnlFoundation.Size = New System.Drawing.Size(1005, 686)
        Me.pnlFoundation.TabIndex = 19
        Me.pnlFoundation.Visible = False
        '
        'btnSentenseDisp
        '
        Me.btnSentenseDisp.Font = New System.Drawing.Font("Arial Black", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSentenseDisp.Location = New System.Drawing.Point(10, 596)
        Me.btnSentenseDisp.Name = "btnSentenseDisp"
        Me.btnSentenseDisp.Size = New System.Drawing.Size(60, 60)
        Me.btnSentenseDisp.TabIndex = 20
        Me.btnSentenseDisp.Text = "e.g."
        Me.btnSentenseDisp.UseVisualStyleBackColor = True
        '
        'btnMainPanel
        '
        Me.btnMainPanel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMainPanel.Location = New System.Drawing.Point(933, 600)
        Me.btnMainPanel.Name = "btnMainPanel"
        Me.btnMainPanel.Size = New System.Drawing.Size(60, 60)
        Me.btnMainPanel.TabIndex = 19
        Me.btnMainPanel.Text = "MainPanel"
        Me.btnMainPanel.UseVisualStyleBackColor = True
        '
        'frmVerb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.pnlFoundation)
        Me.Controls.Add(Me.mnuStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmVerb"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Verb"
        Me.tbcLarge.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        Me.tbcSmall.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage18.PerformLayout()
        Me.TabPage19.ResumeLayout(False)
        Me.TabPage19.PerformLayout()
        Me.mnuStrip.ResumeLayout(False)
        Me.mnuStrip.PerformLayout()
        Me.pnlFoundation.ResumeLayout(False)
        Me.pnlFoundation.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
