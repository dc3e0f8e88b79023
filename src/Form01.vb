<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Form01
	Inherits System.Windows.Forms.Form

	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' WithEvents lets methods in other parts of this partial class subscribe with Handles
	''' Timer2.Tick, and assigning a new Timer to the field moves those handlers to the new
	''' instance. A Windows Forms timer raises Tick on the UI thread, so its handlers can update
	''' these controls directly.
	''' </summary>
	Public WithEvents Timer2 As System.Windows.Forms.Timer
	''' <summary>
	''' These labels, options and buttons are Public WithEvents fields, so other forms and modules
	''' can read and change them. Renaming one breaks every Handles clause and outside reference
	''' that uses the old name.
	''' </summary>
	Public WithEvents _Label25_7 As System.Windows.Forms.Label
	Public WithEvents _Label26_1 As System.Windows.Forms.Label
	Public WithEvents _Label25_6 As System.Windows.Forms.Label
	Public WithEvents _Label25_5 As System.Windows.Forms.Label
	Public WithEvents _Label26_0 As System.Windows.Forms.Label
	Public WithEvents _Label25_4 As System.Windows.Forms.Label
	Public WithEvents _Label17_2 As System.Windows.Forms.Label
	Public WithEvents LabASn As System.Windows.Forms.Label
	Public WithEvents Label35 As System.Windows.Forms.Label
	Public WithEvents Label21 As System.Windows.Forms.Label
	Public WithEvents _Label12_17 As System.Windows.Forms.Label
	Public WithEvents Label33 As System.Windows.Forms.Label
	Public WithEvents _Label28_2 As System.Windows.Forms.Label
	Public WithEvents T_Div As System.Windows.Forms.Label
	Public WithEvents V_Div As System.Windows.Forms.Label
	Public WithEvents _Label28_1 As System.Windows.Forms.Label
	Public WithEvents _Label27_9 As System.Windows.Forms.Label
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents Label31 As System.Windows.Forms.Label
	Public WithEvents Label30 As System.Windows.Forms.Label
	Public WithEvents Label29 As System.Windows.Forms.Label
	Public WithEvents _Label15_0 As System.Windows.Forms.Label
	Public WithEvents _Label15_1 As System.Windows.Forms.Label
	Public WithEvents _Label15_2 As System.Windows.Forms.Label
	Public WithEvents _Label15_3 As System.Windows.Forms.Label
	Public WithEvents _Label28_0 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	''' <summary>
	''' The order of these declarations has no effect on layout or tab order. The container each
	''' control sits in is set where the controls are created and added, not here.
	''' </summary>
	Public WithEvents Frame19 As System.Windows.Forms.GroupBox
	Public WithEvents _Option13_3 As System.Windows.Forms.RadioButton
	Public WithEvents _Option13_2 As System.Windows.Forms.RadioButton
	Public WithEvents _Option13_1 As System.Windows.Forms.RadioButton
	Public WithEvents _Option13_0 As System.Windows.Forms.RadioButton
	Public WithEvents Frame17 As System.Windows.Forms.GroupBox
	Public WithEvents Combo1 As System.Windows.Forms.ComboBox
	''' <summary>
	''' Timer1 and Timer2 are separate instances, each with its own Interval and Enabled state, so
	''' one can run while the other is stopped.
	''' </summary>
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents Command5 As System.Windows.Forms.Button
	Public WithEvents Command4 As System.Windows.Forms.Button
	Public WithEvents _Option9_1 As System.Windows.Forms.RadioButton
	Public WithEvents _Option9_4 As System.Windows.Forms.RadioButton
	Public WithEvents _Option9_3 As System.Windows.Forms.RadioButton
	Public WithEvents _Option9_2 As System.Windows.Forms.RadioButton
	Public WithEvents _Option9_0 As System.Windows.Forms.RadioButton
	Public WithEvents Frame9 As System.Windows.Forms.GroupBox
	Public WithEvents Check5 As System.Windows.Forms.CheckBox
	Public WithEvents _Option8_4 As System.Windows.Forms.RadioButton
	Public WithEvents _Option8_3 As System.Windows.Forms.RadioButton
	Public WithEvents _Option8_2 As System.Windows.Forms.RadioButton
	Public WithEvents _Option8_1 As System.Windows.Forms.RadioButton
	Public WithEvents _Option8_0 As System.Windows.Forms.RadioButton
	Public WithEvents Frame8 As System.Windows.Forms.GroupBox
	Public WithEvents _Option7_3 As System.Windows.Forms.RadioButton
	Public WithEvents _Option7_2 As System.Windows.Forms.RadioButton
	Public WithEvents _Option7_1 As System.Windows.Forms.RadioButton
	Public WithEvents _Option7_0 As System.Windows.Forms.RadioButton
	Public WithEvents Frame7 As System.Windows.Forms.GroupBox
	Public WithEvents _Option1_2 As System.Windows.Forms.RadioButton
	Public WithEvents _Option1_1 As System.Windows.Forms.RadioButton
	Public WithEvents _Option1_0 As System.Windows.Forms.RadioButton
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents _Option2_4 As System.Windows.Forms.RadioButton
	Public WithEvents _Option2_3 As System.Windows.Forms.RadioButton
	Public WithEvents _Option2_2 As System.Windows.Forms.RadioButton
	Public WithEvents _Option2_1 As System.Windows.Forms.RadioButton
	Public WithEvents _Option2_0 As System.Windows.Forms.RadioButton
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents _Label12_15 As System.Windows.Forms.Label
	Public WithEvents _Label14_15 As System.Windows.Forms.Label
	Public WithEvents _Label12_14 As System.Windows.Forms.Label
	Public WithEvents _Label14_14 As System.Windows.Forms.Label
	Public WithEvents _Label12_13 As System.Windows.Forms.Label
	Public WithEvents _Label14_13 As System.Windows.Forms.Label
	''' <summary>
	''' A file dialog appears only when ShowDialog is called on it. The chosen path is read from
	''' FileName after the call returns DialogResult.OK; on Cancel, FileName should not be taken as
	''' a new choice.
	''' </summary>
	Public WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
	Public WithEvents Button1 As System.Windows.Forms.Button
	Public WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

	''' <summary>
	''' This field holds components whose lifetime is tied to the form. Like any reference field it
	''' starts as Nothing until a container is assigned, so code that disposes through it must check
	''' for Nothing first.
	''' </summary>
	Private components As System.ComponentModel.IContainer

	''' <summary>
	''' Dim at class level makes kaku a Private String field that every method of this form instance
	''' shares. It starts as Nothing until assigned, so calling a String member such as Length on it
	''' before then throws a NullReferenceException.
	''' </summary>
	Dim kaku As String
End Class
