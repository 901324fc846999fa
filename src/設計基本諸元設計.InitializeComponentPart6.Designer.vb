Partial Class 設計基本諸元設計
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(設計基本諸元設計))
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(107, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(140, 23)
        Me.Button3.TabIndex = 36
        Me.Button3.Text = " 評価１（各種設計１へ）"
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.Visible = False
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Navy
        Me.Label83.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label83.Enabled = False
        Me.Label83.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.White
        Me.Label83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label83.Location = New System.Drawing.Point(5, 22)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(51, 19)
        Me.Label83.TabIndex = 96
        Me.Label83.Text = "βS2(ﾟ)"
        Me.Label83.Visible = False
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.Silver
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel33.Controls.Add(Me.Label113)
        Me.Panel33.Controls.Add(Me.Label114)
        Me.Panel33.Controls.Add(Me.TextBox46)
        Me.Panel33.Controls.Add(Me.Label120)
        Me.Panel33.Controls.Add(Me.TextBox49)
        Me.Panel33.Controls.Add(Me.Label124)
        Me.Panel33.Controls.Add(Me.Label126)
        Me.Panel33.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel33.Enabled = False
        Me.Panel33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel33.Location = New System.Drawing.Point(250, 5)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(376, 54)
        Me.Panel33.TabIndex = 107
        Me.Panel33.Visible = False
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Navy
        Me.Label113.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label113.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label113.Location = New System.Drawing.Point(275, 8)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(65, 19)
        Me.Label113.TabIndex = 114
        Me.Label113.Text = "公差上限値"
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Navy
        Me.Label114.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label114.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label114.Location = New System.Drawing.Point(245, 31)
        Me.Label114.Margin = New System.Windows.Forms.Padding(0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(101, 19)
        Me.Label114.TabIndex = 113
        Me.Label114.Text = "0　　　公差下限値"
        '
        'TextBox46
        '
        Me.TextBox46.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox46.Location = New System.Drawing.Point(228, 6)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(44, 19)
        Me.TextBox46.TabIndex = 40
        Me.TextBox46.Text = "0"
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.Navy
        Me.Label120.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label120.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.White
        Me.Label120.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label120.Location = New System.Drawing.Point(170, 6)
        Me.Label120.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(50, 28)
        Me.Label120.TabIndex = 46
        Me.Label120.Text = "　誤差" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(-5～5)"
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.Color.Silver
        Me.TextBox49.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox49.Enabled = False
        Me.TextBox49.Location = New System.Drawing.Point(172, 34)
        Me.TextBox49.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(44, 19)
        Me.TextBox49.TabIndex = 34
        Me.TextBox49.Text = "0"
        Me.TextBox49.Visible = False
        '
        'Label124
        '
        Me.Label124.BackColor = System.Drawing.Color.Navy
        Me.Label124.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label124.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.White
        Me.Label124.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label124.Location = New System.Drawing.Point(96, 28)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(65, 19)
        Me.Label124.TabIndex = 43
        Me.Label124.Text = "ΔΣ1(mm)"
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.Color.Navy
        Me.Label126.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label126.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.White
        Me.Label126.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label126.Location = New System.Drawing.Point(15, 6)
        Me.Label126.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(126, 19)
        Me.Label126.TabIndex = 39
        Me.Label126.Text = "軸角組立誤差１(公差１)"
        '
        'TextBox32
        '
        Me.TextBox32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox32.Enabled = False
        Me.TextBox32.Location = New System.Drawing.Point(57, 36)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(44, 19)
        Me.TextBox32.TabIndex = 93
        Me.TextBox32.Text = "0"
        Me.TextBox32.Visible = False
        '
        'TextBox47
        '
        Me.TextBox47.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox47.Enabled = False
        Me.TextBox47.Location = New System.Drawing.Point(57, 0)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(44, 19)
        Me.TextBox47.TabIndex = 89
        Me.TextBox47.Text = "0"
        Me.TextBox47.Visible = False
        '
        'TextBox33
        '
        Me.TextBox33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox33.Enabled = False
        Me.TextBox33.Location = New System.Drawing.Point(57, 16)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(44, 19)
        Me.TextBox33.TabIndex = 92
        Me.TextBox33.Text = "0"
        Me.TextBox33.Visible = False
        '
        'TextBox31
        '
        Me.TextBox31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox31.Enabled = False
        Me.TextBox31.Location = New System.Drawing.Point(57, 55)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(44, 19)
        Me.TextBox31.TabIndex = 94
        Me.TextBox31.Text = "0"
        Me.TextBox31.Visible = False
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        '設計基本諸元設計
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1123, 722)
        Me.Controls.Add(Me.TabControl1)
        Me.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Name = "設計基本諸元設計"
        Me.Text = "基本諸元設計"
        Me.TabPage2.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel38.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel49.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.Panel53.ResumeLayout(False)
        Me.Panel44.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.Panel54.ResumeLayout(False)
        Me.Panel43.ResumeLayout(False)
        Me.Panel42.ResumeLayout(False)
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel46.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
