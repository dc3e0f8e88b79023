Partial Class Form01
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me._Text10_4.Location = New System.Drawing.Point(52, 108)
        Me._Text10_4.MaxLength = 0
        Me._Text10_4.Name = "_Text10_4"
        Me._Text10_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text10_4.Size = New System.Drawing.Size(37, 19)
        Me._Text10_4.TabIndex = 101
        Me._Text10_4.Text = "1"
        Me._Text10_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me._Text10_4, "1次電流／2次電流")
        Me._Text11_3.AcceptsReturn = True
        Me._Text11_3.BackColor = System.Drawing.SystemColors.Window
        Me._Text11_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text11_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text11_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text11.SetIndex(Me._Text11_3, CType(3, Short))
        Me._Text11_3.Location = New System.Drawing.Point(100, 92)
        Me._Text11_3.MaxLength = 0
        Me._Text11_3.Name = "_Text11_3"
        Me._Text11_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text11_3.Size = New System.Drawing.Size(49, 19)
        Me._Text11_3.TabIndex = 99
        Me._Text11_3.Text = "2"
        Me._Text11_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me._Text11_3, "レンジ設定値に対する出力電圧は0.2Vで計算します")
        Me._Text10_3.AcceptsReturn = True
        Me._Text10_3.BackColor = System.Drawing.SystemColors.Window
        Me._Text10_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text10_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text10_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text10.SetIndex(Me._Text10_3, CType(3, Short))
        Me._Text10_3.Location = New System.Drawing.Point(52, 92)
        Me._Text10_3.MaxLength = 0
        Me._Text10_3.Name = "_Text10_3"
        Me._Text10_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text10_3.Size = New System.Drawing.Size(37, 19)
        Me._Text10_3.TabIndex = 98
        Me._Text10_3.Text = "1"
        Me._Text10_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me._Text10_3, "1次電流／2次電流")
        Me._Text11_2.AcceptsReturn = True
        Me._Text11_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text11_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text11_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text11_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text11.SetIndex(Me._Text11_2, CType(2, Short))
        Me._Text11_2.Location = New System.Drawing.Point(100, 76)
        Me._Text11_2.MaxLength = 0
        Me._Text11_2.Name = "_Text11_2"
        Me._Text11_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text11_2.Size = New System.Drawing.Size(49, 19)
        Me._Text11_2.TabIndex = 96
        Me._Text11_2.Text = "2"
        Me._Text11_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me._Text11_2, "レンジ設定値に対する出力電圧は0.2Vで計算します")
        Me._Text10_2.AcceptsReturn = True
        Me._Text10_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text10_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text10_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text10_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text10.SetIndex(Me._Text10_2, CType(2, Short))
        Me._Text10_2.Location = New System.Drawing.Point(52, 76)
        Me._Text10_2.MaxLength = 0
        Me._Text10_2.Name = "_Text10_2"
        Me._Text10_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text10_2.Size = New System.Drawing.Size(37, 19)
        Me._Text10_2.TabIndex = 95
        Me._Text10_2.Text = "1"
        Me._Text10_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me._Text10_2, "1次電流／2次電流")
        Me._Text11_1.AcceptsReturn = True
        Me._Text11_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text11_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text11_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text11_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text11.SetIndex(Me._Text11_1, CType(1, Short))
        Me._Text11_1.Location = New System.Drawing.Point(100, 60)
        Me._Text11_1.MaxLength = 0
        Me._Text11_1.Name = "_Text11_1"
        Me._Text11_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text11_1.Size = New System.Drawing.Size(49, 19)
        Me._Text11_1.TabIndex = 93
        Me._Text11_1.Text = "2"
        Me._Text11_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me._Text11_1, "レンジ設定値に対する出力電圧は0.2Vで計算します")
        Me._Text10_1.AcceptsReturn = True
        Me._Text10_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text10_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text10_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text10_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text10.SetIndex(Me._Text10_1, CType(1, Short))
        Me._Text10_1.Location = New System.Drawing.Point(52, 60)
        Me._Text10_1.MaxLength = 0
        Me._Text10_1.Name = "_Text10_1"
        Me._Text10_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text10_1.Size = New System.Drawing.Size(37, 19)
        Me._Text10_1.TabIndex = 92
        Me._Text10_1.Text = "1"
        Me._Text10_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me._Text10_1, "1次電流／2次電流")
        Me._Text11_0.AcceptsReturn = True
        Me._Text11_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text11_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text11_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text11_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text11.SetIndex(Me._Text11_0, CType(0, Short))
        Me._Text11_0.Location = New System.Drawing.Point(100, 44)
        Me._Text11_0.MaxLength = 0
        Me._Text11_0.Name = "_Text11_0"
        Me._Text11_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text11_0.Size = New System.Drawing.Size(49, 19)
        Me._Text11_0.TabIndex = 90
        Me._Text11_0.Text = "2"
        Me._Text11_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me._Text11_0, "レンジ設定値に対する出力電圧は0.2Vで計算します")
        Me._Text10_0.AcceptsReturn = True
        Me._Text10_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text10_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text10_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text10_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text10.SetIndex(Me._Text10_0, CType(0, Short))
        Me._Text10_0.Location = New System.Drawing.Point(52, 44)
        Me._Text10_0.MaxLength = 0
        Me._Text10_0.Name = "_Text10_0"
        Me._Text10_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text10_0.Size = New System.Drawing.Size(37, 19)
        Me._Text10_0.TabIndex = 89
        Me._Text10_0.Text = "1"
        Me._Text10_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me._Text10_0, "1次電流／2次電流")
        Me._Text2_1.AcceptsReturn = True
        Me._Text2_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Text2.SetIndex(Me._Text2_1, CType(1, Short))
        Me._Text2_1.Location = New System.Drawing.Point(92, 12)
        Me._Text2_1.MaxLength = 0
        Me._Text2_1.Name = "_Text2_1"
        Me._Text2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_1.Size = New System.Drawing.Size(41, 20)
        Me._Text2_1.TabIndex = 85
        Me._Text2_1.Text = "60"
        Me._Text2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me._Text2_1, "1次電圧／2次電圧")
        Me._Check1_14.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check1_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_14, CType(14, Short))
        Me._Check1_14.Location = New System.Drawing.Point(8, 30)
        Me._Check1_14.Name = "_Check1_14"
        Me._Check1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_14.Size = New System.Drawing.Size(53, 16)
        Me._Check1_14.TabIndex = 209
        Me._Check1_14.Text = "反転"
        Me.ToolTip1.SetToolTip(Me._Check1_14, "クランプ向きが反対の場合にチックをつけます。")
        Me._Check1_14.UseVisualStyleBackColor = False
        Me._Check1_15.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check1_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_15, CType(15, Short))
        Me._Check1_15.Location = New System.Drawing.Point(0, 32)
        Me._Check1_15.Name = "_Check1_15"
        Me._Check1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_15.Size = New System.Drawing.Size(67, 17)
        Me._Check1_15.TabIndex = 210
        Me._Check1_15.Text = "電圧V結"
        Me.ToolTip1.SetToolTip(Me._Check1_15, "線間電圧を入力した場合にチェックをつけます。")
        Me._Check1_15.UseVisualStyleBackColor = False
        Me.Check2.BackColor = System.Drawing.SystemColors.Control
        Me.Check2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check2.Location = New System.Drawing.Point(164, 12)
        Me.Check2.Name = "Check2"
        Me.Check2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check2.Size = New System.Drawing.Size(61, 17)
        Me.Check2.TabIndex = 214
        Me.Check2.Text = "相入替"
        Me.ToolTip1.SetToolTip(Me.Check2, "R-SとT-Sのデータを入れ替えます。")
        Me.Check2.UseVisualStyleBackColor = False
        Me._Check1_13.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_13, CType(13, Short))
        Me._Check1_13.Location = New System.Drawing.Point(212, 112)
        Me._Check1_13.Name = "_Check1_13"
        Me._Check1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_13.Size = New System.Drawing.Size(55, 13)
        Me._Check1_13.TabIndex = 208
        Me._Check1_13.Text = "V入力"
        Me.ToolTip1.SetToolTip(Me._Check1_13, "線間電圧を入力した場合にチェックをつけます。")
        Me._Check1_13.UseVisualStyleBackColor = False
        Me._Check1_12.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_12, CType(12, Short))
        Me._Check1_12.Location = New System.Drawing.Point(165, 112)
        Me._Check1_12.Name = "_Check1_12"
        Me._Check1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_12.Size = New System.Drawing.Size(49, 13)
        Me._Check1_12.TabIndex = 207
        Me._Check1_12.Text = "反転"
        Me.ToolTip1.SetToolTip(Me._Check1_12, "位相を反転させます。")
        Me._Check1_12.UseVisualStyleBackColor = False
        Me._Check1_11.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_11, CType(11, Short))
        Me._Check1_11.Location = New System.Drawing.Point(212, 98)
        Me._Check1_11.Name = "_Check1_11"
        Me._Check1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_11.Size = New System.Drawing.Size(55, 13)
        Me._Check1_11.TabIndex = 206
        Me._Check1_11.Text = "V入力"
        Me.ToolTip1.SetToolTip(Me._Check1_11, "線間電圧を入力した場合にチェックをつけます。")
        Me._Check1_11.UseVisualStyleBackColor = False
        Me._Check1_10.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_10, CType(10, Short))
        Me._Check1_10.Location = New System.Drawing.Point(165, 98)
        Me._Check1_10.Name = "_Check1_10"
        Me._Check1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_10.Size = New System.Drawing.Size(49, 13)
        Me._Check1_10.TabIndex = 205
        Me._Check1_10.Text = "反転"
        Me.ToolTip1.SetToolTip(Me._Check1_10, "位相を反転させます。")
        Me._Check1_10.UseVisualStyleBackColor = False
        Me._Check1_9.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_9, CType(9, Short))
        Me._Check1_9.Location = New System.Drawing.Point(212, 84)
        Me._Check1_9.Name = "_Check1_9"
        Me._Check1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_9.Size = New System.Drawing.Size(55, 13)
        Me._Check1_9.TabIndex = 204
        Me._Check1_9.Text = "V入力"
        Me.ToolTip1.SetToolTip(Me._Check1_9, "線間電圧を入力した場合にチェックをつけます。")
        Me._Check1_9.UseVisualStyleBackColor = False
        Me._Check1_8.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_8, CType(8, Short))
        Me._Check1_8.Location = New System.Drawing.Point(165, 84)
        Me._Check1_8.Name = "_Check1_8"
        Me._Check1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_8.Size = New System.Drawing.Size(49, 13)
        Me._Check1_8.TabIndex = 203
        Me._Check1_8.Text = "反転"
        Me.ToolTip1.SetToolTip(Me._Check1_8, "位相を反転させます。")
        Me._Check1_8.UseVisualStyleBackColor = False
        Me._Check1_7.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_7, CType(7, Short))
        Me._Check1_7.Location = New System.Drawing.Point(212, 72)
        Me._Check1_7.Name = "_Check1_7"
        Me._Check1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_7.Size = New System.Drawing.Size(55, 13)
        Me._Check1_7.TabIndex = 202
        Me._Check1_7.Text = "V入力"
        Me.ToolTip1.SetToolTip(Me._Check1_7, "線間電圧を入力した場合にチェックをつけます。")
        Me._Check1_7.UseVisualStyleBackColor = False
        Me._Check1_6.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_6, CType(6, Short))
        Me._Check1_6.Location = New System.Drawing.Point(165, 72)
        Me._Check1_6.Name = "_Check1_6"
        Me._Check1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_6.Size = New System.Drawing.Size(49, 13)
        Me._Check1_6.TabIndex = 201
        Me._Check1_6.Text = "反転"
        Me.ToolTip1.SetToolTip(Me._Check1_6, "位相を反転させます。")
        Me._Check1_6.UseVisualStyleBackColor = False
        Me._Check1_5.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_5, CType(5, Short))
        Me._Check1_5.Location = New System.Drawing.Point(212, 58)
        Me._Check1_5.Name = "_Check1_5"
        Me._Check1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_5.Size = New System.Drawing.Size(55, 13)
        Me._Check1_5.TabIndex = 200
        Me._Check1_5.Text = "V入力"
        Me.ToolTip1.SetToolTip(Me._Check1_5, "線間電圧を入力した場合にチェックをつけます。")
        Me._Check1_5.UseVisualStyleBackColor = False
        Me._Check1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_4, CType(4, Short))
        Me._Check1_4.Location = New System.Drawing.Point(165, 58)
        Me._Check1_4.Name = "_Check1_4"
        Me._Check1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_4.Size = New System.Drawing.Size(49, 13)
        Me._Check1_4.TabIndex = 199
        Me._Check1_4.Text = "反転"
        Me.ToolTip1.SetToolTip(Me._Check1_4, "位相を反転させます。")
        Me._Check1_4.UseVisualStyleBackColor = False
        Me._Check1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_3, CType(3, Short))
        Me._Check1_3.Location = New System.Drawing.Point(212, 44)
        Me._Check1_3.Name = "_Check1_3"
        Me._Check1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_3.Size = New System.Drawing.Size(55, 13)
        Me._Check1_3.TabIndex = 198
        Me._Check1_3.Text = "V入力"
        Me.ToolTip1.SetToolTip(Me._Check1_3, "線間電圧を入力した場合にチェックをつけます。")
        Me._Check1_3.UseVisualStyleBackColor = False
        Me._Check1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_2, CType(2, Short))
        Me._Check1_2.Location = New System.Drawing.Point(165, 44)
        Me._Check1_2.Name = "_Check1_2"
        Me._Check1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_2.Size = New System.Drawing.Size(49, 13)
        Me._Check1_2.TabIndex = 197
        Me._Check1_2.Text = "反転"
        Me.ToolTip1.SetToolTip(Me._Check1_2, "位相を反転させます。")
        Me._Check1_2.UseVisualStyleBackColor = False
        Me._Check1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_1, CType(1, Short))
        Me._Check1_1.Location = New System.Drawing.Point(212, 28)
        Me._Check1_1.Name = "_Check1_1"
        Me._Check1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_1.Size = New System.Drawing.Size(55, 13)
        Me._Check1_1.TabIndex = 196
        Me._Check1_1.Text = "V入力"
        Me.ToolTip1.SetToolTip(Me._Check1_1, "線間電圧を入力した場合にチェックをつけます。")
        Me._Check1_1.UseVisualStyleBackColor = False
        Me._Check1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_0, CType(0, Short))
        Me._Check1_0.Location = New System.Drawing.Point(165, 30)
        Me._Check1_0.Name = "_Check1_0"
        Me._Check1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_0.Size = New System.Drawing.Size(49, 13)
        Me._Check1_0.TabIndex = 195
        Me._Check1_0.Text = "反転"
        Me.ToolTip1.SetToolTip(Me._Check1_0, "位相を反転させます。")
        Me._Check1_0.UseVisualStyleBackColor = False
        Me.Check3.BackColor = System.Drawing.SystemColors.Control
        Me.Check3.Checked = True
        Me.Check3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check3.Location = New System.Drawing.Point(572, 336)
        Me.Check3.Name = "Check3"
        Me.Check3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check3.Size = New System.Drawing.Size(81, 37)
        Me.Check3.TabIndex = 217
        Me.Check3.Text = "１分未満　データ出力"
        Me.Check3.UseVisualStyleBackColor = False
        Me.Text4.AcceptsReturn = True
        Me.Text4.BackColor = System.Drawing.SystemColors.Window
        Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.Location = New System.Drawing.Point(380, 328)
        Me.Text4.MaxLength = 0
        Me.Text4.Name = "Text4"
        Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text4.Size = New System.Drawing.Size(25, 20)
        Me.Text4.TabIndex = 211
        Me.Text4.Text = "0"
        Me.Text4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Timer2
        '
        Me.Timer2.Interval = 1
        '
        'Frame19
        '
        Me.Frame19.BackColor = System.Drawing.SystemColors.Control
        Me.Frame19.Controls.Add(Me._Label25_7)
        Me.Frame19.Controls.Add(Me._Label26_1)
        Me.Frame19.Controls.Add(Me._Label25_6)
        Me.Frame19.Controls.Add(Me._Label25_5)
        Me.Frame19.Controls.Add(Me._Label26_0)
        Me.Frame19.Controls.Add(Me._Label25_4)
        Me.Frame19.Controls.Add(Me._Label17_2)
        Me.Frame19.Controls.Add(Me.LabASn)
        Me.Frame19.Controls.Add(Me.Label35)
        Me.Frame19.Controls.Add(Me.Label21)
        Me.Frame19.Controls.Add(Me._Label12_17)
        Me.Frame19.Controls.Add(Me.Label33)
        Me.Frame19.Controls.Add(Me._Label28_2)
        Me.Frame19.Controls.Add(Me.T_Div)
        Me.Frame19.Controls.Add(Me.V_Div)
        Me.Frame19.Controls.Add(Me._Label28_1)
        Me.Frame19.Controls.Add(Me._Label27_9)
        Me.Frame19.Controls.Add(Me.Label32)
        Me.Frame19.Controls.Add(Me.Label31)
        Me.Frame19.Controls.Add(Me.Label30)
        Me.Frame19.Controls.Add(Me.Label29)
        Me.Frame19.Controls.Add(Me._Label15_0)
        Me.Frame19.Controls.Add(Me._Label15_1)
        Me.Frame19.Controls.Add(Me._Label15_2)
        Me.Frame19.Controls.Add(Me._Label15_3)
        Me.Frame19.Controls.Add(Me._Label28_0)
        Me.Frame19.Controls.Add(Me.Label6)
        Me.Frame19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame19.Location = New System.Drawing.Point(170, 140)
        Me.Frame19.Name = "Frame19"
        Me.Frame19.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame19.Size = New System.Drawing.Size(261, 161)
        Me.Frame19.TabIndex = 157
        Me.Frame19.TabStop = False
        Me.Frame19.Text = "入力ファイル情報"
        '
        '_Label25_7
        '
        Me._Label25_7.AutoSize = True
        Me._Label25_7.BackColor = System.Drawing.Color.Transparent
        Me._Label25_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label25_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.SetIndex(Me._Label25_7, CType(7, Short))
        Me._Label25_7.Location = New System.Drawing.Point(180, 124)
        Me._Label25_7.Name = "_Label25_7"
        Me._Label25_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label25_7.Size = New System.Drawing.Size(59, 13)
        Me._Label25_7.TabIndex = 186
        Me._Label25_7.Text = "記録時間"
        '
        '_Label26_1
        '
        Me._Label26_1.BackColor = System.Drawing.Color.Cyan
        Me._Label26_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label26_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label26_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label26_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.SetIndex(Me._Label26_1, CType(1, Short))
        Me._Label26_1.Location = New System.Drawing.Point(182, 140)
        Me._Label26_1.Name = "_Label26_1"
        Me._Label26_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label26_1.Size = New System.Drawing.Size(52, 17)
        Me._Label26_1.TabIndex = 185
        Me._Label26_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label25_6
        '
        Me._Label25_6.AutoSize = True
        Me._Label25_6.BackColor = System.Drawing.Color.Transparent
        Me._Label25_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label25_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.SetIndex(Me._Label25_6, CType(6, Short))
        Me._Label25_6.Location = New System.Drawing.Point(237, 140)
        Me._Label25_6.Name = "_Label25_6"
        Me._Label25_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label25_6.Size = New System.Drawing.Size(23, 13)
        Me._Label25_6.TabIndex = 184
        Me._Label25_6.Text = "ms"
        '
        '_Label25_5
        '
        Me._Label25_5.AutoSize = True
        Me._Label25_5.BackColor = System.Drawing.Color.Transparent
        Me._Label25_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label25_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.SetIndex(Me._Label25_5, CType(5, Short))
        Me._Label25_5.Location = New System.Drawing.Point(237, 104)
        Me._Label25_5.Name = "_Label25_5"
        Me._Label25_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label25_5.Size = New System.Drawing.Size(20, 13)
        Me._Label25_5.TabIndex = 182
        Me._Label25_5.Text = "％"
        '
        '_Label26_0
        '
        Me._Label26_0.BackColor = System.Drawing.Color.Cyan
        Me._Label26_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label26_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label26_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label26_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.SetIndex(Me._Label26_0, CType(0, Short))
        Me._Label26_0.Location = New System.Drawing.Point(192, 104)
        Me._Label26_0.Name = "_Label26_0"
        Me._Label26_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label26_0.Size = New System.Drawing.Size(42, 17)
        Me._Label26_0.TabIndex = 181
        Me._Label26_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label25_4
        '
        Me._Label25_4.AutoSize = True
        Me._Label25_4.BackColor = System.Drawing.Color.Transparent
        Me._Label25_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label25_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label25_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.SetIndex(Me._Label25_4, CType(4, Short))
        Me._Label25_4.Location = New System.Drawing.Point(180, 88)
        Me._Label25_4.Name = "_Label25_4"
        Me._Label25_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label25_4.Size = New System.Drawing.Size(63, 15)
        Me._Label25_4.TabIndex = 180
        Me._Label25_4.Text = "ﾌﾟﾘﾄﾘｶﾞ"
        '
        '_Label17_2
        '
        Me._Label17_2.AutoSize = True
        Me._Label17_2.BackColor = System.Drawing.Color.Transparent
        Me._Label17_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label17_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label17_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.SetIndex(Me._Label17_2, CType(2, Short))
        Me._Label17_2.Location = New System.Drawing.Point(236, 32)
        Me._Label17_2.Name = "_Label17_2"
        Me._Label17_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label17_2.Size = New System.Drawing.Size(23, 15)
        Me._Label17_2.TabIndex = 178
        Me._Label17_2.Text = "回"
        '
        'LabASn
        '
        Me.LabASn.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabASn.BackColor = System.Drawing.Color.Cyan
        Me.LabASn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabASn.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabASn.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabASn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabASn.Location = New System.Drawing.Point(190, 32)
        Me.LabASn.Name = "LabASn"
        Me.LabASn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabASn.Size = New System.Drawing.Size(49, 15)
        Me.LabASn.TabIndex = 177
        Me.LabASn.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(236, 68)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(31, 15)
        Me.Label35.TabIndex = 176
        Me.Label35.Text = "kHz"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Cyan
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(194, 68)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(43, 15)
        Me.Label21.TabIndex = 175
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label12_17
        '
        Me._Label12_17.AutoSize = True
        Me._Label12_17.BackColor = System.Drawing.Color.Transparent
        Me._Label12_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label12_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.SetIndex(Me._Label12_17, CType(17, Short))
        Me._Label12_17.Location = New System.Drawing.Point(176, 16)
        Me._Label12_17.Name = "_Label12_17"
        Me._Label12_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label12_17.Size = New System.Drawing.Size(68, 13)
        Me._Label12_17.TabIndex = 174
        Me._Label12_17.Text = "全ｻﾝﾌﾟﾙ数"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(176, 52)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(82, 13)
        Me.Label33.TabIndex = 173
        Me.Label33.Text = "ｻﾝﾌﾟﾘﾝｸﾞ周期"
        '
        '_Label28_2
        '
        Me._Label28_2.AutoSize = True
        Me._Label28_2.BackColor = System.Drawing.Color.Transparent
        Me._Label28_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label28_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label28.SetIndex(Me._Label28_2, CType(2, Short))
        Me._Label28_2.Location = New System.Drawing.Point(20, 136)
        Me._Label28_2.Name = "_Label28_2"
        Me._Label28_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label28_2.Size = New System.Drawing.Size(33, 13)
        Me._Label28_2.TabIndex = 172
        Me._Label28_2.Text = "時間"
        '
        'T_Div
        '
        Me.T_Div.BackColor = System.Drawing.Color.Cyan
        Me.T_Div.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.T_Div.Cursor = System.Windows.Forms.Cursors.Default
        Me.T_Div.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.T_Div.ForeColor = System.Drawing.SystemColors.ControlText
        Me.T_Div.Location = New System.Drawing.Point(56, 136)
        Me.T_Div.Name = "T_Div"
        Me.T_Div.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.T_Div.Size = New System.Drawing.Size(34, 20)
        Me.T_Div.TabIndex = 171
        Me.T_Div.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'V_Div
        '
        Me.V_Div.BackColor = System.Drawing.Color.Cyan
        Me.V_Div.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.V_Div.Cursor = System.Windows.Forms.Cursors.Default
        Me.V_Div.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.V_Div.ForeColor = System.Drawing.SystemColors.ControlText
        Me.V_Div.Location = New System.Drawing.Point(128, 136)
        Me.V_Div.Name = "V_Div"
        Me.V_Div.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.V_Div.Size = New System.Drawing.Size(38, 20)
        Me.V_Div.TabIndex = 170
        Me.V_Div.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label28_1
        '
        Me._Label28_1.AutoSize = True
        Me._Label28_1.BackColor = System.Drawing.Color.Transparent
        Me._Label28_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label28_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label28.SetIndex(Me._Label28_1, CType(1, Short))
        Me._Label28_1.Location = New System.Drawing.Point(96, 136)
        Me._Label28_1.Name = "_Label28_1"
        Me._Label28_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label28_1.Size = New System.Drawing.Size(33, 13)
        Me._Label28_1.TabIndex = 169
        Me._Label28_1.Text = "電圧"
        '
        '_Label27_9
        '
        Me._Label27_9.AutoSize = True
        Me._Label27_9.BackColor = System.Drawing.Color.Transparent
        Me._Label27_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label27_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label27.SetIndex(Me._Label27_9, CType(9, Short))
        Me._Label27_9.Location = New System.Drawing.Point(5, 120)
        Me._Label27_9.Name = "_Label27_9"
        Me._Label27_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label27_9.Size = New System.Drawing.Size(83, 13)
        Me._Label27_9.TabIndex = 168
        Me._Label27_9.Text = "ﾃﾞｰﾀ数 (/DIV)"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label32.Location = New System.Drawing.Point(5, 40)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(72, 13)
        Me.Label32.TabIndex = 167
        Me.Label32.Text = "測定年月日"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label31.Location = New System.Drawing.Point(5, 60)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(85, 13)
        Me.Label31.TabIndex = 166
        Me.Label31.Text = "測定開始時間"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label30.Location = New System.Drawing.Point(5, 104)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(73, 13)
        Me.Label30.TabIndex = 165
        Me.Label30.Text = "記録長  DIV"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label29.Location = New System.Drawing.Point(5, 84)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(80, 13)
        Me.Label29.TabIndex = 164
        Me.Label29.Text = "時間軸(/DIV)"
        '
        '_Label15_0
        '
        Me._Label15_0.BackColor = System.Drawing.Color.Cyan
        Me._Label15_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label15_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label15_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.SetIndex(Me._Label15_0, CType(0, Short))
        Me._Label15_0.Location = New System.Drawing.Point(76, 40)
        Me._Label15_0.Name = "_Label15_0"
        Me._Label15_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_0.Size = New System.Drawing.Size(93, 17)
        Me._Label15_0.TabIndex = 163
        Me._Label15_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label15_1
        '
        Me._Label15_1.BackColor = System.Drawing.Color.Cyan
        Me._Label15_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label15_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label15_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.SetIndex(Me._Label15_1, CType(1, Short))
        Me._Label15_1.Location = New System.Drawing.Point(92, 60)
        Me._Label15_1.Name = "_Label15_1"
        Me._Label15_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_1.Size = New System.Drawing.Size(77, 17)
        Me._Label15_1.TabIndex = 162
        Me._Label15_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label15_2
        '
        Me._Label15_2.BackColor = System.Drawing.Color.Cyan
        Me._Label15_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label15_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label15_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.SetIndex(Me._Label15_2, CType(2, Short))
        Me._Label15_2.Location = New System.Drawing.Point(92, 80)
        Me._Label15_2.Name = "_Label15_2"
        Me._Label15_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_2.Size = New System.Drawing.Size(77, 17)
        Me._Label15_2.TabIndex = 161
        Me._Label15_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label15_3
        '
        Me._Label15_3.BackColor = System.Drawing.Color.Cyan
        Me._Label15_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label15_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label15_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.SetIndex(Me._Label15_3, CType(3, Short))
        Me._Label15_3.Location = New System.Drawing.Point(92, 100)
        Me._Label15_3.Name = "_Label15_3"
        Me._Label15_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_3.Size = New System.Drawing.Size(77, 17)
        Me._Label15_3.TabIndex = 160
        Me._Label15_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label28_0
        '
        Me._Label28_0.BackColor = System.Drawing.Color.Cyan
        Me._Label28_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Label28_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label28_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label28_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.SetIndex(Me._Label28_0, CType(0, Short))
        Me._Label28_0.Location = New System.Drawing.Point(92, 20)
        Me._Label28_0.Name = "_Label28_0"
        Me._Label28_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label28_0.Size = New System.Drawing.Size(77, 19)
        Me._Label28_0.TabIndex = 159
        Me._Label28_0.Text = "----"
        Me._Label28_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(5, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(72, 13)
        Me.Label6.TabIndex = 158
        Me.Label6.Text = "測定器形式"
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'Command5
        '
        Me.Command5.BackColor = System.Drawing.SystemColors.Control
        Me.Command5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command5.Location = New System.Drawing.Point(512, 444)
        Me.Command5.Name = "Command5"
        Me.Command5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command5.Size = New System.Drawing.Size(121, 33)
        Me.Command5.TabIndex = 59
        Me.Command5.Text = "終　　了"
        Me.Command5.UseVisualStyleBackColor = False
        '
        'Command4
        '
        Me.Command4.BackColor = System.Drawing.SystemColors.Control
        Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command4.Enabled = False
        Me.Command4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command4.Location = New System.Drawing.Point(364, 444)
        Me.Command4.Name = "Command4"
        Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command4.Size = New System.Drawing.Size(133, 32)
        Me.Command4.TabIndex = 58
        Me.Command4.Text = "データ変換開始"
        Me.Command4.UseVisualStyleBackColor = False
        '
        'Frame9
        '
        Me.Frame9.BackColor = System.Drawing.SystemColors.Control
        Me.Frame9.Controls.Add(Me._Option9_1)
        Me.Frame9.Controls.Add(Me._Option9_4)
        Me.Frame9.Controls.Add(Me._Option9_3)
        Me.Frame9.Controls.Add(Me._Option9_2)
        Me.Frame9.Controls.Add(Me._Option9_0)
        Me.Frame9.Enabled = False
        Me.Frame9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame9.Location = New System.Drawing.Point(460, 4)
        Me.Frame9.Name = "Frame9"
        Me.Frame9.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame9.Size = New System.Drawing.Size(73, 125)
        Me.Frame9.TabIndex = 36
        Me.Frame9.TabStop = False
        Me.Frame9.Text = "位相補正"
        '
        'Frame8
        '
        Me.Frame8.BackColor = System.Drawing.SystemColors.Control
        Me.Frame8.Controls.Add(Me.Check5)
        Me.Frame8.Controls.Add(Me._Option8_4)
        Me.Frame8.Controls.Add(Me._Option8_3)
        Me.Frame8.Controls.Add(Me._Option8_2)
        Me.Frame8.Controls.Add(Me._Option8_1)
        Me.Frame8.Controls.Add(Me._Option8_0)
        Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame8.Location = New System.Drawing.Point(536, 4)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(117, 137)
        Me.Frame8.TabIndex = 33
        Me.Frame8.TabStop = False
        Me.Frame8.Text = "オプション"
        '
        'Check5
        '
        Me.Check5.BackColor = System.Drawing.SystemColors.Control
        Me.Check5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5.Location = New System.Drawing.Point(8, 136)
        Me.Check5.Name = "Check5"
        Me.Check5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5.Size = New System.Drawing.Size(89, 17)
        Me.Check5.TabIndex = 221
        Me.Check5.Text = "相別出力"
        Me.Check5.UseVisualStyleBackColor = False
        Me.Check5.Visible = False
        '
        '_Option8_0
        '
        Me._Option8_0.BackColor = System.Drawing.SystemColors.Control
        Me._Option8_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option8_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option8_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option8.SetIndex(Me._Option8_0, CType(0, Short))
        Me._Option8_0.Location = New System.Drawing.Point(4, 16)
        Me._Option8_0.Name = "_Option8_0"
        Me._Option8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option8_0.Size = New System.Drawing.Size(109, 16)
        Me._Option8_0.TabIndex = 34
        Me._Option8_0.TabStop = True
        Me._Option8_0.Text = "1-49次奇数"
        Me._Option8_0.UseVisualStyleBackColor = False
        '
        'Frame7
        '
        Me.Frame7.BackColor = System.Drawing.SystemColors.Control
        Me.Frame7.Controls.Add(Me._Option7_3)
        Me.Frame7.Controls.Add(Me._Option7_2)
        Me.Frame7.Controls.Add(Me._Option7_1)
        Me.Frame7.Controls.Add(Me._Option7_0)
        Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame7.Location = New System.Drawing.Point(508, 496)
        Me.Frame7.Name = "Frame7"
        Me.Frame7.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame7.Size = New System.Drawing.Size(113, 101)
        Me.Frame7.TabIndex = 28
        Me.Frame7.TabStop = False
        Me.Frame7.Text = "ﾃﾞｰﾀ保存形式"
        Me.Frame7.Visible = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me._Option2_4)
        Me.Frame2.Controls.Add(Me._Option2_3)
        Me.Frame2.Controls.Add(Me._Option2_2)
        Me.Frame2.Controls.Add(Me._Option2_1)
        Me.Frame2.Controls.Add(Me._Option2_0)
        Me.Frame2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(4, 36)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(97, 103)
        Me.Frame2.TabIndex = 0
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "測定種別"
        '
        '_Option2_1
        '
        Me._Option2_1.BackColor = System.Drawing.SystemColors.Control
        Me._Option2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.SetIndex(Me._Option2_1, CType(1, Short))
        Me._Option2_1.Location = New System.Drawing.Point(8, 32)
        Me._Option2_1.Name = "_Option2_1"
        Me._Option2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub

#End Region
End Class
