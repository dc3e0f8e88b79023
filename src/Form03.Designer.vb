<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form03
#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
    Public WithEvents Grid01 As System.Windows.Forms.DataGridView
    Public WithEvents Grid02 As System.Windows.Forms.DataGridView
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Combo1 As System.Windows.Forms.ComboBox
    Public WithEvents Combo2 As System.Windows.Forms.ComboBox
    Public WithEvents Check1 As System.Windows.Forms.CheckBox
    Public WithEvents Command5 As System.Windows.Forms.Button
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me.Grid01 = New System.Windows.Forms.DataGridView()
        Me.Grid02 = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Combo1 = New System.Windows.Forms.ComboBox()
        Me.Combo2 = New System.Windows.Forms.ComboBox()
        Me.Check1 = New System.Windows.Forms.CheckBox()
        Me.Command5 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 17)
        Me.Label3.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(216, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 17)
        Me.Label4.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(424, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(224, 17)
        Me.Label2.TabIndex = 2
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.Color.White
        Me.Picture1.Location = New System.Drawing.Point(8, 32)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.Size = New System.Drawing.Size(640, 400)
        Me.Picture1.TabIndex = 3
        Me.Picture1.TabStop = False
        '
        'Grid01
        '
        Me.Grid01.AllowUserToAddRows = False
        Me.Grid01.Location = New System.Drawing.Point(8, 32)
        Me.Grid01.Name = "Grid01"
        Me.Grid01.ReadOnly = True
        Me.Grid01.RowHeadersVisible = False
        Me.Grid01.Size = New System.Drawing.Size(318, 400)
        Me.Grid01.TabIndex = 4
        Me.Grid01.Visible = False
        '
        'Grid02
        '
        Me.Grid02.AllowUserToAddRows = False
        Me.Grid02.Location = New System.Drawing.Point(330, 32)
        Me.Grid02.Name = "Grid02"
        Me.Grid02.ReadOnly = True
        Me.Grid02.RowHeadersVisible = False
        Me.Grid02.Size = New System.Drawing.Size(318, 400)
        Me.Grid02.TabIndex = 5
        Me.Grid02.Visible = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 436)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(640, 34)
        Me.Label1.TabIndex = 6
        '
        'Combo1
        '
        Me.Combo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo1.Items.AddRange(New Object() {"歪み率・位相角グラフ", "高調波一覧表", "電圧相別一覧表", "電流相別一覧表", "位相角一覧表", "波形", "基本波除去波形", "波形＋基本波除去波形", "ベクトル図"})
        Me.Combo1.Location = New System.Drawing.Point(8, 478)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.Size = New System.Drawing.Size(200, 20)
        Me.Combo1.TabIndex = 7
        '
        'Combo2
        '
        Me.Combo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo2.Location = New System.Drawing.Point(216, 478)
        Me.Combo2.Name = "Combo2"
        Me.Combo2.Size = New System.Drawing.Size(80, 20)
        Me.Combo2.TabIndex = 8
        '
        'Check1
        '
        Me.Check1.Location = New System.Drawing.Point(312, 478)
        Me.Check1.Name = "Check1"
        Me.Check1.Size = New System.Drawing.Size(160, 20)
        Me.Check1.TabIndex = 9
        Me.Check1.Text = "１ファイル毎に１秒表示"
        '
        'Command5
        '
        Me.Command5.Location = New System.Drawing.Point(559, 474)
        Me.Command5.Name = "Command5"
        Me.Command5.Size = New System.Drawing.Size(89, 29)
        Me.Command5.TabIndex = 10
        Me.Command5.Text = "中断"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Form03
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(656, 510)
        Me.Controls.Add(Me.Grid01)
        Me.Controls.Add(Me.Grid02)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Combo1)
        Me.Controls.Add(Me.Combo2)
        Me.Controls.Add(Me.Check1)
        Me.Controls.Add(Me.Command5)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(58, 49)
        Me.Name = "Form03"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "高調波データ変換"
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
