Partial Friend Class Form01
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me._Option2_1.Size = New System.Drawing.Size(81, 18)
        Me._Option2_1.TabIndex = 2
        Me._Option2_1.Text = "単相３線"
        Me._Option2_1.UseVisualStyleBackColor = False
        Me._Option2_0.BackColor = System.Drawing.SystemColors.Control
        Me._Option2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.SetIndex(Me._Option2_0, CType(0, Short))
        Me._Option2_0.Location = New System.Drawing.Point(8, 16)
        Me._Option2_0.Name = "_Option2_0"
        Me._Option2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option2_0.Size = New System.Drawing.Size(81, 18)
        Me._Option2_0.TabIndex = 1
        Me._Option2_0.Text = "単相２線"
        Me._Option2_0.UseVisualStyleBackColor = False
        Me.Frame18.BackColor = System.Drawing.SystemColors.Control
        Me.Frame18.Controls.Add(Me._Label12_15)
        Me.Frame18.Controls.Add(Me._Label14_15)
        Me.Frame18.Controls.Add(Me._Label12_14)
        Me.Frame18.Controls.Add(Me._Label14_14)
        Me.Frame18.Controls.Add(Me._Label12_13)
        Me.Frame18.Controls.Add(Me._Label14_13)
        Me.Frame18.Controls.Add(Me._Label12_12)
        Me.Frame18.Controls.Add(Me._Label14_12)
        Me.Frame18.Controls.Add(Me._Label12_11)
        Me.Frame18.Controls.Add(Me._Label12_10)
        Me.Frame18.Controls.Add(Me._Label14_11)
        Me.Frame18.Controls.Add(Me._Label14_10)
        Me.Frame18.Controls.Add(Me._Label12_9)
        Me.Frame18.Controls.Add(Me._Label12_8)
        Me.Frame18.Controls.Add(Me._Label14_9)
        Me.Frame18.Controls.Add(Me._Label14_8)
        Me.Frame18.Controls.Add(Me._Label12_4)
        Me.Frame18.Controls.Add(Me._Label14_4)
        Me.Frame18.Controls.Add(Me._Label12_5)
        Me.Frame18.Controls.Add(Me._Label14_5)
        Me.Frame18.Controls.Add(Me._Label12_6)
        Me.Frame18.Controls.Add(Me._Label14_6)
        Me.Frame18.Controls.Add(Me._Label14_7)
        Me.Frame18.Controls.Add(Me._Label12_7)
        Me.Frame18.Controls.Add(Me._Label12_0)
        Me.Frame18.Controls.Add(Me._Label12_1)
        Me.Frame18.Controls.Add(Me._Label12_2)
        Me.Frame18.Controls.Add(Me._Label12_3)
        Me.Frame18.Controls.Add(Me._Label14_0)
        Me.Frame18.Controls.Add(Me._Label14_1)
        Me.Frame18.Controls.Add(Me._Label14_2)
        Me.Frame18.Controls.Add(Me._Label14_3)
        Me.Frame18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame18.Location = New System.Drawing.Point(436, 148)
        Me.Frame18.Name = "Frame18"
        Me.Frame18.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame18.Size = New System.Drawing.Size(217, 181)
        Me.Frame18.TabIndex = 124
        Me.Frame18.TabStop = False
        Me.Frame18.Text = "入力レンジ(/DIV)"
        Me._Label12_15.AutoSize = True
        Me._Label12_15.BackColor = System.Drawing.Color.Transparent
        Me._Label12_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label12_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_15, CType(15, Short))
        Me._Label12_15.Location = New System.Drawing.Point(112, 156)
        Me._Label12_15.Name = "_Label12_15"
        Me._Label12_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_15.Size = New System.Drawing.Size(35, 13)
        Me._Label12_15.TabIndex = 156
        Me._Label12_15.Text = "ch16"
        Me._Label14_15.BackColor = System.Drawing.Color.Cyan
        Me._Label14_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label14_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_15, CType(15, Short))
        Me._Label14_15.Location = New System.Drawing.Point(152, 156)
        Me._Label14_15.Name = "_Label14_15"
        Me._Label14_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_15.Size = New System.Drawing.Size(53, 17)
        Me._Label14_15.TabIndex = 155
        Me._Label14_15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label12_14.AutoSize = True
        Me._Label12_14.BackColor = System.Drawing.Color.Transparent
        Me._Label12_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label12_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_14, CType(14, Short))
        Me._Label12_14.Location = New System.Drawing.Point(8, 156)
        Me._Label12_14.Name = "_Label12_14"
        Me._Label12_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_14.Size = New System.Drawing.Size(35, 13)
        Me._Label12_14.TabIndex = 154
        Me._Label12_14.Text = "ch15"
        Me._Label14_14.BackColor = System.Drawing.Color.Cyan
        Me._Label14_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label14_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_14, CType(14, Short))
        Me._Label14_14.Location = New System.Drawing.Point(48, 156)
        Me._Label14_14.Name = "_Label14_14"
        Me._Label14_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_14.Size = New System.Drawing.Size(53, 17)
        Me._Label14_14.TabIndex = 153
        Me._Label14_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label12_13.AutoSize = True
        Me._Label12_13.BackColor = System.Drawing.Color.Transparent
        Me._Label12_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label12_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_13, CType(13, Short))
        Me._Label12_13.Location = New System.Drawing.Point(112, 136)
        Me._Label12_13.Name = "_Label12_13"
        Me._Label12_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_13.Size = New System.Drawing.Size(35, 13)
        Me._Label12_13.TabIndex = 152
        Me._Label12_13.Text = "ch14"
        Me._Label14_13.BackColor = System.Drawing.Color.Cyan
        Me._Label14_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label14_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_13, CType(13, Short))
        Me._Label14_13.Location = New System.Drawing.Point(152, 136)
        Me._Label14_13.Name = "_Label14_13"
        Me._Label14_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_13.Size = New System.Drawing.Size(53, 17)
        Me._Label14_13.TabIndex = 151
        Me._Label14_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label12_12.AutoSize = True
        Me._Label12_12.BackColor = System.Drawing.Color.Transparent
        Me._Label12_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label12_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_12, CType(12, Short))
        Me._Label12_12.Location = New System.Drawing.Point(8, 136)
        Me._Label12_12.Name = "_Label12_12"
        Me._Label12_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_12.Size = New System.Drawing.Size(35, 13)
        Me._Label12_12.TabIndex = 150
        Me._Label12_12.Text = "ch13"
        Me._Label14_12.BackColor = System.Drawing.Color.Cyan
        Me._Label14_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label14_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_12, CType(12, Short))
        Me._Label14_12.Location = New System.Drawing.Point(48, 136)
        Me._Label14_12.Name = "_Label14_12"
        Me._Label14_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_12.Size = New System.Drawing.Size(53, 17)
        Me._Label14_12.TabIndex = 149
        Me._Label14_12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label12_11.AutoSize = True
        Me._Label12_11.BackColor = System.Drawing.Color.Transparent
        Me._Label12_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label12_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_11, CType(11, Short))
        Me._Label12_11.Location = New System.Drawing.Point(112, 116)
        Me._Label12_11.Name = "_Label12_11"
        Me._Label12_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_11.Size = New System.Drawing.Size(35, 13)
        Me._Label12_11.TabIndex = 148
        Me._Label12_11.Text = "ch12"
        Me._Label12_10.AutoSize = True
        Me._Label12_10.BackColor = System.Drawing.Color.Transparent
        Me._Label12_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label12_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_10, CType(10, Short))
        Me._Label12_10.Location = New System.Drawing.Point(8, 116)
        Me._Label12_10.Name = "_Label12_10"
        Me._Label12_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_10.Size = New System.Drawing.Size(35, 13)
        Me._Label12_10.TabIndex = 147
        Me._Label12_10.Text = "ch11"
        Me._Label14_11.BackColor = System.Drawing.Color.Cyan
        Me._Label14_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label14_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_11, CType(11, Short))
        Me._Label14_11.Location = New System.Drawing.Point(152, 116)
        Me._Label14_11.Name = "_Label14_11"
        Me._Label14_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_11.Size = New System.Drawing.Size(53, 17)
        Me._Label14_11.TabIndex = 146
        Me._Label14_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label14_10.BackColor = System.Drawing.Color.Cyan
        Me._Label14_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label14_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_10, CType(10, Short))
        Me._Label14_10.Location = New System.Drawing.Point(48, 116)
        Me._Label14_10.Name = "_Label14_10"
        Me._Label14_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_10.Size = New System.Drawing.Size(53, 17)
        Me._Label14_10.TabIndex = 145
        Me._Label14_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label12_9.AutoSize = True
        Me._Label12_9.BackColor = System.Drawing.Color.Transparent
        Me._Label12_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label12_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_9, CType(9, Short))
        Me._Label12_9.Location = New System.Drawing.Point(112, 96)
        Me._Label12_9.Name = "_Label12_9"
        Me._Label12_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_9.Size = New System.Drawing.Size(35, 13)
        Me._Label12_9.TabIndex = 144
        Me._Label12_9.Text = "ch10"
        Me._Label12_8.AutoSize = True
        Me._Label12_8.BackColor = System.Drawing.Color.Transparent
        Me._Label12_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label12_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_8, CType(8, Short))
        Me._Label12_8.Location = New System.Drawing.Point(8, 96)
        Me._Label12_8.Name = "_Label12_8"
        Me._Label12_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_8.Size = New System.Drawing.Size(28, 13)
        Me._Label12_8.TabIndex = 143
        Me._Label12_8.Text = "ch9"
        Me._Label14_9.BackColor = System.Drawing.Color.Cyan
        Me._Label14_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label14_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_9, CType(9, Short))
        Me._Label14_9.Location = New System.Drawing.Point(152, 96)
        Me._Label14_9.Name = "_Label14_9"
        Me._Label14_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_9.Size = New System.Drawing.Size(53, 17)
        Me._Label14_9.TabIndex = 142
        Me._Label14_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label14_8.BackColor = System.Drawing.Color.Cyan
        Me._Label14_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label14_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_8, CType(8, Short))
        Me._Label14_8.Location = New System.Drawing.Point(48, 96)
        Me._Label14_8.Name = "_Label14_8"
        Me._Label14_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_8.Size = New System.Drawing.Size(53, 17)
        Me._Label14_8.TabIndex = 141
        Me._Label14_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label12_4.AutoSize = True
        Me._Label12_4.BackColor = System.Drawing.Color.Transparent
        Me._Label12_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label12_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_4, CType(4, Short))
        Me._Label12_4.Location = New System.Drawing.Point(8, 56)
        Me._Label12_4.Name = "_Label12_4"
        Me._Label12_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_4.Size = New System.Drawing.Size(28, 13)
        Me._Label12_4.TabIndex = 140
        Me._Label12_4.Text = "ch5"
        Me._Label14_4.BackColor = System.Drawing.Color.Cyan
        Me._Label14_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label14_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_4, CType(4, Short))
        Me._Label14_4.Location = New System.Drawing.Point(48, 56)
        Me._Label14_4.Name = "_Label14_4"
        Me._Label14_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_4.Size = New System.Drawing.Size(53, 17)
        Me._Label14_4.TabIndex = 139
        Me._Label14_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label12_5.AutoSize = True
        Me._Label12_5.BackColor = System.Drawing.Color.Transparent
        Me._Label12_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label12_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_5, CType(5, Short))
        Me._Label12_5.Location = New System.Drawing.Point(112, 56)
        Me._Label12_5.Name = "_Label12_5"
        Me._Label12_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_5.Size = New System.Drawing.Size(28, 13)
        Me._Label12_5.TabIndex = 138
        Me._Label12_5.Text = "ch6"
        Me._Label14_5.BackColor = System.Drawing.Color.Cyan
        Me._Label14_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label14_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_5, CType(5, Short))
        Me._Label14_5.Location = New System.Drawing.Point(152, 56)
        Me._Label14_5.Name = "_Label14_5"
        Me._Label14_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_5.Size = New System.Drawing.Size(53, 17)
        Me._Label14_5.TabIndex = 137
        Me._Label14_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label12_6.AutoSize = True
        Me._Label12_6.BackColor = System.Drawing.Color.Transparent
        Me._Label12_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label12_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_6, CType(6, Short))
        Me._Label12_6.Location = New System.Drawing.Point(8, 76)
        Me._Label12_6.Name = "_Label12_6"
        Me._Label12_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_6.Size = New System.Drawing.Size(28, 13)
        Me._Label12_6.TabIndex = 136
        Me._Label12_6.Text = "ch7"
        Me._Label14_6.BackColor = System.Drawing.Color.Cyan
        Me._Label14_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label14_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_6, CType(6, Short))
        Me._Label14_6.Location = New System.Drawing.Point(48, 76)
        Me._Label14_6.Name = "_Label14_6"
        Me._Label14_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_6.Size = New System.Drawing.Size(53, 17)
        Me._Label14_6.TabIndex = 135
        Me._Label14_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label14_7.BackColor = System.Drawing.Color.Cyan
        Me._Label14_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label14_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_7, CType(7, Short))
        Me._Label14_7.Location = New System.Drawing.Point(152, 76)
        Me._Label14_7.Name = "_Label14_7"
        Me._Label14_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_7.Size = New System.Drawing.Size(53, 17)
        Me._Label14_7.TabIndex = 134
        Me._Label14_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label12_7.AutoSize = True
        Me._Label12_7.BackColor = System.Drawing.Color.Transparent
        Me._Label12_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label12_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_7, CType(7, Short))
        Me._Label12_7.Location = New System.Drawing.Point(112, 76)
        Me._Label12_7.Name = "_Label12_7"
        Me._Label12_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_7.Size = New System.Drawing.Size(28, 13)
        Me._Label12_7.TabIndex = 133
        Me._Label12_7.Text = "ch8"
        Me._Label12_0.AutoSize = True
        Me._Label12_0.BackColor = System.Drawing.Color.Transparent
        Me._Label12_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label12_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_0, CType(0, Short))
        Me._Label12_0.Location = New System.Drawing.Point(8, 16)
        Me._Label12_0.Name = "_Label12_0"
        Me._Label12_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_0.Size = New System.Drawing.Size(28, 13)
        Me._Label12_0.TabIndex = 132
        Me._Label12_0.Text = "ch1"
        Me._Label12_1.AutoSize = True
        Me._Label12_1.BackColor = System.Drawing.Color.Transparent
        Me._Label12_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label12_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_1, CType(1, Short))
        Me._Label12_1.Location = New System.Drawing.Point(112, 16)
        Me._Label12_1.Name = "_Label12_1"
        Me._Label12_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_1.Size = New System.Drawing.Size(28, 13)
        Me._Label12_1.TabIndex = 131
        Me._Label12_1.Text = "ch2"
        Me._Label12_2.AutoSize = True
        Me._Label12_2.BackColor = System.Drawing.Color.Transparent
        Me._Label12_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label12_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_2, CType(2, Short))
        Me._Label12_2.Location = New System.Drawing.Point(8, 36)
        Me._Label12_2.Name = "_Label12_2"
        Me._Label12_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_2.Size = New System.Drawing.Size(28, 13)
        Me._Label12_2.TabIndex = 130
        Me._Label12_2.Text = "ch3"
        Me._Label12_3.AutoSize = True
        Me._Label12_3.BackColor = System.Drawing.Color.Transparent
        Me._Label12_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label12_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_3, CType(3, Short))
        Me._Label12_3.Location = New System.Drawing.Point(112, 36)
        Me._Label12_3.Name = "_Label12_3"
        Me._Label12_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_3.Size = New System.Drawing.Size(28, 13)
        Me._Label12_3.TabIndex = 129
        Me._Label12_3.Text = "ch4"
        Me._Label14_0.BackColor = System.Drawing.Color.Cyan
        Me._Label14_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label14_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_0, CType(0, Short))
        Me._Label14_0.Location = New System.Drawing.Point(48, 16)
        Me._Label14_0.Name = "_Label14_0"
        Me._Label14_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_0.Size = New System.Drawing.Size(53, 17)
        Me._Label14_0.TabIndex = 128
        Me._Label14_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label14_1.BackColor = System.Drawing.Color.Cyan
        Me._Label14_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label14_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_1, CType(1, Short))
        Me._Label14_1.Location = New System.Drawing.Point(152, 16)
        Me._Label14_1.Name = "_Label14_1"
        Me._Label14_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_1.Size = New System.Drawing.Size(53, 17)
        Me._Label14_1.TabIndex = 127
        Me._Label14_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label14_2.BackColor = System.Drawing.Color.Cyan
        Me._Label14_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label14_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_2, CType(2, Short))
        Me._Label14_2.Location = New System.Drawing.Point(48, 36)
        Me._Label14_2.Name = "_Label14_2"
        Me._Label14_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_2.Size = New System.Drawing.Size(53, 17)
        Me._Label14_2.TabIndex = 126
        Me._Label14_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label14_3.BackColor = System.Drawing.Color.Cyan
        Me._Label14_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label14_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_3, CType(3, Short))
        Me._Label14_3.Location = New System.Drawing.Point(152, 36)
        Me._Label14_3.Name = "_Label14_3"
        Me._Label14_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_3.Size = New System.Drawing.Size(53, 19)
        Me._Label14_3.TabIndex = 125
        Me._Label14_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Frame13.BackColor = System.Drawing.SystemColors.Control
        Me.Frame13.Controls.Add(Me.Check4)
        Me.Frame13.Controls.Add(Me.Dir1)
        Me.Frame13.Controls.Add(Me.File1)
        Me.Frame13.Controls.Add(Me.Drive1)
        Me.Frame13.Controls.Add(Me._Label34_0)
        Me.Frame13.Controls.Add(Me._Label36_0)
        Me.Frame13.Controls.Add(Me._Label34_1)
        Me.Frame13.Controls.Add(Me._Label36_1)
        Me.Frame13.Controls.Add(Me._Label36_2)
        Me.Frame13.Controls.Add(Me._Label34_2)
        Me.Frame13.Controls.Add(Me.Label4)
        Me.Frame13.Controls.Add(Me.Label5)
        Me.Frame13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame13.Location = New System.Drawing.Point(4, 304)
        Me.Frame13.Name = "Frame13"
        Me.Frame13.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame13.Size = New System.Drawing.Size(353, 178)
        Me.Frame13.TabIndex = 54
        Me.Frame13.TabStop = False
        Me.Frame13.Text = "入力データフォルダ"
        Me.Check4.BackColor = System.Drawing.SystemColors.Control
        Me.Check4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4.Location = New System.Drawing.Point(184, 0)
        Me.Check4.Name = "Check4"
        Me.Check4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check4.Size = New System.Drawing.Size(99, 16)
        Me.Check4.TabIndex = 219
        Me.Check4.Text = "8840(*.wev)"
        Me.Check4.UseVisualStyleBackColor = False
        Me.Dir1.BackColor = System.Drawing.SystemColors.Window
        Me.Dir1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Dir1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Dir1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Dir1.FormattingEnabled = True
        Me.Dir1.IntegralHeight = False
        Me.Dir1.Location = New System.Drawing.Point(4, 32)
        Me.Dir1.Name = "Dir1"
        Me.Dir1.Size = New System.Drawing.Size(173, 111)
        Me.Dir1.TabIndex = 183
        Me.File1.BackColor = System.Drawing.SystemColors.Window
        Me.File1.Cursor = System.Windows.Forms.Cursors.Default
        Me.File1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.File1.FormattingEnabled = True
        Me.File1.Location = New System.Drawing.Point(180, 56)
        Me.File1.Name = "File1"
        Me.File1.Pattern = "*.MEM"
        Me.File1.Size = New System.Drawing.Size(170, 82)
        Me.File1.TabIndex = 123
        Me.Drive1.BackColor = System.Drawing.SystemColors.Window
        Me.Drive1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Drive1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Drive1.FormattingEnabled = True
        Me.Drive1.Location = New System.Drawing.Point(184, 32)
        Me.Drive1.Name = "Drive1"
        Me.Drive1.Size = New System.Drawing.Size(165, 21)
        Me.Drive1.TabIndex = 57
        Me._Label34_0.AutoSize = True
        Me._Label34_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label34_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label34_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.SetIndex(Me._Label34_0, CType(0, Short))
        Me._Label34_0.Location = New System.Drawing.Point(3, 142)
        Me._Label34_0.Name = "_Label34_0"
        Me._Label34_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label34_0.Size = New System.Drawing.Size(59, 13)
        Me._Label34_0.TabIndex = 192
        Me._Label34_0.Text = "測定期間"
        Me._Label36_0.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me._Label36_0.BackColor = System.Drawing.Color.Cyan
        Me._Label36_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label36_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label36_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label36_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.SetIndex(Me._Label36_0, CType(0, Short))
        Me._Label36_0.Location = New System.Drawing.Point(45, 157)
        Me._Label36_0.Name = "_Label36_0"
        Me._Label36_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label36_0.Size = New System.Drawing.Size(120, 15)
        Me._Label36_0.TabIndex = 191
        Me._Label36_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label34_1.AutoSize = True
        Me._Label34_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label34_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label34_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.SetIndex(Me._Label34_1, CType(1, Short))
        Me._Label34_1.Location = New System.Drawing.Point(170, 156)
        Me._Label34_1.Name = "_Label34_1"
        Me._Label34_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label34_1.Size = New System.Drawing.Size(20, 13)
        Me._Label34_1.TabIndex = 190
        Me._Label34_1.Text = "～"
        Me._Label36_1.BackColor = System.Drawing.Color.Cyan
        Me._Label36_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label36_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label36_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label36_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.SetIndex(Me._Label36_1, CType(1, Short))
        Me._Label36_1.Location = New System.Drawing.Point(193, 157)
        Me._Label36_1.Name = "_Label36_1"
        Me._Label36_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label36_1.Size = New System.Drawing.Size(129, 15)
        Me._Label36_1.TabIndex = 189
        Me._Label36_2.AutoSize = True
        Me._Label36_2.BackColor = System.Drawing.Color.Cyan
        Me._Label36_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label36_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label36_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.SetIndex(Me._Label36_2, CType(2, Short))
        Me._Label36_2.Location = New System.Drawing.Point(236, 140)
        Me._Label36_2.Name = "_Label36_2"
        Me._Label36_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label36_2.Size = New System.Drawing.Size(2, 15)
        Me._Label36_2.TabIndex = 188
        Me._Label36_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label34_2.AutoSize = True
        Me._Label34_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label34_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label34_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.SetIndex(Me._Label34_2, CType(2, Short))
        Me._Label34_2.Location = New System.Drawing.Point(248, 140)
        Me._Label34_2.Name = "_Label34_2"
        Me._Label34_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label34_2.Size = New System.Drawing.Size(41, 13)
        Me._Label34_2.TabIndex = 187
        Me._Label34_2.Text = "データ"
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(184, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(105, 17)
        Me.Label4.TabIndex = 56
        Me.Label4.Text = "ドライブ装置"
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Location = New System.Drawing.Point(8, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(121, 17)
        Me.Label5.TabIndex = 55
        Me.Label5.Text = "ディレクトリー"
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Red
        Me.Label41.Location = New System.Drawing.Point(150, 521)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(189, 29)
        Me.Label41.TabIndex = 218
        Me.Label41.Text = "データロード中"
        Me.Label41.Visible = False
        Me.Frame11.BackColor = System.Drawing.SystemColors.Control
        Me.Frame11.Controls.Add(Me._Text1_1)
        Me.Frame11.Controls.Add(Me._Option12_1)
        Me.Frame11.Controls.Add(Me._Option12_0)
        Me.Frame11.Controls.Add(Me.Text3)
        Me.Frame11.Controls.Add(Me._Text2_0)
        Me.Frame11.Controls.Add(Me._Text1_0)
        Me.Frame11.Controls.Add(Me._Label17_1)
        Me.Frame11.Controls.Add(Me._Label1_1)
        Me.Frame11.Controls.Add(Me.Label19)
        Me.Frame11.Controls.Add(Me.Label3)
        Me.Frame11.Controls.Add(Me._Label18_0)
        Me.Frame11.Controls.Add(Me._Label2_0)
        Me.Frame11.Controls.Add(Me._Label17_0)
        Me.Frame11.Controls.Add(Me._Label1_0)
        Me.Frame11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame11.Location = New System.Drawing.Point(4, 140)
        Me.Frame11.Name = "Frame11"
        Me.Frame11.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame11.Size = New System.Drawing.Size(161, 157)
        Me.Frame11.TabIndex = 44
        Me.Frame11.TabStop = False
        Me.Frame11.Text = "入力変換値"
        Me._Option12_1.BackColor = System.Drawing.SystemColors.Control
        Me._Option12_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option12_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option12_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option12.SetIndex(Me._Option12_1, CType(1, Short))
        Me._Option12_1.Location = New System.Drawing.Point(80, 20)
        Me._Option12_1.Name = "_Option12_1"
        Me._Option12_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option12_1.Size = New System.Drawing.Size(65, 17)
        Me._Option12_1.TabIndex = 62
        Me._Option12_1.TabStop = True
        Me._Option12_1.Text = "ｸﾗﾝﾌﾟ"
        Me._Option12_1.UseVisualStyleBackColor = False
        Me._Option12_0.BackColor = System.Drawing.SystemColors.Control
        Me._Option12_0.Checked = True
        Me._Option12_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option12_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option12_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option12.SetIndex(Me._Option12_0, CType(0, Short))
        Me._Option12_0.Location = New System.Drawing.Point(8, 20)
        Me._Option12_0.Name = "_Option12_0"
        Me._Option12_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option12_0.Size = New System.Drawing.Size(57, 17)
        Me._Option12_0.TabIndex = 61
        Me._Option12_0.TabStop = True
        Me._Option12_0.Text = "ｼｬﾝﾄ"
        Me._Option12_0.UseVisualStyleBackColor = False
        Me._Label17_1.BackColor = System.Drawing.Color.Transparent
        Me._Label17_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label17_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label17.SetIndex(Me._Label17_1, CType(1, Short))
        Me._Label17_1.Location = New System.Drawing.Point(128, 72)
        Me._Label17_1.Name = "_Label17_1"
        Me._Label17_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label17_1.Size = New System.Drawing.Size(17, 17)
        Me._Label17_1.TabIndex = 65
        Me._Label17_1.Text = "Ａ"
        Me._Label1_1.BackColor = System.Drawing.Color.Transparent
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Enabled = False
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(8, 72)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(73, 21)
        Me._Label1_1.TabIndex = 63
        Me._Label1_1.Text = "ｸﾗﾝﾌﾟﾚﾝｼﾞ"
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label19.Location = New System.Drawing.Point(128, 128)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(17, 21)
        Me.Label19.TabIndex = 53
        Me.Label19.Text = "倍"
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(8, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(57, 17)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "ＣＴ比"
        Me._Label18_0.BackColor = System.Drawing.Color.Transparent
        Me._Label18_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label18_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label18.SetIndex(Me._Label18_0, CType(0, Short))
        Me._Label18_0.Location = New System.Drawing.Point(128, 100)
        Me._Label18_0.Name = "_Label18_0"
        Me._Label18_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label18_0.Size = New System.Drawing.Size(17, 21)
        Me._Label18_0.TabIndex = 50
        Me._Label18_0.Text = "倍"
        Me._Label2_0.BackColor = System.Drawing.Color.Transparent
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
        Me._Label2_0.Location = New System.Drawing.Point(8, 104)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(57, 17)
        Me._Label2_0.TabIndex = 48
        Me._Label2_0.Text = "ＰＴ比"
        Me._Label17_0.BackColor = System.Drawing.Color.Transparent
        Me._Label17_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label17_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label17.SetIndex(Me._Label17_0, CType(0, Short))
        Me._Label17_0.Location = New System.Drawing.Point(128, 44)
        Me._Label17_0.Name = "_Label17_0"
        Me._Label17_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label17_0.Size = New System.Drawing.Size(17, 21)
        Me._Label17_0.TabIndex = 47
        Me._Label17_0.Text = "Ω"
        Me._Label1_0.BackColor = System.Drawing.Color.Transparent
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(8, 44)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(73, 21)
        Me._Label1_0.TabIndex = 45
        Me._Label1_0.Text = "ｼｬﾝﾄ抵抗"
        Me.Frame16.BackColor = System.Drawing.SystemColors.Control
        Me.Frame16.Controls.Add(Me._Text10_8)
        Me.Frame16.Controls.Add(Me._Text11_8)
        Me.Frame16.Controls.Add(Me._Text10_7)
        Me.Frame16.Controls.Add(Me._Text11_7)
        Me.Frame16.Controls.Add(Me._Text11_6)
        Me.Frame16.Controls.Add(Me._Text10_6)
        Me.Frame16.Controls.Add(Me._Text11_5)
        Me.Frame16.Controls.Add(Me._Text10_5)
        Me.Frame16.Controls.Add(Me._Text11_4)
        Me.Frame16.Controls.Add(Me._Text10_4)
        Me.Frame16.Controls.Add(Me._Text11_3)
        Me.Frame16.Controls.Add(Me._Text10_3)
        Me.Frame16.Controls.Add(Me._Text11_2)
        Me.Frame16.Controls.Add(Me._Text10_2)
        Me.Frame16.Controls.Add(Me._Text11_1)
        Me.Frame16.Controls.Add(Me._Text10_1)
        Me.Frame16.Controls.Add(Me._Text11_0)
        Me.Frame16.Controls.Add(Me._Text10_0)
        Me.Frame16.Controls.Add(Me._Text2_1)
        Me.Frame16.Controls.Add(Me._Label2_3)
        Me.Frame16.Controls.Add(Me._Label2_2)
        Me.Frame16.Controls.Add(Me._Label27_8)
        Me.Frame16.Controls.Add(Me._Label27_7)
        Me.Frame16.Controls.Add(Me._Label27_6)
        Me.Frame16.Controls.Add(Me._Label27_5)
        Me.Frame16.Controls.Add(Me._Label27_4)
        Me.Frame16.Controls.Add(Me._Label27_3)
        Me.Frame16.Controls.Add(Me._Label27_2)
        Me.Frame16.Controls.Add(Me._Label27_1)
        Me.Frame16.Controls.Add(Me._Label27_0)
        Me.Frame16.Controls.Add(Me._Label2_1)
        Me.Frame16.Controls.Add(Me._Label18_1)
        Me.Frame16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame16.Location = New System.Drawing.Point(8, 140)
        Me.Frame16.Name = "Frame16"
        Me.Frame16.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame16.Size = New System.Drawing.Size(161, 163)
        Me.Frame16.TabIndex = 84
        Me.Frame16.TabStop = False
        Me.Frame16.Text = "入力変換値"
        Me.Frame16.Visible = False
        Me._Label2_3.AutoSize = True
        Me._Label2_3.BackColor = System.Drawing.Color.Transparent
        Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.SetIndex(Me._Label2_3, CType(3, Short))
        Me._Label2_3.Location = New System.Drawing.Point(96, 32)
        Me._Label2_3.Name = "_Label2_3"
        Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_3.Size = New System.Drawing.Size(70, 13)
        Me._Label2_3.TabIndex = 216
        Me._Label2_3.Text = "ｸﾗﾝﾌﾟﾚﾝｼﾞ"
        Me._Label2_2.AutoSize = True
        Me._Label2_2.BackColor = System.Drawing.Color.Transparent
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
        Me._Label2_2.Location = New System.Drawing.Point(56, 28)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(35, 13)
        Me._Label2_2.TabIndex = 215
        Me._Label2_2.Text = "CT比"
        Me._Label27_8.BackColor = System.Drawing.Color.Transparent
        Me._Label27_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label27_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub
#End Region
End Class
