Partial Class Form01
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Frame17 = New System.Windows.Forms.GroupBox
		Me._Option13_3 = New System.Windows.Forms.RadioButton
		Me._Option13_2 = New System.Windows.Forms.RadioButton
		Me._Option13_1 = New System.Windows.Forms.RadioButton
		Me._Option13_0 = New System.Windows.Forms.RadioButton
		Me.Combo1 = New System.Windows.Forms.ComboBox
		Me._Option9_1 = New System.Windows.Forms.RadioButton
		Me._Option9_4 = New System.Windows.Forms.RadioButton
		Me._Option9_3 = New System.Windows.Forms.RadioButton
		Me._Option9_2 = New System.Windows.Forms.RadioButton
		Me._Option9_0 = New System.Windows.Forms.RadioButton
		Me._Option8_4 = New System.Windows.Forms.RadioButton
		Me._Option8_3 = New System.Windows.Forms.RadioButton
		Me._Option8_2 = New System.Windows.Forms.RadioButton
		Me._Option8_1 = New System.Windows.Forms.RadioButton
		Me._Option7_3 = New System.Windows.Forms.RadioButton
		Me._Option7_2 = New System.Windows.Forms.RadioButton
		Me._Option7_1 = New System.Windows.Forms.RadioButton
		Me._Option7_0 = New System.Windows.Forms.RadioButton
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me._Option1_2 = New System.Windows.Forms.RadioButton
		Me._Option1_1 = New System.Windows.Forms.RadioButton
		Me._Option1_0 = New System.Windows.Forms.RadioButton
		Me._Option2_4 = New System.Windows.Forms.RadioButton
		Me._Option2_3 = New System.Windows.Forms.RadioButton
		Me._Option2_2 = New System.Windows.Forms.RadioButton
		Me._Text1_1 = New System.Windows.Forms.TextBox
		Me.Text3 = New System.Windows.Forms.TextBox
		Me._Text2_0 = New System.Windows.Forms.TextBox
		Me._Text1_0 = New System.Windows.Forms.TextBox
		Me._Text10_8 = New System.Windows.Forms.TextBox
		Me._Text11_8 = New System.Windows.Forms.TextBox
		Me._Text10_7 = New System.Windows.Forms.TextBox
		Me._Text11_7 = New System.Windows.Forms.TextBox
		Me._Text11_6 = New System.Windows.Forms.TextBox
		Me._Text10_6 = New System.Windows.Forms.TextBox
		Me._Text11_5 = New System.Windows.Forms.TextBox
		Me._Text10_5 = New System.Windows.Forms.TextBox
		Me._Text11_4 = New System.Windows.Forms.TextBox
		Me._Text10_4 = New System.Windows.Forms.TextBox
		Me._Text11_3 = New System.Windows.Forms.TextBox
		Me._Text10_3 = New System.Windows.Forms.TextBox
		Me._Text11_2 = New System.Windows.Forms.TextBox
		Me._Text10_2 = New System.Windows.Forms.TextBox
		Me._Text11_1 = New System.Windows.Forms.TextBox
		Me._Text10_1 = New System.Windows.Forms.TextBox
		Me._Text11_0 = New System.Windows.Forms.TextBox
		Me._Text10_0 = New System.Windows.Forms.TextBox
		Me._Text2_1 = New System.Windows.Forms.TextBox
		Me._Check1_14 = New System.Windows.Forms.CheckBox
		Me._Check1_15 = New System.Windows.Forms.CheckBox
		Me.Check2 = New System.Windows.Forms.CheckBox
		Me._Check1_13 = New System.Windows.Forms.CheckBox
		Me._Check1_12 = New System.Windows.Forms.CheckBox
		Me._Check1_11 = New System.Windows.Forms.CheckBox
		Me._Check1_10 = New System.Windows.Forms.CheckBox
		Me._Check1_9 = New System.Windows.Forms.CheckBox
		Me._Check1_8 = New System.Windows.Forms.CheckBox
		Me._Check1_7 = New System.Windows.Forms.CheckBox
		Me._Check1_6 = New System.Windows.Forms.CheckBox
		Me._Check1_5 = New System.Windows.Forms.CheckBox
		Me._Check1_4 = New System.Windows.Forms.CheckBox
		Me._Check1_3 = New System.Windows.Forms.CheckBox
		Me._Check1_2 = New System.Windows.Forms.CheckBox
		Me._Check1_1 = New System.Windows.Forms.CheckBox
		Me._Check1_0 = New System.Windows.Forms.CheckBox
		Me.Check3 = New System.Windows.Forms.CheckBox
		Me.Text4 = New System.Windows.Forms.TextBox
		Me.Timer2 = New System.Windows.Forms.Timer(components)
		Me.Frame19 = New System.Windows.Forms.GroupBox
		Me._Label25_7 = New System.Windows.Forms.Label
		Me._Label26_1 = New System.Windows.Forms.Label
		Me._Label25_6 = New System.Windows.Forms.Label
		Me._Label25_5 = New System.Windows.Forms.Label
		Me._Label26_0 = New System.Windows.Forms.Label
		Me._Label25_4 = New System.Windows.Forms.Label
		Me._Label17_2 = New System.Windows.Forms.Label
		Me.LabASn = New System.Windows.Forms.Label
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me._Label12_17 = New System.Windows.Forms.Label
		Me.Label33 = New System.Windows.Forms.Label
		Me._Label28_2 = New System.Windows.Forms.Label
		Me.T_Div = New System.Windows.Forms.Label
		Me.V_Div = New System.Windows.Forms.Label
		Me._Label28_1 = New System.Windows.Forms.Label
		Me._Label27_9 = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me._Label15_0 = New System.Windows.Forms.Label
		Me._Label15_1 = New System.Windows.Forms.Label
		Me._Label15_2 = New System.Windows.Forms.Label
		Me._Label15_3 = New System.Windows.Forms.Label
		Me._Label28_0 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Timer1 = New System.Windows.Forms.Timer(components)
		Me.Command5 = New System.Windows.Forms.Button
		Me.Command4 = New System.Windows.Forms.Button
		Me.Frame9 = New System.Windows.Forms.GroupBox
		Me.Frame8 = New System.Windows.Forms.GroupBox
		Me.Check5 = New System.Windows.Forms.CheckBox
		Me._Option8_0 = New System.Windows.Forms.RadioButton
		Me.Frame7 = New System.Windows.Forms.GroupBox
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me._Option2_1 = New System.Windows.Forms.RadioButton
		Me._Option2_0 = New System.Windows.Forms.RadioButton
		Me.Frame18 = New System.Windows.Forms.GroupBox
		Me._Label12_15 = New System.Windows.Forms.Label
		Me._Label14_15 = New System.Windows.Forms.Label
		Me._Label12_14 = New System.Windows.Forms.Label
		Me._Label14_14 = New System.Windows.Forms.Label
		Me._Label12_13 = New System.Windows.Forms.Label
		Me._Label14_13 = New System.Windows.Forms.Label
		Me._Label12_12 = New System.Windows.Forms.Label
		Me._Label14_12 = New System.Windows.Forms.Label
		Me._Label12_11 = New System.Windows.Forms.Label
		Me._Label12_10 = New System.Windows.Forms.Label
		Me._Label14_11 = New System.Windows.Forms.Label
		Me._Label14_10 = New System.Windows.Forms.Label
		Me._Label12_9 = New System.Windows.Forms.Label
		Me._Label12_8 = New System.Windows.Forms.Label
		Me._Label14_9 = New System.Windows.Forms.Label
		Me._Label14_8 = New System.Windows.Forms.Label
		Me._Label12_4 = New System.Windows.Forms.Label
		Me._Label14_4 = New System.Windows.Forms.Label
		Me._Label12_5 = New System.Windows.Forms.Label
		Me._Label14_5 = New System.Windows.Forms.Label
		Me._Label12_6 = New System.Windows.Forms.Label
		Me._Label14_6 = New System.Windows.Forms.Label
		Me._Label14_7 = New System.Windows.Forms.Label
		Me._Label12_7 = New System.Windows.Forms.Label
		Me._Label12_0 = New System.Windows.Forms.Label
		Me._Label12_1 = New System.Windows.Forms.Label
		Me._Label12_2 = New System.Windows.Forms.Label
		Me._Label12_3 = New System.Windows.Forms.Label
		Me._Label14_0 = New System.Windows.Forms.Label
		Me._Label14_1 = New System.Windows.Forms.Label
		Me._Label14_2 = New System.Windows.Forms.Label
		Me._Label14_3 = New System.Windows.Forms.Label
		Me.Frame13 = New System.Windows.Forms.GroupBox
		Me.Check4 = New System.Windows.Forms.CheckBox
		Me.Dir1 = New Microsoft.VisualBasic.Compatibility.VB6.DirListBox
		Me.File1 = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox
		Me.Drive1 = New Microsoft.VisualBasic.Compatibility.VB6.DriveListBox
		Me._Label34_0 = New System.Windows.Forms.Label
		Me._Label36_0 = New System.Windows.Forms.Label
		Me._Label34_1 = New System.Windows.Forms.Label
		Me._Label36_1 = New System.Windows.Forms.Label
		Me._Label36_2 = New System.Windows.Forms.Label
		Me._Label34_2 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label41 = New System.Windows.Forms.Label
		Me.Frame11 = New System.Windows.Forms.GroupBox
		Me._Option12_1 = New System.Windows.Forms.RadioButton
		Me._Option12_0 = New System.Windows.Forms.RadioButton
		Me._Label17_1 = New System.Windows.Forms.Label
		Me._Label1_1 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me._Label18_0 = New System.Windows.Forms.Label
		Me._Label2_0 = New System.Windows.Forms.Label
		Me._Label17_0 = New System.Windows.Forms.Label
		Me._Label1_0 = New System.Windows.Forms.Label
		Me.Frame16 = New System.Windows.Forms.GroupBox
		Me._Label2_3 = New System.Windows.Forms.Label
		Me._Label2_2 = New System.Windows.Forms.Label
		Me._Label27_8 = New System.Windows.Forms.Label
		Me._Label27_7 = New System.Windows.Forms.Label
		Me._Label27_6 = New System.Windows.Forms.Label
		Me._Label27_5 = New System.Windows.Forms.Label
		Me._Label27_4 = New System.Windows.Forms.Label
		Me._Label27_3 = New System.Windows.Forms.Label
		Me._Label27_2 = New System.Windows.Forms.Label
		Me._Label27_1 = New System.Windows.Forms.Label
		Me._Label27_0 = New System.Windows.Forms.Label
		Me._Label2_1 = New System.Windows.Forms.Label
		Me._Label18_1 = New System.Windows.Forms.Label
		Me.Frame4 = New System.Windows.Forms.GroupBox
		Me._Check6_1 = New System.Windows.Forms.CheckBox
		Me._Option4_3 = New System.Windows.Forms.RadioButton
		Me._Option4_2 = New System.Windows.Forms.RadioButton
		Me._Option4_1 = New System.Windows.Forms.RadioButton
		Me._Option4_0 = New System.Windows.Forms.RadioButton
		Me._Label25_1 = New System.Windows.Forms.Label
		Me.Frame5 = New System.Windows.Forms.GroupBox
		Me._Option5_3 = New System.Windows.Forms.RadioButton
		Me._Option5_2 = New System.Windows.Forms.RadioButton
		Me._Option5_1 = New System.Windows.Forms.RadioButton
		Me._Option5_0 = New System.Windows.Forms.RadioButton
		Me._Label25_2 = New System.Windows.Forms.Label
		Me.Frame6 = New System.Windows.Forms.GroupBox
		Me._Option6_3 = New System.Windows.Forms.RadioButton
		Me._Option6_2 = New System.Windows.Forms.RadioButton
		Me._Option6_1 = New System.Windows.Forms.RadioButton
		Me._Option6_0 = New System.Windows.Forms.RadioButton
		Me._Label25_3 = New System.Windows.Forms.Label
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me._Check6_0 = New System.Windows.Forms.CheckBox
		Me._Option3_3 = New System.Windows.Forms.RadioButton
		Me._Option3_2 = New System.Windows.Forms.RadioButton
		Me._Option3_1 = New System.Windows.Forms.RadioButton
		Me._Option3_0 = New System.Windows.Forms.RadioButton
		Me._Label25_0 = New System.Windows.Forms.Label
		Me.Frame15 = New System.Windows.Forms.GroupBox
		Me.Label9 = New System.Windows.Forms.Label
		Me._Label23_8 = New System.Windows.Forms.Label
		Me._Label23_7 = New System.Windows.Forms.Label
		Me._Label23_6 = New System.Windows.Forms.Label
		Me._Label23_5 = New System.Windows.Forms.Label
		Me._Label23_4 = New System.Windows.Forms.Label
		Me._Label23_3 = New System.Windows.Forms.Label
		Me._Label23_2 = New System.Windows.Forms.Label
		Me._Label23_1 = New System.Windows.Forms.Label
		Me._Label23_0 = New System.Windows.Forms.Label
		Me._Label23_9 = New System.Windows.Forms.Label
		Me.Timer3 = New System.Windows.Forms.Timer(components)
		Me.Label39 = New System.Windows.Forms.Label
		Me.Label38 = New System.Windows.Forms.Label
		Me.Label37 = New System.Windows.Forms.Label
		Me.InFileName = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label014 = New System.Windows.Forms.Label
		Me.Check1 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		Me.Check6 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label12 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label14 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label15 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label17 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label18 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label23 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label25 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label26 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label27 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label28 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label34 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Label36 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Option1 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.Option12 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.Option13 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.Option2 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.Option3 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.Option4 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.Option5 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.Option6 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.Option7 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.Option8 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.Option9 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.Text1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.Text10 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.Text11 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.Text2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
		Me.Button1 = New System.Windows.Forms.Button
		Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
		Me.Frame17.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.Frame19.SuspendLayout()
		Me.Frame9.SuspendLayout()
		Me.Frame8.SuspendLayout()
		Me.Frame7.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame18.SuspendLayout()
		Me.Frame13.SuspendLayout()
		Me.Frame11.SuspendLayout()
		Me.Frame16.SuspendLayout()
		Me.Frame4.SuspendLayout()
		Me.Frame5.SuspendLayout()
		Me.Frame6.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.Frame15.SuspendLayout()
		DirectCast(Me.Check1, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Check6, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Option1, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Option12, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Option13, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Option2, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Option3, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Option4, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Option5, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Option6, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Option7, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Option8, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Option9, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Text1, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Text10, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Text11, System.ComponentModel.ISupportInitialize).BeginInit()
		DirectCast(Me.Text2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'Frame17
		'
		Me.Frame17.BackColor = System.Drawing.SystemColors.Control
		Me.Frame17.Controls.Add(Me._Option13_3)
		Me.Frame17.Controls.Add(Me._Option13_2)
		Me.Frame17.Controls.Add(Me._Option13_1)
		Me.Frame17.Controls.Add(Me._Option13_0)
		Me.Frame17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Frame17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame17.Location = New System.Drawing.Point(108, 68)
		Me.Frame17.Name = "Frame17"
		Me.Frame17.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame17.Size = New System.Drawing.Size(77, 68)
		Me.Frame17.TabIndex = 117
		Me.Frame17.TabStop = False
		Me.Frame17.Text = "同期検出"
		Me.ToolTip1.SetToolTip(Me.Frame17, "測定電圧にノイズが多いとき固定を選択して下さい")
		'
		'_Option13_3
		'
		Me._Option13_3.BackColor = System.Drawing.SystemColors.Control
		Me._Option13_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option13_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Option13_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option13.SetIndex(Me._Option13_3, CType(3, Short))
		Me._Option13_3.Location = New System.Drawing.Point(4, 62)
		Me._Option13_3.Name = "_Option13_3"
		Me._Option13_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option13_3.Size = New System.Drawing.Size(69, 15)
		Me._Option13_3.TabIndex = 121
		Me._Option13_3.TabStop = True
		Me._Option13_3.Text = "ﾌｰﾘｴ演算"
		Me._Option13_3.UseVisualStyleBackColor = False
		Me._Option13_3.Visible = False
		'
		'_Option13_2
		'
		Me._Option13_2.BackColor = System.Drawing.SystemColors.Control
		Me._Option13_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option13_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Option13_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option13.SetIndex(Me._Option13_2, CType(2, Short))
		Me._Option13_2.Location = New System.Drawing.Point(4, 49)
		Me._Option13_2.Name = "_Option13_2"
		Me._Option13_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option13_2.Size = New System.Drawing.Size(69, 15)
		Me._Option13_2.TabIndex = 120
		Me._Option13_2.TabStop = True
		Me._Option13_2.Text = "60Hz固定"
		Me.ToolTip1.SetToolTip(Me._Option13_2, "測定電圧にノイズが多いとき指定します")
		Me._Option13_2.UseVisualStyleBackColor = False
		'
		'_Option13_1
		'
		Me._Option13_1.BackColor = System.Drawing.SystemColors.Control
		Me._Option13_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option13_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Option13_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option13.SetIndex(Me._Option13_1, CType(1, Short))
		Me._Option13_1.Location = New System.Drawing.Point(4, 34)
		Me._Option13_1.Name = "_Option13_1"
		Me._Option13_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option13_1.Size = New System.Drawing.Size(69, 15)
		Me._Option13_1.TabIndex = 119
		Me._Option13_1.TabStop = True
		Me._Option13_1.Text = "50Hz固定"
		Me.ToolTip1.SetToolTip(Me._Option13_1, "測定電圧にノイズが多いとき指定します")
		Me._Option13_1.UseVisualStyleBackColor = False
		'
		'_Option13_0
		'
		Me._Option13_0.BackColor = System.Drawing.SystemColors.Control
		Me._Option13_0.Checked = True
		Me._Option13_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option13_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Option13_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option13.SetIndex(Me._Option13_0, CType(0, Short))
		Me._Option13_0.Location = New System.Drawing.Point(4, 18)
		Me._Option13_0.Name = "_Option13_0"
		Me._Option13_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option13_0.Size = New System.Drawing.Size(57, 15)
		Me._Option13_0.TabIndex = 118
		Me._Option13_0.TabStop = True
		Me._Option13_0.Text = "ｾﾞﾛｸﾛｽ"
		Me.ToolTip1.SetToolTip(Me._Option13_0, "標準")
		Me._Option13_0.UseVisualStyleBackColor = False
		'
		'Combo1
		'
		Me.Combo1.BackColor = System.Drawing.SystemColors.Window
		Me.Combo1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Combo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Combo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Combo1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Combo1.Location = New System.Drawing.Point(60, 14)
		Me.Combo1.Name = "Combo1"
		Me.Combo1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Combo1.Size = New System.Drawing.Size(41, 23)
		Me.Combo1.TabIndex = 76
		Me.ToolTip1.SetToolTip(Me.Combo1, "測定するフィーダ数を指定します")
		'
		'_Option9_1
		'
		Me._Option9_1.BackColor = System.Drawing.SystemColors.Control
		Me._Option9_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option9_1.Enabled = False
		Me._Option9_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option9.SetIndex(Me._Option9_1, CType(1, Short))
		Me._Option9_1.Location = New System.Drawing.Point(4, 40)
		Me._Option9_1.Name = "_Option9_1"
		Me._Option9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option9_1.Size = New System.Drawing.Size(65, 18)
		Me._Option9_1.TabIndex = 179
		Me._Option9_1.TabStop = True
		Me._Option9_1.Text = "-３０"
		Me.ToolTip1.SetToolTip(Me._Option9_1, "線間電圧に対する測定電流の位相差を指定します。")
		Me._Option9_1.UseVisualStyleBackColor = False
		'
		'_Option9_4
		'
		Me._Option9_4.BackColor = System.Drawing.SystemColors.Control
		Me._Option9_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option9_4.Enabled = False
		Me._Option9_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option9.SetIndex(Me._Option9_4, CType(4, Short))
		Me._Option9_4.Location = New System.Drawing.Point(4, 100)
		Me._Option9_4.Name = "_Option9_4"
		Me._Option9_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option9_4.Size = New System.Drawing.Size(65, 18)
		Me._Option9_4.TabIndex = 40
		Me._Option9_4.TabStop = True
		Me._Option9_4.Text = "+９０"
		Me.ToolTip1.SetToolTip(Me._Option9_4, "線間電圧に対する測定電流の位相差を指定します。")
		Me._Option9_4.UseVisualStyleBackColor = False
		'
		'_Option9_3
		'
		Me._Option9_3.BackColor = System.Drawing.SystemColors.Control
		Me._Option9_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option9_3.Enabled = False
		Me._Option9_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option9.SetIndex(Me._Option9_3, CType(3, Short))
		Me._Option9_3.Location = New System.Drawing.Point(4, 80)
		Me._Option9_3.Name = "_Option9_3"
		Me._Option9_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option9_3.Size = New System.Drawing.Size(65, 18)
		Me._Option9_3.TabIndex = 39
		Me._Option9_3.TabStop = True
		Me._Option9_3.Text = "+３０"
		Me.ToolTip1.SetToolTip(Me._Option9_3, "線間電圧に対する測定電流の位相差を指定します。")
		Me._Option9_3.UseVisualStyleBackColor = False
		'
		'_Option9_2
		'
		Me._Option9_2.BackColor = System.Drawing.SystemColors.Control
		Me._Option9_2.Checked = True
		Me._Option9_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option9_2.Enabled = False
		Me._Option9_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option9.SetIndex(Me._Option9_2, CType(2, Short))
		Me._Option9_2.Location = New System.Drawing.Point(4, 60)
		Me._Option9_2.Name = "_Option9_2"
		Me._Option9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option9_2.Size = New System.Drawing.Size(57, 18)
		Me._Option9_2.TabIndex = 38
		Me._Option9_2.TabStop = True
		Me._Option9_2.Text = "　０"
		Me.ToolTip1.SetToolTip(Me._Option9_2, "線間電圧に対する測定電流の位相差を指定します。")
		Me._Option9_2.UseVisualStyleBackColor = False
		'
		'_Option9_0
		'
		Me._Option9_0.BackColor = System.Drawing.SystemColors.Control
		Me._Option9_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option9_0.Enabled = False
		Me._Option9_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option9.SetIndex(Me._Option9_0, CType(0, Short))
		Me._Option9_0.Location = New System.Drawing.Point(4, 20)
		Me._Option9_0.Name = "_Option9_0"
		Me._Option9_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option9_0.Size = New System.Drawing.Size(65, 18)
		Me._Option9_0.TabIndex = 37
		Me._Option9_0.TabStop = True
		Me._Option9_0.Text = "-９０"
		Me.ToolTip1.SetToolTip(Me._Option9_0, "線間電圧に対する測定電流の位相差を指定します。")
		Me._Option9_0.UseVisualStyleBackColor = False
		'
		'_Option8_4
		'
		Me._Option8_4.BackColor = System.Drawing.SystemColors.Control
		Me._Option8_4.Checked = True
		Me._Option8_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option8_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Option8_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option8.SetIndex(Me._Option8_4, CType(4, Short))
		Me._Option8_4.Location = New System.Drawing.Point(4, 104)
		Me._Option8_4.Name = "_Option8_4"
		Me._Option8_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option8_4.Size = New System.Drawing.Size(109, 28)
		Me._Option8_4.TabIndex = 79
		Me._Option8_4.TabStop = True
		Me._Option8_4.Text = "高次(256次)調波+重畳位相"
		Me.ToolTip1.SetToolTip(Me._Option8_4, "偶数時も含み256次までの測定を行います。")
		Me._Option8_4.UseVisualStyleBackColor = False
		'
		'_Option8_3
		'
		Me._Option8_3.BackColor = System.Drawing.SystemColors.Control
		Me._Option8_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option8_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Option8_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option8.SetIndex(Me._Option8_3, CType(3, Short))
		Me._Option8_3.Location = New System.Drawing.Point(4, 74)
		Me._Option8_3.Name = "_Option8_3"
		Me._Option8_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option8_3.Size = New System.Drawing.Size(97, 29)
		Me._Option8_3.TabIndex = 78
		Me._Option8_3.TabStop = True
		Me._Option8_3.Text = "+重畳角･　   不平衡保存"
		Me.ToolTip1.SetToolTip(Me._Option8_3, "基本波に対して各次調波の重畳する位相差と相別の実行値を保存します。")
		Me._Option8_3.UseVisualStyleBackColor = False
		'
		'_Option8_2
		'
		Me._Option8_2.BackColor = System.Drawing.SystemColors.Control
		Me._Option8_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option8_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Option8_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option8.SetIndex(Me._Option8_2, CType(2, Short))
		Me._Option8_2.Location = New System.Drawing.Point(4, 56)
		Me._Option8_2.Name = "_Option8_2"
		Me._Option8_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option8_2.Size = New System.Drawing.Size(109, 18)
		Me._Option8_2.TabIndex = 60
		Me._Option8_2.TabStop = True
		Me._Option8_2.Text = "+三相不平衡"
		Me.ToolTip1.SetToolTip(Me._Option8_2, "相別の実行値を保存します")
		Me._Option8_2.UseVisualStyleBackColor = False
		'
		'_Option8_1
		'
		Me._Option8_1.BackColor = System.Drawing.SystemColors.Control
		Me._Option8_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option8_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Option8_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option8.SetIndex(Me._Option8_1, CType(1, Short))
		Me._Option8_1.Location = New System.Drawing.Point(4, 36)
		Me._Option8_1.Name = "_Option8_1"
		Me._Option8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option8_1.Size = New System.Drawing.Size(109, 15)
		Me._Option8_1.TabIndex = 35
		Me._Option8_1.TabStop = True
		Me._Option8_1.Text = "+重畳角保存"
		Me.ToolTip1.SetToolTip(Me._Option8_1, "基本波に対して各次調波の重畳する位相差を保存します。")
		Me._Option8_1.UseVisualStyleBackColor = False
		'
		'_Option7_3
		'
		Me._Option7_3.BackColor = System.Drawing.SystemColors.Control
		Me._Option7_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option7_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Option7_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option7.SetIndex(Me._Option7_3, CType(3, Short))
		Me._Option7_3.Location = New System.Drawing.Point(8, 76)
		Me._Option7_3.Name = "_Option7_3"
		Me._Option7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option7_3.Size = New System.Drawing.Size(101, 18)
		Me._Option7_3.TabIndex = 32
		Me._Option7_3.TabStop = True
		Me._Option7_3.Text = "電流歪最大"
		Me.ToolTip1.SetToolTip(Me._Option7_3, "保存間隔内でｻﾝﾌﾟﾘﾝｸﾞされたデータの内、電流歪みが最大となったときの値を保存します")
		Me._Option7_3.UseVisualStyleBackColor = False
		'
		'_Option7_2
		'
		Me._Option7_2.BackColor = System.Drawing.SystemColors.Control
		Me._Option7_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option7_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Option7_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option7.SetIndex(Me._Option7_2, CType(2, Short))
		Me._Option7_2.Location = New System.Drawing.Point(8, 56)
		Me._Option7_2.Name = "_Option7_2"
		Me._Option7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option7_2.Size = New System.Drawing.Size(101, 18)
		Me._Option7_2.TabIndex = 31
		Me._Option7_2.TabStop = True
		Me._Option7_2.Text = "電圧歪最大"
		Me.ToolTip1.SetToolTip(Me._Option7_2, "保存間隔内でｻﾝﾌﾟﾘﾝｸﾞされたデータの内、電圧歪みが最大となったときの値を保存します")
		Me._Option7_2.UseVisualStyleBackColor = False
		'
		'_Option7_1
		'
		Me._Option7_1.BackColor = System.Drawing.SystemColors.Control
		Me._Option7_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option7_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Option7_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option7.SetIndex(Me._Option7_1, CType(1, Short))
		Me._Option7_1.Location = New System.Drawing.Point(8, 36)
		Me._Option7_1.Name = "_Option7_1"
		Me._Option7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option7_1.Size = New System.Drawing.Size(81, 18)
		Me._Option7_1.TabIndex = 30
		Me._Option7_1.TabStop = True
		Me._Option7_1.Text = "瞬時値"
		Me.ToolTip1.SetToolTip(Me._Option7_1, "保存間隔で指定された時間にｻﾝﾌﾟﾘﾝｸﾞされたデータを保存します")
		Me._Option7_1.UseVisualStyleBackColor = False
		'
		'_Option7_0
		'
		Me._Option7_0.BackColor = System.Drawing.SystemColors.Control
		Me._Option7_0.Checked = True
		Me._Option7_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option7_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Option7_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option7.SetIndex(Me._Option7_0, CType(0, Short))
		Me._Option7_0.Location = New System.Drawing.Point(8, 16)
		Me._Option7_0.Name = "_Option7_0"
		Me._Option7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option7_0.Size = New System.Drawing.Size(81, 18)
		Me._Option7_0.TabIndex = 29
		Me._Option7_0.TabStop = True
		Me._Option7_0.Text = "平均値"
		Me.ToolTip1.SetToolTip(Me._Option7_0, "保存間隔内にｻﾝﾌﾟﾘﾝｸﾞされたデータを平均化して保存します")
		Me._Option7_0.UseVisualStyleBackColor = False
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me._Option1_2)
		Me.Frame1.Controls.Add(Me._Option1_1)
		Me.Frame1.Controls.Add(Me._Option1_0)
		Me.Frame1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(107, 2)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(82, 65)
		Me.Frame1.TabIndex = 5
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "ｻﾝﾌﾟﾘﾝｸﾞ数"
		Me.ToolTip1.SetToolTip(Me.Frame1, "サンプリング数が多いほど精度が上がります")
		'
		'_Option1_2
		'
		Me._Option1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Option1_2.Checked = True
		Me._Option1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_2, CType(2, Short))
		Me._Option1_2.Location = New System.Drawing.Point(12, 48)
		Me._Option1_2.Name = "_Option1_2"
		Me._Option1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_2.Size = New System.Drawing.Size(53, 14)
		Me._Option1_2.TabIndex = 66
		Me._Option1_2.TabStop = True
		Me._Option1_2.Text = "1024"
		Me._Option1_2.UseVisualStyleBackColor = False
		'
		'_Option1_1
		'
		Me._Option1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Option1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_1, CType(1, Short))
		Me._Option1_1.Location = New System.Drawing.Point(12, 32)
		Me._Option1_1.Name = "_Option1_1"
		Me._Option1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_1.Size = New System.Drawing.Size(53, 15)
		Me._Option1_1.TabIndex = 7
		Me._Option1_1.TabStop = True
		Me._Option1_1.Text = "512"
		Me._Option1_1.UseVisualStyleBackColor = False
		'
		'_Option1_0
		'
		Me._Option1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Option1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_0, CType(0, Short))
		Me._Option1_0.Location = New System.Drawing.Point(12, 16)
		Me._Option1_0.Name = "_Option1_0"
		Me._Option1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_0.Size = New System.Drawing.Size(53, 15)
		Me._Option1_0.TabIndex = 6
		Me._Option1_0.TabStop = True
		Me._Option1_0.Text = "256"
		Me._Option1_0.UseVisualStyleBackColor = False
		'
		'_Option2_4
		'
		Me._Option2_4.BackColor = System.Drawing.SystemColors.Control
		Me._Option2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Option2_4.ForeColor = System.Drawing.Color.Black
		Me.Option2.SetIndex(Me._Option2_4, CType(4, Short))
		Me._Option2_4.Location = New System.Drawing.Point(8, 80)
		Me._Option2_4.Name = "_Option2_4"
		Me._Option2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_4.Size = New System.Drawing.Size(81, 18)
		Me._Option2_4.TabIndex = 222
		Me._Option2_4.Text = "三相３Ｍ"
		Me.ToolTip1.SetToolTip(Me._Option2_4, "三相の各相別に出力ファイルが作られる最も高精度の測定法です")
		Me._Option2_4.UseVisualStyleBackColor = False
		'
		'_Option2_3
		'
		Me._Option2_3.BackColor = System.Drawing.SystemColors.Control
		Me._Option2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Option2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_3, CType(3, Short))
		Me._Option2_3.Location = New System.Drawing.Point(8, 64)
		Me._Option2_3.Name = "_Option2_3"
		Me._Option2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_3.Size = New System.Drawing.Size(81, 18)
		Me._Option2_3.TabIndex = 4
		Me._Option2_3.Text = "三相１Ｍ"
		Me.ToolTip1.SetToolTip(Me._Option2_3, "三相の内どれか１相のみで計測する簡易測定法です")
		Me._Option2_3.UseVisualStyleBackColor = False
		'
		'_Option2_2
		'
		Me._Option2_2.BackColor = System.Drawing.SystemColors.Control
		Me._Option2_2.Checked = True
		Me._Option2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Option2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_2, CType(2, Short))
		Me._Option2_2.Location = New System.Drawing.Point(8, 48)
		Me._Option2_2.Name = "_Option2_2"
		Me._Option2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_2.Size = New System.Drawing.Size(81, 18)
		Me._Option2_2.TabIndex = 3
		Me._Option2_2.TabStop = True
		Me._Option2_2.Text = "三相２Ｍ"
		Me.ToolTip1.SetToolTip(Me._Option2_2, "三相回路を２電力計法で測定します。出力は三相平均値となります。")
		Me._Option2_2.UseVisualStyleBackColor = False
		'
		'_Text1_1
		'
		Me._Text1_1.AcceptsReturn = True
		Me._Text1_1.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_1.Enabled = False
		Me._Text1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text1_1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.Text1.SetIndex(Me._Text1_1, CType(1, Short))
		Me._Text1_1.Location = New System.Drawing.Point(88, 68)
		Me._Text1_1.MaxLength = 0
		Me._Text1_1.Name = "_Text1_1"
		Me._Text1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_1.Size = New System.Drawing.Size(41, 20)
		Me._Text1_1.TabIndex = 64
		Me._Text1_1.Text = "2"
		Me._Text1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me._Text1_1, "レンジ設定値に対する出力電圧は0.2Vで計算します")
		'
		'Text3
		'
		Me.Text3.AcceptsReturn = True
		Me.Text3.BackColor = System.Drawing.SystemColors.Window
		Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text3.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.Text3.Location = New System.Drawing.Point(88, 124)
		Me.Text3.MaxLength = 0
		Me.Text3.Name = "Text3"
		Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text3.Size = New System.Drawing.Size(41, 20)
		Me.Text3.TabIndex = 52
		Me.Text3.Text = "1"
		Me.Text3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.Text3, "1次電流／2次電流")
		'
		'_Text2_0
		'
		Me._Text2_0.AcceptsReturn = True
		Me._Text2_0.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_0.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.Text2.SetIndex(Me._Text2_0, CType(0, Short))
		Me._Text2_0.Location = New System.Drawing.Point(88, 96)
		Me._Text2_0.MaxLength = 0
		Me._Text2_0.Name = "_Text2_0"
		Me._Text2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_0.Size = New System.Drawing.Size(41, 20)
		Me._Text2_0.TabIndex = 49
		Me._Text2_0.Text = "60"
		Me._Text2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me._Text2_0, "1次電圧／2次電圧")
		'
		'_Text1_0
		'
		Me._Text1_0.AcceptsReturn = True
		Me._Text1_0.BackColor = System.Drawing.SystemColors.Window
		Me._Text1_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text1_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text1_0.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.Text1.SetIndex(Me._Text1_0, CType(0, Short))
		Me._Text1_0.Location = New System.Drawing.Point(88, 40)
		Me._Text1_0.MaxLength = 0
		Me._Text1_0.Name = "_Text1_0"
		Me._Text1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text1_0.Size = New System.Drawing.Size(41, 20)
		Me._Text1_0.TabIndex = 46
		Me._Text1_0.Text = "0.1"
		Me._Text1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me._Text1_0, "出力電圧／入力電流")
		'
		'_Text10_8
		'
		Me._Text10_8.AcceptsReturn = True
		Me._Text10_8.BackColor = System.Drawing.SystemColors.Window
		Me._Text10_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text10_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text10_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text10.SetIndex(Me._Text10_8, CType(8, Short))
		Me._Text10_8.Location = New System.Drawing.Point(52, 172)
		Me._Text10_8.MaxLength = 0
		Me._Text10_8.Name = "_Text10_8"
		Me._Text10_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text10_8.Size = New System.Drawing.Size(37, 19)
		Me._Text10_8.TabIndex = 115
		Me._Text10_8.Text = "1"
		Me._Text10_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me._Text10_8, "1次電流／2次電流")
		'
		'_Text11_8
		'
		Me._Text11_8.AcceptsReturn = True
		Me._Text11_8.BackColor = System.Drawing.SystemColors.Window
		Me._Text11_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text11_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text11_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text11.SetIndex(Me._Text11_8, CType(8, Short))
		Me._Text11_8.Location = New System.Drawing.Point(100, 172)
		Me._Text11_8.MaxLength = 0
		Me._Text11_8.Name = "_Text11_8"
		Me._Text11_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text11_8.Size = New System.Drawing.Size(49, 19)
		Me._Text11_8.TabIndex = 114
		Me._Text11_8.Text = "2"
		Me._Text11_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me._Text11_8, "レンジ設定値に対する出力電圧は0.2Vで計算します")
		'
		'_Text10_7
		'
		Me._Text10_7.AcceptsReturn = True
		Me._Text10_7.BackColor = System.Drawing.SystemColors.Window
		Me._Text10_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text10_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text10_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text10.SetIndex(Me._Text10_7, CType(7, Short))
		Me._Text10_7.Location = New System.Drawing.Point(52, 156)
		Me._Text10_7.MaxLength = 0
		Me._Text10_7.Name = "_Text10_7"
		Me._Text10_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text10_7.Size = New System.Drawing.Size(37, 19)
		Me._Text10_7.TabIndex = 112
		Me._Text10_7.Text = "1"
		Me._Text10_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me._Text10_7, "1次電流／2次電流")
		Me._Text10_7.Visible = False
		'
		'_Text11_7
		'
		Me._Text11_7.AcceptsReturn = True
		Me._Text11_7.BackColor = System.Drawing.SystemColors.Window
		Me._Text11_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text11_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text11_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text11.SetIndex(Me._Text11_7, CType(7, Short))
		Me._Text11_7.Location = New System.Drawing.Point(100, 156)
		Me._Text11_7.MaxLength = 0
		Me._Text11_7.Name = "_Text11_7"
		Me._Text11_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text11_7.Size = New System.Drawing.Size(49, 19)
		Me._Text11_7.TabIndex = 111
		Me._Text11_7.Text = "2"
		Me._Text11_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me._Text11_7, "レンジ設定値に対する出力電圧は0.2Vで計算します")
		Me._Text11_7.Visible = False
		'
		'_Text11_6
		'
		Me._Text11_6.AcceptsReturn = True
		Me._Text11_6.BackColor = System.Drawing.SystemColors.Window
		Me._Text11_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text11_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text11_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text11.SetIndex(Me._Text11_6, CType(6, Short))
		Me._Text11_6.Location = New System.Drawing.Point(100, 140)
		Me._Text11_6.MaxLength = 0
		Me._Text11_6.Name = "_Text11_6"
		Me._Text11_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text11_6.Size = New System.Drawing.Size(49, 19)
		Me._Text11_6.TabIndex = 108
		Me._Text11_6.Text = "2"
		Me._Text11_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me._Text11_6, "レンジ設定値に対する出力電圧は0.2Vで計算します")
		'
		'_Text10_6
		'
		Me._Text10_6.AcceptsReturn = True
		Me._Text10_6.BackColor = System.Drawing.SystemColors.Window
		Me._Text10_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text10_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text10_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text10.SetIndex(Me._Text10_6, CType(6, Short))
		Me._Text10_6.Location = New System.Drawing.Point(52, 140)
		Me._Text10_6.MaxLength = 0
		Me._Text10_6.Name = "_Text10_6"
		Me._Text10_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text10_6.Size = New System.Drawing.Size(37, 19)
		Me._Text10_6.TabIndex = 107
		Me._Text10_6.Text = "1"
		Me._Text10_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me._Text10_6, "1次電流／2次電流")
		'
		'_Text11_5
		'
		Me._Text11_5.AcceptsReturn = True
		Me._Text11_5.BackColor = System.Drawing.SystemColors.Window
		Me._Text11_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text11_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text11_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text11.SetIndex(Me._Text11_5, CType(5, Short))
		Me._Text11_5.Location = New System.Drawing.Point(100, 124)
		Me._Text11_5.MaxLength = 0
		Me._Text11_5.Name = "_Text11_5"
		Me._Text11_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text11_5.Size = New System.Drawing.Size(49, 19)
		Me._Text11_5.TabIndex = 105
		Me._Text11_5.Text = "2"
		Me._Text11_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me._Text11_5, "レンジ設定値に対する出力電圧は0.2Vで計算します")
		'
		'_Text10_5
		'
		Me._Text10_5.AcceptsReturn = True
		Me._Text10_5.BackColor = System.Drawing.SystemColors.Window
		Me._Text10_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text10_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text10_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text10.SetIndex(Me._Text10_5, CType(5, Short))
		Me._Text10_5.Location = New System.Drawing.Point(52, 124)
		Me._Text10_5.MaxLength = 0
		Me._Text10_5.Name = "_Text10_5"
		Me._Text10_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text10_5.Size = New System.Drawing.Size(37, 19)
		Me._Text10_5.TabIndex = 104
		Me._Text10_5.Text = "1"
		Me._Text10_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me._Text10_5, "1次電流／2次電流")
		'
		'_Text11_4
		'
		Me._Text11_4.AcceptsReturn = True
		Me._Text11_4.BackColor = System.Drawing.SystemColors.Window
		Me._Text11_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text11_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text11_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text11.SetIndex(Me._Text11_4, CType(4, Short))
		Me._Text11_4.Location = New System.Drawing.Point(100, 108)
		Me._Text11_4.MaxLength = 0
		Me._Text11_4.Name = "_Text11_4"
		Me._Text11_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text11_4.Size = New System.Drawing.Size(49, 19)
		Me._Text11_4.TabIndex = 102
		Me._Text11_4.Text = "2"
		Me._Text11_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me._Text11_4, "レンジ設定値に対する出力電圧は0.2Vで計算します")
		'
		'_Text10_4
		'
		Me._Text10_4.AcceptsReturn = True
		Me._Text10_4.BackColor = System.Drawing.SystemColors.Window
		Me._Text10_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text10_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Text10_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text10.SetIndex(Me._Text10_4, CType(4, Short))
		Me.InitializeComponentPart2()
		Me.InitializeComponentPart3()
		Me.InitializeComponentPart4()
	End Sub
#End Region
End Class
