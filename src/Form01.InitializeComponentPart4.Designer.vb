Partial Class Form01
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form01))
        Me._Label27_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.SetIndex(Me._Label27_8, CType(8, Short))
        Me._Label27_8.Location = New System.Drawing.Point(8, 172)
        Me._Label27_8.Name = "_Label27_8"
        Me._Label27_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label27_8.Size = New System.Drawing.Size(45, 13)
        Me._Label27_8.TabIndex = 116
        Me._Label27_8.Text = "ﾌｨｰﾀﾞ9"
        Me._Label27_7.BackColor = System.Drawing.Color.Transparent
        Me._Label27_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label27_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label27_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.SetIndex(Me._Label27_7, CType(7, Short))
        Me._Label27_7.Location = New System.Drawing.Point(8, 156)
        Me._Label27_7.Name = "_Label27_7"
        Me._Label27_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label27_7.Size = New System.Drawing.Size(45, 13)
        Me._Label27_7.TabIndex = 113
        Me._Label27_7.Text = "ﾌｨｰﾀﾞ8"
        Me._Label27_7.Visible = False
        Me._Label27_6.BackColor = System.Drawing.Color.Transparent
        Me._Label27_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label27_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label27_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.SetIndex(Me._Label27_6, CType(6, Short))
        Me._Label27_6.Location = New System.Drawing.Point(8, 140)
        Me._Label27_6.Name = "_Label27_6"
        Me._Label27_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label27_6.Size = New System.Drawing.Size(45, 13)
        Me._Label27_6.TabIndex = 106
        Me._Label27_6.Text = "ﾌｨｰﾀﾞ7"
        Me._Label27_5.BackColor = System.Drawing.Color.Transparent
        Me._Label27_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label27_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label27_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.SetIndex(Me._Label27_5, CType(5, Short))
        Me._Label27_5.Location = New System.Drawing.Point(8, 124)
        Me._Label27_5.Name = "_Label27_5"
        Me._Label27_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label27_5.Size = New System.Drawing.Size(45, 13)
        Me._Label27_5.TabIndex = 103
        Me._Label27_5.Text = "ﾌｨｰﾀﾞ6"
        Me._Label27_4.BackColor = System.Drawing.Color.Transparent
        Me._Label27_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label27_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label27_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.SetIndex(Me._Label27_4, CType(4, Short))
        Me._Label27_4.Location = New System.Drawing.Point(8, 108)
        Me._Label27_4.Name = "_Label27_4"
        Me._Label27_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label27_4.Size = New System.Drawing.Size(45, 13)
        Me._Label27_4.TabIndex = 100
        Me._Label27_4.Text = "ﾌｨｰﾀﾞ5"
        Me._Label27_3.BackColor = System.Drawing.Color.Transparent
        Me._Label27_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label27_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label27_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.SetIndex(Me._Label27_3, CType(3, Short))
        Me._Label27_3.Location = New System.Drawing.Point(8, 92)
        Me._Label27_3.Name = "_Label27_3"
        Me._Label27_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label27_3.Size = New System.Drawing.Size(45, 13)
        Me._Label27_3.TabIndex = 97
        Me._Label27_3.Text = "ﾌｨｰﾀﾞ4"
        Me._Label27_2.BackColor = System.Drawing.Color.Transparent
        Me._Label27_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label27_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label27_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.SetIndex(Me._Label27_2, CType(2, Short))
        Me._Label27_2.Location = New System.Drawing.Point(8, 76)
        Me._Label27_2.Name = "_Label27_2"
        Me._Label27_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label27_2.Size = New System.Drawing.Size(45, 13)
        Me._Label27_2.TabIndex = 94
        Me._Label27_2.Text = "ﾌｨｰﾀﾞ3"
        Me._Label27_1.BackColor = System.Drawing.Color.Transparent
        Me._Label27_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label27_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label27_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.SetIndex(Me._Label27_1, CType(1, Short))
        Me._Label27_1.Location = New System.Drawing.Point(8, 60)
        Me._Label27_1.Name = "_Label27_1"
        Me._Label27_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label27_1.Size = New System.Drawing.Size(45, 13)
        Me._Label27_1.TabIndex = 91
        Me._Label27_1.Text = "ﾌｨｰﾀﾞ2"
        Me._Label27_0.BackColor = System.Drawing.Color.Transparent
        Me._Label27_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label27_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label27_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.SetIndex(Me._Label27_0, CType(0, Short))
        Me._Label27_0.Location = New System.Drawing.Point(8, 44)
        Me._Label27_0.Name = "_Label27_0"
        Me._Label27_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label27_0.Size = New System.Drawing.Size(45, 13)
        Me._Label27_0.TabIndex = 88
        Me._Label27_0.Text = "ﾌｨｰﾀﾞ1"
        Me._Label2_1.BackColor = System.Drawing.Color.Transparent
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
        Me._Label2_1.Location = New System.Drawing.Point(44, 12)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(45, 17)
        Me._Label2_1.TabIndex = 87
        Me._Label2_1.Text = "ＰＴ比"
        Me._Label18_1.BackColor = System.Drawing.Color.Transparent
        Me._Label18_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label18_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label18_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label18.SetIndex(Me._Label18_1, CType(1, Short))
        Me._Label18_1.Location = New System.Drawing.Point(136, 12)
        Me._Label18_1.Name = "_Label18_1"
        Me._Label18_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label18_1.Size = New System.Drawing.Size(17, 17)
        Me._Label18_1.TabIndex = 86
        Me._Label18_1.Text = "倍"
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Controls.Add(Me._Check6_1)
        Me.Frame4.Controls.Add(Me._Option4_3)
        Me.Frame4.Controls.Add(Me._Option4_2)
        Me.Frame4.Controls.Add(Me._Option4_1)
        Me.Frame4.Controls.Add(Me._Option4_0)
        Me.Frame4.Controls.Add(Me._Label25_1)
        Me.Frame4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(256, 16)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(65, 121)
        Me.Frame4.TabIndex = 13
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "電圧２"
        Me._Check6_1.BackColor = System.Drawing.SystemColors.Control
        Me._Check6_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check6_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check6_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check6.SetIndex(Me._Check6_1, CType(1, Short))
        Me._Check6_1.Location = New System.Drawing.Point(8, 32)
        Me._Check6_1.Name = "_Check6_1"
        Me._Check6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check6_1.Size = New System.Drawing.Size(53, 16)
        Me._Check6_1.TabIndex = 224
        Me._Check6_1.Text = "反転"
        Me._Check6_1.UseVisualStyleBackColor = False
        Me._Option4_3.BackColor = System.Drawing.SystemColors.Control
        Me._Option4_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option4_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option4_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option4.SetIndex(Me._Option4_3, CType(3, Short))
        Me._Option4_3.Location = New System.Drawing.Point(8, 100)
        Me._Option4_3.Name = "_Option4_3"
        Me._Option4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option4_3.Size = New System.Drawing.Size(49, 18)
        Me._Option4_3.TabIndex = 19
        Me._Option4_3.TabStop = True
        Me._Option4_3.Text = "４ch"
        Me._Option4_3.UseVisualStyleBackColor = False
        Me._Option4_2.BackColor = System.Drawing.SystemColors.Control
        Me._Option4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option4_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option4_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option4.SetIndex(Me._Option4_2, CType(2, Short))
        Me._Option4_2.Location = New System.Drawing.Point(8, 82)
        Me._Option4_2.Name = "_Option4_2"
        Me._Option4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option4_2.Size = New System.Drawing.Size(49, 15)
        Me._Option4_2.TabIndex = 18
        Me._Option4_2.TabStop = True
        Me._Option4_2.Text = "３ch"
        Me._Option4_2.UseVisualStyleBackColor = False
        Me._Option4_1.BackColor = System.Drawing.SystemColors.Control
        Me._Option4_1.Checked = True
        Me._Option4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option4_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option4.SetIndex(Me._Option4_1, CType(1, Short))
        Me._Option4_1.Location = New System.Drawing.Point(8, 64)
        Me._Option4_1.Name = "_Option4_1"
        Me._Option4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option4_1.Size = New System.Drawing.Size(49, 17)
        Me._Option4_1.TabIndex = 17
        Me._Option4_1.TabStop = True
        Me._Option4_1.Text = "２ch"
        Me._Option4_1.UseVisualStyleBackColor = False
        Me._Option4_0.BackColor = System.Drawing.SystemColors.Control
        Me._Option4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option4_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option4.SetIndex(Me._Option4_0, CType(0, Short))
        Me._Option4_0.Location = New System.Drawing.Point(8, 48)
        Me._Option4_0.Name = "_Option4_0"
        Me._Option4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option4_0.Size = New System.Drawing.Size(49, 18)
        Me._Option4_0.TabIndex = 16
        Me._Option4_0.TabStop = True
        Me._Option4_0.Text = "１ch"
        Me._Option4_0.UseVisualStyleBackColor = False
        Me._Label25_1.BackColor = System.Drawing.Color.Transparent
        Me._Label25_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label25_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label25_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.SetIndex(Me._Label25_1, CType(1, Short))
        Me._Label25_1.Location = New System.Drawing.Point(8, 16)
        Me._Label25_1.Name = "_Label25_1"
        Me._Label25_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label25_1.Size = New System.Drawing.Size(53, 13)
        Me._Label25_1.TabIndex = 81
        Me._Label25_1.Text = "(T-S相)"
        Me.Frame5.BackColor = System.Drawing.SystemColors.Control
        Me.Frame5.Controls.Add(Me._Check1_14)
        Me.Frame5.Controls.Add(Me._Option5_3)
        Me.Frame5.Controls.Add(Me._Option5_2)
        Me.Frame5.Controls.Add(Me._Option5_1)
        Me.Frame5.Controls.Add(Me._Option5_0)
        Me.Frame5.Controls.Add(Me._Label25_2)
        Me.Frame5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(320, 16)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(65, 121)
        Me.Frame5.TabIndex = 14
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "電流１"
        Me._Option5_3.BackColor = System.Drawing.SystemColors.Control
        Me._Option5_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option5_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option5_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option5.SetIndex(Me._Option5_3, CType(3, Short))
        Me._Option5_3.Location = New System.Drawing.Point(8, 100)
        Me._Option5_3.Name = "_Option5_3"
        Me._Option5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option5_3.Size = New System.Drawing.Size(49, 17)
        Me._Option5_3.TabIndex = 23
        Me._Option5_3.TabStop = True
        Me._Option5_3.Text = "４ch"
        Me._Option5_3.UseVisualStyleBackColor = False
        Me._Option5_2.BackColor = System.Drawing.SystemColors.Control
        Me._Option5_2.Checked = True
        Me._Option5_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option5_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option5_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option5.SetIndex(Me._Option5_2, CType(2, Short))
        Me._Option5_2.Location = New System.Drawing.Point(8, 80)
        Me._Option5_2.Name = "_Option5_2"
        Me._Option5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option5_2.Size = New System.Drawing.Size(49, 18)
        Me._Option5_2.TabIndex = 22
        Me._Option5_2.TabStop = True
        Me._Option5_2.Text = "３ch"
        Me._Option5_2.UseVisualStyleBackColor = False
        Me._Option5_1.BackColor = System.Drawing.SystemColors.Control
        Me._Option5_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option5_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option5_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option5.SetIndex(Me._Option5_1, CType(1, Short))
        Me._Option5_1.Location = New System.Drawing.Point(8, 62)
        Me._Option5_1.Name = "_Option5_1"
        Me._Option5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option5_1.Size = New System.Drawing.Size(49, 18)
        Me._Option5_1.TabIndex = 21
        Me._Option5_1.TabStop = True
        Me._Option5_1.Text = "２ch"
        Me._Option5_1.UseVisualStyleBackColor = False
        Me._Option5_0.BackColor = System.Drawing.SystemColors.Control
        Me._Option5_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option5_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option5_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option5.SetIndex(Me._Option5_0, CType(0, Short))
        Me._Option5_0.Location = New System.Drawing.Point(8, 44)
        Me._Option5_0.Name = "_Option5_0"
        Me._Option5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option5_0.Size = New System.Drawing.Size(49, 18)
        Me._Option5_0.TabIndex = 20
        Me._Option5_0.TabStop = True
        Me._Option5_0.Text = "１ch"
        Me._Option5_0.UseVisualStyleBackColor = False
        Me._Label25_2.BackColor = System.Drawing.Color.Transparent
        Me._Label25_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label25_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label25_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.SetIndex(Me._Label25_2, CType(2, Short))
        Me._Label25_2.Location = New System.Drawing.Point(8, 16)
        Me._Label25_2.Name = "_Label25_2"
        Me._Label25_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label25_2.Size = New System.Drawing.Size(45, 13)
        Me._Label25_2.TabIndex = 82
        Me._Label25_2.Text = "(Ｒ相)"
        Me.Frame6.BackColor = System.Drawing.SystemColors.Control
        Me.Frame6.Controls.Add(Me._Check1_15)
        Me.Frame6.Controls.Add(Me._Option6_3)
        Me.Frame6.Controls.Add(Me._Option6_2)
        Me.Frame6.Controls.Add(Me._Option6_1)
        Me.Frame6.Controls.Add(Me._Option6_0)
        Me.Frame6.Controls.Add(Me._Label25_3)
        Me.Frame6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.Location = New System.Drawing.Point(384, 16)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(69, 121)
        Me.Frame6.TabIndex = 15
        Me.Frame6.TabStop = False
        Me.Frame6.Text = "電流２"
        Me._Option6_3.BackColor = System.Drawing.SystemColors.Control
        Me._Option6_3.Checked = True
        Me._Option6_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option6_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option6_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option6.SetIndex(Me._Option6_3, CType(3, Short))
        Me._Option6_3.Location = New System.Drawing.Point(8, 100)
        Me._Option6_3.Name = "_Option6_3"
        Me._Option6_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option6_3.Size = New System.Drawing.Size(49, 16)
        Me._Option6_3.TabIndex = 27
        Me._Option6_3.TabStop = True
        Me._Option6_3.Text = "４ch"
        Me._Option6_3.UseVisualStyleBackColor = False
        Me._Option6_2.BackColor = System.Drawing.SystemColors.Control
        Me._Option6_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option6_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option6_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option6.SetIndex(Me._Option6_2, CType(2, Short))
        Me._Option6_2.Location = New System.Drawing.Point(8, 80)
        Me._Option6_2.Name = "_Option6_2"
        Me._Option6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option6_2.Size = New System.Drawing.Size(49, 18)
        Me._Option6_2.TabIndex = 26
        Me._Option6_2.TabStop = True
        Me._Option6_2.Text = "３ch"
        Me._Option6_2.UseVisualStyleBackColor = False
        Me._Option6_1.BackColor = System.Drawing.SystemColors.Control
        Me._Option6_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option6_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option6_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option6.SetIndex(Me._Option6_1, CType(1, Short))
        Me._Option6_1.Location = New System.Drawing.Point(8, 64)
        Me._Option6_1.Name = "_Option6_1"
        Me._Option6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option6_1.Size = New System.Drawing.Size(49, 18)
        Me._Option6_1.TabIndex = 25
        Me._Option6_1.TabStop = True
        Me._Option6_1.Text = "２ch"
        Me._Option6_1.UseVisualStyleBackColor = False
        Me._Option6_0.BackColor = System.Drawing.SystemColors.Control
        Me._Option6_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option6_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option6_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option6.SetIndex(Me._Option6_0, CType(0, Short))
        Me._Option6_0.Location = New System.Drawing.Point(8, 46)
        Me._Option6_0.Name = "_Option6_0"
        Me._Option6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option6_0.Size = New System.Drawing.Size(49, 18)
        Me._Option6_0.TabIndex = 24
        Me._Option6_0.TabStop = True
        Me._Option6_0.Text = "１ch"
        Me._Option6_0.UseVisualStyleBackColor = False
        Me._Label25_3.BackColor = System.Drawing.Color.Transparent
        Me._Label25_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label25_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label25_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.SetIndex(Me._Label25_3, CType(3, Short))
        Me._Label25_3.Location = New System.Drawing.Point(12, 16)
        Me._Label25_3.Name = "_Label25_3"
        Me._Label25_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label25_3.Size = New System.Drawing.Size(48, 17)
        Me._Label25_3.TabIndex = 83
        Me._Label25_3.Text = "(Ｔ相)"
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me._Check6_0)
        Me.Frame3.Controls.Add(Me._Option3_3)
        Me.Frame3.Controls.Add(Me._Option3_2)
        Me.Frame3.Controls.Add(Me._Option3_1)
        Me.Frame3.Controls.Add(Me._Option3_0)
        Me.Frame3.Controls.Add(Me._Label25_0)
        Me.Frame3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(192, 16)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(65, 121)
        Me.Frame3.TabIndex = 8
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "電圧１"
        Me._Check6_0.BackColor = System.Drawing.SystemColors.Control
        Me._Check6_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check6_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Check6_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check6.SetIndex(Me._Check6_0, CType(0, Short))
        Me._Check6_0.Location = New System.Drawing.Point(4, 32)
        Me._Check6_0.Name = "_Check6_0"
        Me._Check6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check6_0.Size = New System.Drawing.Size(58, 16)
        Me._Check6_0.TabIndex = 223
        Me._Check6_0.Text = "反転"
        Me._Check6_0.UseVisualStyleBackColor = False
        Me._Option3_3.BackColor = System.Drawing.SystemColors.Control
        Me._Option3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option3_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option3_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option3.SetIndex(Me._Option3_3, CType(3, Short))
        Me._Option3_3.Location = New System.Drawing.Point(8, 100)
        Me._Option3_3.Name = "_Option3_3"
        Me._Option3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option3_3.Size = New System.Drawing.Size(49, 18)
        Me._Option3_3.TabIndex = 12
        Me._Option3_3.TabStop = True
        Me._Option3_3.Text = "４ch"
        Me._Option3_3.UseVisualStyleBackColor = False
        Me._Option3_2.BackColor = System.Drawing.SystemColors.Control
        Me._Option3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option3_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option3.SetIndex(Me._Option3_2, CType(2, Short))
        Me._Option3_2.Location = New System.Drawing.Point(8, 80)
        Me._Option3_2.Name = "_Option3_2"
        Me._Option3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option3_2.Size = New System.Drawing.Size(49, 22)
        Me._Option3_2.TabIndex = 11
        Me._Option3_2.TabStop = True
        Me._Option3_2.Text = "３ch"
        Me._Option3_2.UseVisualStyleBackColor = False
        Me._Option3_1.BackColor = System.Drawing.SystemColors.Control
        Me._Option3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option3_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option3.SetIndex(Me._Option3_1, CType(1, Short))
        Me._Option3_1.Location = New System.Drawing.Point(8, 64)
        Me._Option3_1.Name = "_Option3_1"
        Me._Option3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option3_1.Size = New System.Drawing.Size(49, 18)
        Me._Option3_1.TabIndex = 10
        Me._Option3_1.TabStop = True
        Me._Option3_1.Text = "２ch"
        Me._Option3_1.UseVisualStyleBackColor = False
        Me._Option3_0.BackColor = System.Drawing.SystemColors.Control
        Me._Option3_0.Checked = True
        Me._Option3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option3_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option3.SetIndex(Me._Option3_0, CType(0, Short))
        Me._Option3_0.Location = New System.Drawing.Point(8, 44)
        Me._Option3_0.Name = "_Option3_0"
        Me._Option3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option3_0.Size = New System.Drawing.Size(49, 22)
        Me._Option3_0.TabIndex = 9
        Me._Option3_0.TabStop = True
        Me._Option3_0.Text = "１ch"
        Me._Option3_0.UseVisualStyleBackColor = False
        Me._Label25_0.BackColor = System.Drawing.Color.Transparent
        Me._Label25_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label25_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label25_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.SetIndex(Me._Label25_0, CType(0, Short))
        Me._Label25_0.Location = New System.Drawing.Point(4, 16)
        Me._Label25_0.Name = "_Label25_0"
        Me._Label25_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label25_0.Size = New System.Drawing.Size(53, 13)
        Me._Label25_0.TabIndex = 80
        Me._Label25_0.Text = "(R-S相)"
        Me.Frame15.BackColor = System.Drawing.SystemColors.Control
        Me.Frame15.Controls.Add(Me.Check2)
        Me.Frame15.Controls.Add(Me._Check1_13)
        Me.Frame15.Controls.Add(Me._Check1_12)
        Me.Frame15.Controls.Add(Me._Check1_11)
        Me.Frame15.Controls.Add(Me._Check1_10)
        Me.Frame15.Controls.Add(Me._Check1_9)
        Me.Frame15.Controls.Add(Me._Check1_8)
        Me.Frame15.Controls.Add(Me._Check1_7)
        Me.Frame15.Controls.Add(Me._Check1_6)
        Me.Frame15.Controls.Add(Me._Check1_5)
        Me.Frame15.Controls.Add(Me._Check1_4)
        Me.Frame15.Controls.Add(Me._Check1_3)
        Me.Frame15.Controls.Add(Me._Check1_2)
        Me.Frame15.Controls.Add(Me._Check1_1)
        Me.Frame15.Controls.Add(Me._Check1_0)
        Me.Frame15.Controls.Add(Me.Label9)
        Me.Frame15.Controls.Add(Me._Label23_8)
        Me.Frame15.Controls.Add(Me._Label23_7)
        Me.Frame15.Controls.Add(Me._Label23_6)
        Me.Frame15.Controls.Add(Me._Label23_5)
        Me.Frame15.Controls.Add(Me._Label23_4)
        Me.Frame15.Controls.Add(Me._Label23_3)
        Me.Frame15.Controls.Add(Me._Label23_2)
        Me.Frame15.Controls.Add(Me._Label23_1)
        Me.Frame15.Controls.Add(Me._Label23_0)
        Me.Frame15.Controls.Add(Me._Label23_9)
        Me.Frame15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame15.Location = New System.Drawing.Point(188, 6)
        Me.Frame15.Name = "Frame15"
        Me.Frame15.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame15.Size = New System.Drawing.Size(269, 131)
        Me.Frame15.TabIndex = 67
        Me.Frame15.TabStop = False
        Me.Frame15.Text = "入力チャンネル設定"
        Me.Frame15.Visible = False
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(232, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(29, 15)
        Me.Label9.TabIndex = 220
        Me.Label9.Text = "電圧"
        Me._Label23_8.AutoSize = True
        Me._Label23_8.BackColor = System.Drawing.Color.Transparent
        Me._Label23_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label23_8.Enabled = False
        Me._Label23_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label23_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.SetIndex(Me._Label23_8, CType(8, Short))
        Me._Label23_8.Location = New System.Drawing.Point(8, 128)
        Me._Label23_8.Name = "_Label23_8"
        Me._Label23_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label23_8.Size = New System.Drawing.Size(147, 13)
        Me._Label23_8.TabIndex = 109
        Me._Label23_8.Text = "電流F8：R=ch9,T=ch10"
        Me._Label23_7.AutoSize = True
        Me._Label23_7.BackColor = System.Drawing.Color.Transparent
        Me._Label23_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label23_7.Enabled = False
        Me._Label23_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label23_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.SetIndex(Me._Label23_7, CType(7, Short))
        Me._Label23_7.Location = New System.Drawing.Point(8, 114)
        Me._Label23_7.Name = "_Label23_7"
        Me._Label23_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label23_7.Size = New System.Drawing.Size(133, 13)
        Me._Label23_7.TabIndex = 75
        Me._Label23_7.Text = "電流F7:R=ch7,T=ch8"
        Me._Label23_6.AutoSize = True
        Me._Label23_6.BackColor = System.Drawing.Color.Transparent
        Me._Label23_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label23_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label23_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.SetIndex(Me._Label23_6, CType(6, Short))
        Me._Label23_6.Location = New System.Drawing.Point(8, 100)
        Me._Label23_6.Name = "_Label23_6"
        Me._Label23_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label23_6.Size = New System.Drawing.Size(133, 13)
        Me._Label23_6.TabIndex = 74
        Me._Label23_6.Text = "電流F6:R=ch5,T=ch6"
        Me._Label23_5.AutoSize = True
        Me._Label23_5.BackColor = System.Drawing.Color.Transparent
        Me._Label23_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label23_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label23_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.SetIndex(Me._Label23_5, CType(5, Short))
        Me._Label23_5.Location = New System.Drawing.Point(8, 86)
        Me._Label23_5.Name = "_Label23_5"
        Me._Label23_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label23_5.Size = New System.Drawing.Size(147, 13)
        Me._Label23_5.TabIndex = 73
        Me._Label23_5.Text = "電流F5:R=ch11,T=ch12"
        Me._Label23_4.AutoSize = True
        Me._Label23_4.BackColor = System.Drawing.Color.Transparent
        Me._Label23_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label23_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label23_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.SetIndex(Me._Label23_4, CType(4, Short))
        Me._Label23_4.Location = New System.Drawing.Point(8, 72)
        Me._Label23_4.Name = "_Label23_4"
        Me._Label23_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label23_4.Size = New System.Drawing.Size(140, 13)
        Me._Label23_4.TabIndex = 72
        Me._Label23_4.Text = "電流F4:R=ch9,T=ch10"
        Me._Label23_3.AutoSize = True
        Me._Label23_3.BackColor = System.Drawing.Color.Transparent
        Me._Label23_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label23_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label23_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.SetIndex(Me._Label23_3, CType(3, Short))
        Me._Label23_3.Location = New System.Drawing.Point(8, 58)
        Me._Label23_3.Name = "_Label23_3"
        Me._Label23_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label23_3.Size = New System.Drawing.Size(133, 13)
        Me._Label23_3.TabIndex = 71
        Me._Label23_3.Text = "電流F3:R=ch7,T=ch8"
        Me._Label23_2.AutoSize = True
        Me._Label23_2.BackColor = System.Drawing.Color.Transparent
        Me._Label23_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label23_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label23_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.SetIndex(Me._Label23_2, CType(2, Short))
        Me._Label23_2.Location = New System.Drawing.Point(8, 44)
        Me._Label23_2.Name = "_Label23_2"
        Me._Label23_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label23_2.Size = New System.Drawing.Size(133, 13)
        Me._Label23_2.TabIndex = 70
        Me._Label23_2.Text = "電流F2:R=ch5,T=ch6"
        Me._Label23_1.AutoSize = True
        Me._Label23_1.BackColor = System.Drawing.Color.Transparent
        Me._Label23_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label23_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label23_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.SetIndex(Me._Label23_1, CType(1, Short))
        Me._Label23_1.Location = New System.Drawing.Point(8, 30)
        Me._Label23_1.Name = "_Label23_1"
        Me._Label23_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label23_1.Size = New System.Drawing.Size(133, 13)
        Me._Label23_1.TabIndex = 69
        Me._Label23_1.Text = "電流F1:R=ch3,T=ch4"
        Me._Label23_0.AutoSize = True
        Me._Label23_0.BackColor = System.Drawing.Color.Transparent
        Me._Label23_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label23_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label23_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.SetIndex(Me._Label23_0, CType(0, Short))
        Me._Label23_0.Location = New System.Drawing.Point(8, 16)
        Me._Label23_0.Name = "_Label23_0"
        Me._Label23_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label23_0.Size = New System.Drawing.Size(161, 13)
        Me._Label23_0.TabIndex = 68
        Me._Label23_0.Text = "電  圧:R-S=ch1,T-S=ch2"
        Me._Label23_9.AutoSize = True
        Me._Label23_9.BackColor = System.Drawing.Color.Transparent
        Me._Label23_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label23_9.Enabled = False
        Me._Label23_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label23_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.SetIndex(Me._Label23_9, CType(9, Short))
        Me._Label23_9.Location = New System.Drawing.Point(8, 142)
        Me._Label23_9.Name = "_Label23_9"
        Me._Label23_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label23_9.Size = New System.Drawing.Size(154, 13)
        Me._Label23_9.TabIndex = 110
        Me._Label23_9.Text = "電流F9：R=ch11,T=ch12"
        Me.Timer3.Interval = 1
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(412, 332)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(14, 13)
        Me.Label39.TabIndex = 213
        Me.Label39.Text = "h"
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(364, 312)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(59, 13)
        Me.Label38.TabIndex = 212
        Me.Label38.Text = "時差補正"
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(360, 352)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(106, 13)
        Me.Label37.TabIndex = 194
        Me.Label37.Text = "読み込み中データ"
        Me.InFileName.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.InFileName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InFileName.Cursor = System.Windows.Forms.Cursors.Default
        Me.InFileName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InFileName.Location = New System.Drawing.Point(472, 350)
        Me.InFileName.Name = "InFileName"
        Me.InFileName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InFileName.Size = New System.Drawing.Size(94, 15)
        Me.InFileName.TabIndex = 193
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(0, 8)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(61, 29)
        Me.Label24.TabIndex = 77
        Me.Label24.Text = "測定ﾌｨｰﾀﾞ数"
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Location = New System.Drawing.Point(368, 380)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(75, 13)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "出力ファイル"
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐ明朝", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(360, 400)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(289, 33)
        Me.Label7.TabIndex = 41
        Me.Label014.BackColor = System.Drawing.Color.Transparent
        Me.Label014.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label014.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label014.Location = New System.Drawing.Point(264, 0)
        Me.Label014.Name = "Label014"
        Me.Label014.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label014.Size = New System.Drawing.Size(121, 17)
        Me.Label014.TabIndex = 43
        Me.Label014.Text = "入力チャンネル"
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.Button1.Location = New System.Drawing.Point(512, 368)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(136, 28)
        Me.Button1.TabIndex = 219
        Me.Button1.Text = "ファイル名設定"
        Me.Button1.UseVisualStyleBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(655, 483)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Check3)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Frame19)
        Me.Controls.Add(Me.Frame17)
        Me.Controls.Add(Me.Combo1)
        Me.Controls.Add(Me.Command5)
        Me.Controls.Add(Me.Command4)
        Me.Controls.Add(Me.Frame9)
        Me.Controls.Add(Me.Frame8)
        Me.Controls.Add(Me.Frame7)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame18)
        Me.Controls.Add(Me.Frame13)
        Me.Controls.Add(Me.Frame11)
        Me.Controls.Add(Me.Frame16)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.Frame5)
        Me.Controls.Add(Me.Frame6)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame15)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.InFileName)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label014)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(59, 78)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form01"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "波形データからの高調波測定．設定画面(2021/07/19).Net   XXBit     By.N.Norrodor"
        Me.Frame17.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.Frame19.ResumeLayout(False)
        Me.Frame19.PerformLayout()
        Me.Frame9.ResumeLayout(False)
        Me.Frame8.ResumeLayout(False)
        Me.Frame7.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Frame18.ResumeLayout(False)
        Me.Frame18.PerformLayout()
        Me.Frame13.ResumeLayout(False)
        Me.Frame13.PerformLayout()
        Me.Frame11.ResumeLayout(False)
        Me.Frame11.PerformLayout()
        Me.Frame16.ResumeLayout(False)
        Me.Frame16.PerformLayout()
        Me.Frame4.ResumeLayout(False)
        Me.Frame5.ResumeLayout(False)
        Me.Frame6.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame15.ResumeLayout(False)
        Me.Frame15.PerformLayout()
        CType(Me.Check1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Check6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Option9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
