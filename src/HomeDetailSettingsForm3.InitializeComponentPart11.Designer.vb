Partial Class HomeDetailSettingsForm3
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        'Label927
        Label927.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label927.Cursor = System.Windows.Forms.Cursors.Default
        Label927.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label927.ForeColor = System.Drawing.Color.Olive
        Label927.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label927.Location = New System.Drawing.Point(31, 60)
        Label927.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label927.Name = "Label927"
        Label927.Size = New System.Drawing.Size(135, 19)
        Label927.TabIndex = 507
        Label927.Text = "【JSME】"
        'Label2
        Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label2.Location = New System.Drawing.Point(456, 100)
        Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(273, 19)
        Label2.TabIndex = 531
        Label2.Text = "※曲げ強さと同じです．解析時に表示されます．"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label889
        Label889.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label889.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label889.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Label889.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label889.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label889.Location = New System.Drawing.Point(14, 12)
        Label889.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label889.Name = "Label889"
        Label889.Size = New System.Drawing.Size(94, 19)
        Label889.TabIndex = 366
        Label889.Text = "歯面強さ"
        Label889.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Panel99
        Panel99.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Panel99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel99.Controls.Add(Panel98)
        Panel99.Location = New System.Drawing.Point(-2, -2)
        Panel99.Name = "Panel99"
        Panel99.Size = New System.Drawing.Size(1017, 622)
        Panel99.TabIndex = 573
        'Panel98
        Panel98.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Panel98.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel98.Controls.Add(Label145)
        Panel98.Controls.Add(Label435)
        Panel98.Controls.Add(Label106)
        Panel98.ForeColor = System.Drawing.Color.Yellow
        Panel98.Location = New System.Drawing.Point(3, 3)
        Panel98.Margin = New System.Windows.Forms.Padding(0)
        Panel98.Name = "Panel98"
        Panel98.Size = New System.Drawing.Size(1005, 42)
        Panel98.TabIndex = 595
        'Label145
        Label145.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label145.Cursor = System.Windows.Forms.Cursors.Default
        Label145.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Label145.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label145.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label145.Location = New System.Drawing.Point(153, 21)
        Label145.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label145.Name = "Label145"
        Label145.Size = New System.Drawing.Size(567, 17)
        Label145.TabIndex = 574
        Label145.Text = "※数値は関連する便覧，規格，解説書，インターネット上の解説，メーカーカタログ等を参照して決定" &
    "ください．"
        'Label435
        Label435.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label435.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Label435.ForeColor = System.Drawing.Color.Yellow
        Label435.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label435.Location = New System.Drawing.Point(30, 10)
        Label435.Margin = New System.Windows.Forms.Padding(0)
        Label435.Name = "Label435"
        Label435.Size = New System.Drawing.Size(100, 19)
        Label435.TabIndex = 575
        Label435.Text = "【係数②】"
        Label435.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label106
        Label106.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label106.Cursor = System.Windows.Forms.Cursors.Default
        Label106.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Label106.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Label106.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label106.Location = New System.Drawing.Point(153, 5)
        Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label106.Name = "Label106"
        Label106.Size = New System.Drawing.Size(300, 16)
        Label106.TabIndex = 572
        Label106.Text = "※用語・記号等は主として各解法に従います．"
        'Button4
        Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Button4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Button4.ForeColor = System.Drawing.Color.Yellow
        Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Button4.Location = New System.Drawing.Point(614, 0)
        Button4.Margin = New System.Windows.Forms.Padding(0)
        Button4.Name = "Button4"
        Button4.Size = New System.Drawing.Size(134, 27)
        Button4.TabIndex = 304
        Button4.Text = "解析結果へ"
        Button4.UseVisualStyleBackColor = False
        'Button9
        Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Button9.Cursor = System.Windows.Forms.Cursors.Default
        Button9.ForeColor = System.Drawing.Color.Yellow
        Button9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Button9.Location = New System.Drawing.Point(748, 0)
        Button9.Margin = New System.Windows.Forms.Padding(0)
        Button9.Name = "Button9"
        Button9.Size = New System.Drawing.Size(136, 27)
        Button9.TabIndex = 379
        Button9.Text = "Back　基本諸元設計へ"
        Button9.UseVisualStyleBackColor = False
        'TextBox57
        TextBox57.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        TextBox57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox57.Enabled = False
        TextBox57.Location = New System.Drawing.Point(287, 102)
        TextBox57.Margin = New System.Windows.Forms.Padding(0)
        TextBox57.Name = "TextBox57"
        TextBox57.Size = New System.Drawing.Size(62, 19)
        TextBox57.TabIndex = 359
        TextBox57.Text = "26.66"
        'Label187
        Label187.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label187.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Label187.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Label187.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label187.Location = New System.Drawing.Point(415, 279)
        Label187.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label187.Name = "Label187"
        Label187.Size = New System.Drawing.Size(140, 16)
        Label187.TabIndex = 542
        Label187.Text = "かみあい時の正面圧力角"
        Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label188
        Label188.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label188.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Label188.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Label188.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label188.Location = New System.Drawing.Point(415, 257)
        Label188.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label188.Name = "Label188"
        Label188.Size = New System.Drawing.Size(199, 19)
        Label188.TabIndex = 543
        Label188.Text = "(転位零の歯直角圧力角)"
        Label188.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'HomeDetailSettingsForm3
        AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        ClientSize = New System.Drawing.Size(1123, 746)
        Controls.Add(Button9)
        Controls.Add(Button4)
        Controls.Add(Button6)
        Controls.Add(TabControl1)
        Controls.Add(Button20)
        Controls.Add(Button17)
        Controls.Add(Button16)
        Name = "HomeDetailSettingsForm3"
        Text = "ホーム詳細設定Ⅳ"
        TabPage3.ResumeLayout(False)
        Panel1.ResumeLayout(False)
        Panel13.ResumeLayout(False)
        Panel13.PerformLayout()
        Panel66.ResumeLayout(False)
        Panel66.PerformLayout()
        Panel4.ResumeLayout(False)
        Panel4.PerformLayout()
        Panel76.ResumeLayout(False)
        Panel76.PerformLayout()
        Panel29.ResumeLayout(False)
        Panel48.ResumeLayout(False)
        TabPage6.ResumeLayout(False)
        Panel17.ResumeLayout(False)
        Panel17.PerformLayout()
        Panel42.ResumeLayout(False)
        Panel43.ResumeLayout(False)
        Panel43.PerformLayout()
        Panel40.ResumeLayout(False)
        Panel31.ResumeLayout(False)
        Panel32.ResumeLayout(False)
        Panel32.PerformLayout()
        Panel36.ResumeLayout(False)
        Panel34.ResumeLayout(False)
        Panel35.ResumeLayout(False)
        Panel35.PerformLayout()
        Panel19.ResumeLayout(False)
        Panel30.ResumeLayout(False)
        Panel30.PerformLayout()
        Panel33.ResumeLayout(False)
        Panel8.ResumeLayout(False)
        Panel74.ResumeLayout(False)
        TabControl1.ResumeLayout(False)
        TabPage1.ResumeLayout(False)
        Panel15.ResumeLayout(False)
        Panel2.ResumeLayout(False)
        Panel14.ResumeLayout(False)
        TabPage10.ResumeLayout(False)
        Panel28.ResumeLayout(False)
        Panel5.ResumeLayout(False)
        Panel67.ResumeLayout(False)
        Panel67.PerformLayout()
        Panel41.ResumeLayout(False)
        Panel41.PerformLayout()
        Panel114.ResumeLayout(False)
        Panel115.ResumeLayout(False)
        TabPage11.ResumeLayout(False)
        Panel18.ResumeLayout(False)
        Panel6.ResumeLayout(False)
        Panel6.PerformLayout()
        Panel9.ResumeLayout(False)
        Panel9.PerformLayout()
        Panel7.ResumeLayout(False)
        Panel7.PerformLayout()
        Panel77.ResumeLayout(False)
        Panel77.PerformLayout()
        Panel22.ResumeLayout(False)
        Panel22.PerformLayout()
        Panel25.ResumeLayout(False)
        Panel25.PerformLayout()
        Panel53.ResumeLayout(False)
        Panel10.ResumeLayout(False)
        TabPage12.ResumeLayout(False)
        Panel24.ResumeLayout(False)
        Panel70.ResumeLayout(False)
        Panel70.PerformLayout()
        Panel39.ResumeLayout(False)
        Panel39.PerformLayout()
        Panel46.ResumeLayout(False)
        Panel11.ResumeLayout(False)
        Panel11.PerformLayout()
        Panel12.ResumeLayout(False)
        Panel12.PerformLayout()
        Panel91.ResumeLayout(False)
        Panel89.ResumeLayout(False)
        TabPage4.ResumeLayout(False)
        Panel37.ResumeLayout(False)
        Panel38.ResumeLayout(False)
        Panel38.PerformLayout()
        Panel44.ResumeLayout(False)
        Panel44.PerformLayout()
        Panel95.ResumeLayout(False)
        Panel94.ResumeLayout(False)
        TabPage15.ResumeLayout(False)
        Panel125.ResumeLayout(False)
        Panel127.ResumeLayout(False)
        Panel127.PerformLayout()
        Panel97.ResumeLayout(False)
        Panel96.ResumeLayout(False)
        TabPage16.ResumeLayout(False)
        Panel136.ResumeLayout(False)
        Panel140.ResumeLayout(False)
        Panel140.PerformLayout()
        Panel99.ResumeLayout(False)
        Panel98.ResumeLayout(False)
        ResumeLayout(False)
    End Sub
End Class
