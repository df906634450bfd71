Partial Class Form1
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    '必要なデザイナ変数です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents IF_1 As System.Windows.Forms.Label
    Friend WithEvents comma_1_1 As System.Windows.Forms.Label
    Friend WithEvents comma_1_2 As System.Windows.Forms.Label
    Friend WithEvents toji_1 As System.Windows.Forms.Label
    Friend WithEvents J_1 As System.Windows.Forms.TextBox
    Friend WithEvents IF_2_T As System.Windows.Forms.Label
    Friend WithEvents comma_2_T_1 As System.Windows.Forms.Label
    Friend WithEvents comma_2_T_2 As System.Windows.Forms.Label
    Friend WithEvents toji_2_T As System.Windows.Forms.Label
    Friend WithEvents J_2_T As System.Windows.Forms.TextBox
    Friend WithEvents T_2_T As System.Windows.Forms.TextBox
    Friend WithEvents T_2_F As System.Windows.Forms.TextBox
    Friend WithEvents J_2_F As System.Windows.Forms.TextBox
    Friend WithEvents comma_2_F_1 As System.Windows.Forms.Label
    Friend WithEvents IF_2_F As System.Windows.Forms.Label
    Friend WithEvents F_2_F As System.Windows.Forms.TextBox
    Friend WithEvents F_2_T As System.Windows.Forms.TextBox
    Friend WithEvents toji_2_F As System.Windows.Forms.Label
    Friend WithEvents comma_2_F_2 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents BuildBtn As System.Windows.Forms.Button
    Friend WithEvents LgcSikiInGrp As System.Windows.Forms.GroupBox
    Friend WithEvents IfLevelGrp As System.Windows.Forms.GroupBox
    Friend WithEvents SingiStyleGrp As System.Windows.Forms.GroupBox
    Friend WithEvents Level_2Rbtn As System.Windows.Forms.RadioButton
    Friend WithEvents Level_1Rbtn As System.Windows.Forms.RadioButton
    Friend WithEvents GiIsIfRbtn As System.Windows.Forms.RadioButton
    Friend WithEvents SinIsIfRbtn As System.Windows.Forms.RadioButton
    Friend WithEvents BothIsIfRbtn As System.Windows.Forms.RadioButton
    Friend WithEvents InHojyoBtn_3 As System.Windows.Forms.Button
    Friend WithEvents InHojyoBtn_2 As System.Windows.Forms.Button
    Friend WithEvents InHojyoBtn_1 As System.Windows.Forms.Button
    Friend WithEvents KekkaTxt As System.Windows.Forms.TextBox
    Friend WithEvents CopyBtn As System.Windows.Forms.Button
    Friend WithEvents ExitBtn As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Setting As System.Windows.Forms.MenuItem
    Friend WithEvents OnTop As System.Windows.Forms.MenuItem
    Friend WithEvents ClearBtn As System.Windows.Forms.Button
    Friend WithEvents HelpMenu As System.Windows.Forms.MenuItem
    Friend WithEvents HelpMokuji As System.Windows.Forms.MenuItem
    Friend WithEvents About As System.Windows.Forms.MenuItem
    Friend WithEvents LineLbl As System.Windows.Forms.Label
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.LgcSikiInGrp = New System.Windows.Forms.GroupBox
        Me.ClearBtn = New System.Windows.Forms.Button
        Me.InHojyoBtn_3 = New System.Windows.Forms.Button
        Me.InHojyoBtn_2 = New System.Windows.Forms.Button
        Me.InHojyoBtn_1 = New System.Windows.Forms.Button
        Me.F_2_F = New System.Windows.Forms.TextBox
        Me.F_2_T = New System.Windows.Forms.TextBox
        Me.J_2_F = New System.Windows.Forms.TextBox
        Me.toji_2_F = New System.Windows.Forms.Label
        Me.comma_2_F_2 = New System.Windows.Forms.Label
        Me.comma_2_F_1 = New System.Windows.Forms.Label
        Me.IF_2_F = New System.Windows.Forms.Label
        Me.T_2_F = New System.Windows.Forms.TextBox
        Me.T_2_T = New System.Windows.Forms.TextBox
        Me.J_2_T = New System.Windows.Forms.TextBox
        Me.toji_2_T = New System.Windows.Forms.Label
        Me.comma_2_T_2 = New System.Windows.Forms.Label
        Me.comma_2_T_1 = New System.Windows.Forms.Label
        Me.IF_2_T = New System.Windows.Forms.Label
        Me.J_1 = New System.Windows.Forms.TextBox
        Me.toji_1 = New System.Windows.Forms.Label
        Me.comma_1_2 = New System.Windows.Forms.Label
        Me.comma_1_1 = New System.Windows.Forms.Label
        Me.IF_1 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.IfLevelGrp = New System.Windows.Forms.GroupBox
        Me.Level_2Rbtn = New System.Windows.Forms.RadioButton
        Me.Level_1Rbtn = New System.Windows.Forms.RadioButton
        Me.SingiStyleGrp = New System.Windows.Forms.GroupBox
        Me.GiIsIfRbtn = New System.Windows.Forms.RadioButton
        Me.SinIsIfRbtn = New System.Windows.Forms.RadioButton
        Me.BothIsIfRbtn = New System.Windows.Forms.RadioButton
        Me.BuildBtn = New System.Windows.Forms.Button
        Me.KekkaTxt = New System.Windows.Forms.TextBox
        Me.CopyBtn = New System.Windows.Forms.Button
        Me.ExitBtn = New System.Windows.Forms.Button
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.Setting = New System.Windows.Forms.MenuItem
        Me.OnTop = New System.Windows.Forms.MenuItem
        Me.HelpMenu = New System.Windows.Forms.MenuItem
        Me.HelpMokuji = New System.Windows.Forms.MenuItem
        Me.About = New System.Windows.Forms.MenuItem
        Me.LineLbl = New System.Windows.Forms.Label
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.LgcSikiInGrp.SuspendLayout()
        Me.IfLevelGrp.SuspendLayout()
        Me.SingiStyleGrp.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LgcSikiInGrp
        '
        Me.LgcSikiInGrp.Controls.Add(Me.ClearBtn)
        Me.LgcSikiInGrp.Controls.Add(Me.InHojyoBtn_3)
        Me.LgcSikiInGrp.Controls.Add(Me.InHojyoBtn_2)
        Me.LgcSikiInGrp.Controls.Add(Me.InHojyoBtn_1)
        Me.LgcSikiInGrp.Controls.Add(Me.F_2_F)
        Me.LgcSikiInGrp.Controls.Add(Me.F_2_T)
        Me.LgcSikiInGrp.Controls.Add(Me.J_2_F)
        Me.LgcSikiInGrp.Controls.Add(Me.toji_2_F)
        Me.LgcSikiInGrp.Controls.Add(Me.comma_2_F_2)
        Me.LgcSikiInGrp.Controls.Add(Me.comma_2_F_1)
        Me.LgcSikiInGrp.Controls.Add(Me.IF_2_F)
        Me.LgcSikiInGrp.Controls.Add(Me.T_2_F)
        Me.LgcSikiInGrp.Controls.Add(Me.T_2_T)
        Me.LgcSikiInGrp.Controls.Add(Me.J_2_T)
        Me.LgcSikiInGrp.Controls.Add(Me.toji_2_T)
        Me.LgcSikiInGrp.Controls.Add(Me.comma_2_T_2)
        Me.LgcSikiInGrp.Controls.Add(Me.comma_2_T_1)
        Me.LgcSikiInGrp.Controls.Add(Me.IF_2_T)
        Me.LgcSikiInGrp.Controls.Add(Me.J_1)
        Me.LgcSikiInGrp.Controls.Add(Me.toji_1)
        Me.LgcSikiInGrp.Controls.Add(Me.comma_1_2)
        Me.LgcSikiInGrp.Controls.Add(Me.comma_1_1)
        Me.LgcSikiInGrp.Controls.Add(Me.IF_1)
        Me.LgcSikiInGrp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.LgcSikiInGrp.Location = New System.Drawing.Point(16, 16)
        Me.LgcSikiInGrp.Name = "LgcSikiInGrp"
        Me.LgcSikiInGrp.Size = New System.Drawing.Size(200, 272)
        Me.LgcSikiInGrp.TabIndex = 0
        Me.LgcSikiInGrp.TabStop = False
        Me.LgcSikiInGrp.Text = "ココで入力して'作成'ボタン"
        '
        'ClearBtn
        '
        Me.ClearBtn.BackColor = System.Drawing.SystemColors.Control
        Me.ClearBtn.Location = New System.Drawing.Point(96, 232)
        Me.ClearBtn.Name = "ClearBtn"
        Me.ClearBtn.Size = New System.Drawing.Size(88, 24)
        Me.ClearBtn.TabIndex = 25
        Me.ClearBtn.Text = "ｵｰﾙｸﾘｱ(&A)"
        '
        'InHojyoBtn_3
        '
        Me.InHojyoBtn_3.BackColor = System.Drawing.SystemColors.Control
        Me.InHojyoBtn_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InHojyoBtn_3.Location = New System.Drawing.Point(152, 144)
        Me.InHojyoBtn_3.Name = "InHojyoBtn_3"
        Me.InHojyoBtn_3.Size = New System.Drawing.Size(16, 19)
        Me.InHojyoBtn_3.TabIndex = 21
        Me.InHojyoBtn_3.Text = "…"
        Me.InHojyoBtn_3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'InHojyoBtn_2
        '
        Me.InHojyoBtn_2.BackColor = System.Drawing.SystemColors.Control
        Me.InHojyoBtn_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InHojyoBtn_2.Location = New System.Drawing.Point(152, 48)
        Me.InHojyoBtn_2.Name = "InHojyoBtn_2"
        Me.InHojyoBtn_2.Size = New System.Drawing.Size(16, 19)
        Me.InHojyoBtn_2.TabIndex = 20
        Me.InHojyoBtn_2.Text = "…"
        Me.InHojyoBtn_2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'InHojyoBtn_1
        '
        Me.InHojyoBtn_1.BackColor = System.Drawing.SystemColors.Control
        Me.InHojyoBtn_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InHojyoBtn_1.Location = New System.Drawing.Point(136, 16)
        Me.InHojyoBtn_1.Name = "InHojyoBtn_1"
        Me.InHojyoBtn_1.Size = New System.Drawing.Size(16, 19)
        Me.InHojyoBtn_1.TabIndex = 19
        Me.InHojyoBtn_1.Text = "…"
        Me.InHojyoBtn_1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'F_2_F
        '
        Me.F_2_F.Location = New System.Drawing.Point(56, 192)
        Me.F_2_F.Name = "F_2_F"
        Me.F_2_F.Size = New System.Drawing.Size(96, 19)
        Me.F_2_F.TabIndex = 18
        Me.F_2_F.Text = ""
        '
        'F_2_T
        '
        Me.F_2_T.Location = New System.Drawing.Point(56, 168)
        Me.F_2_T.Name = "F_2_T"
        Me.F_2_T.Size = New System.Drawing.Size(96, 19)
        Me.F_2_T.TabIndex = 17
        Me.F_2_T.Text = ""
        '
        'J_2_F
        '
        Me.J_2_F.Location = New System.Drawing.Point(56, 144)
        Me.J_2_F.Name = "J_2_F"
        Me.J_2_F.Size = New System.Drawing.Size(96, 19)
        Me.J_2_F.TabIndex = 16
        Me.J_2_F.Text = ""
        '
        'toji_2_F
        '
        Me.toji_2_F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.toji_2_F.ForeColor = System.Drawing.Color.Red
        Me.toji_2_F.Location = New System.Drawing.Point(24, 208)
        Me.toji_2_F.Name = "toji_2_F"
        Me.toji_2_F.Size = New System.Drawing.Size(24, 24)
        Me.toji_2_F.TabIndex = 15
        Me.toji_2_F.Text = ")"
        Me.toji_2_F.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'comma_2_F_2
        '
        Me.comma_2_F_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.comma_2_F_2.ForeColor = System.Drawing.Color.Red
        Me.comma_2_F_2.Location = New System.Drawing.Point(168, 168)
        Me.comma_2_F_2.Name = "comma_2_F_2"
        Me.comma_2_F_2.Size = New System.Drawing.Size(16, 24)
        Me.comma_2_F_2.TabIndex = 14
        Me.comma_2_F_2.Text = ","
        Me.comma_2_F_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'comma_2_F_1
        '
        Me.comma_2_F_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.comma_2_F_1.ForeColor = System.Drawing.Color.Red
        Me.comma_2_F_1.Location = New System.Drawing.Point(168, 144)
        Me.comma_2_F_1.Name = "comma_2_F_1"
        Me.comma_2_F_1.Size = New System.Drawing.Size(16, 24)
        Me.comma_2_F_1.TabIndex = 13
        Me.comma_2_F_1.Text = ","
        Me.comma_2_F_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IF_2_F
        '
        Me.IF_2_F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IF_2_F.ForeColor = System.Drawing.Color.Red
        Me.IF_2_F.Location = New System.Drawing.Point(24, 144)
        Me.IF_2_F.Name = "IF_2_F"
        Me.IF_2_F.Size = New System.Drawing.Size(32, 24)
        Me.IF_2_F.TabIndex = 12
        Me.IF_2_F.Text = "IF("
        Me.IF_2_F.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_2_F
        '
        Me.T_2_F.Location = New System.Drawing.Point(56, 96)
        Me.T_2_F.Name = "T_2_F"
        Me.T_2_F.Size = New System.Drawing.Size(96, 19)
        Me.T_2_F.TabIndex = 11
        Me.T_2_F.Text = ""
        '
        'T_2_T
        '
        Me.T_2_T.Location = New System.Drawing.Point(56, 72)
        Me.T_2_T.Name = "T_2_T"
        Me.T_2_T.Size = New System.Drawing.Size(96, 19)
        Me.T_2_T.TabIndex = 10
        Me.T_2_T.Text = ""
        '
        'J_2_T
        '
        Me.J_2_T.Location = New System.Drawing.Point(56, 48)
        Me.J_2_T.Name = "J_2_T"
        Me.J_2_T.Size = New System.Drawing.Size(96, 19)
        Me.J_2_T.TabIndex = 9
        Me.J_2_T.Text = ""
        '
        'toji_2_T
        '
        Me.toji_2_T.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.toji_2_T.ForeColor = System.Drawing.Color.Blue
        Me.toji_2_T.Location = New System.Drawing.Point(24, 112)
        Me.toji_2_T.Name = "toji_2_T"
        Me.toji_2_T.Size = New System.Drawing.Size(24, 24)
        Me.toji_2_T.TabIndex = 8
        Me.toji_2_T.Text = ")"
        Me.toji_2_T.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'comma_2_T_2
        '
        Me.comma_2_T_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.comma_2_T_2.ForeColor = System.Drawing.Color.Blue
        Me.comma_2_T_2.Location = New System.Drawing.Point(168, 72)
        Me.comma_2_T_2.Name = "comma_2_T_2"
        Me.comma_2_T_2.Size = New System.Drawing.Size(16, 24)
        Me.comma_2_T_2.TabIndex = 7
        Me.comma_2_T_2.Text = ","
        Me.comma_2_T_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'comma_2_T_1
        '
        Me.comma_2_T_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.comma_2_T_1.ForeColor = System.Drawing.Color.Blue
        Me.comma_2_T_1.Location = New System.Drawing.Point(168, 48)
        Me.comma_2_T_1.Name = "comma_2_T_1"
        Me.comma_2_T_1.Size = New System.Drawing.Size(16, 24)
        Me.comma_2_T_1.TabIndex = 6
        Me.comma_2_T_1.Text = ","
        Me.comma_2_T_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IF_2_T
        '
        Me.IF_2_T.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IF_2_T.ForeColor = System.Drawing.Color.Blue
        Me.IF_2_T.Location = New System.Drawing.Point(24, 48)
        Me.IF_2_T.Name = "IF_2_T"
        Me.IF_2_T.Size = New System.Drawing.Size(32, 24)
        Me.IF_2_T.TabIndex = 5
        Me.IF_2_T.Text = "IF("
        Me.IF_2_T.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'J_1
        '
        Me.J_1.Location = New System.Drawing.Point(40, 16)
        Me.J_1.Name = "J_1"
        Me.J_1.Size = New System.Drawing.Size(96, 19)
        Me.J_1.TabIndex = 4
        Me.J_1.Text = ""
        '
        'toji_1
        '
        Me.toji_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.toji_1.Location = New System.Drawing.Point(8, 232)
        Me.toji_1.Name = "toji_1"
        Me.toji_1.Size = New System.Drawing.Size(24, 24)
        Me.toji_1.TabIndex = 3
        Me.toji_1.Text = ")"
        Me.toji_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'comma_1_2
        '
        Me.comma_1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.comma_1_2.Location = New System.Drawing.Point(88, 112)
        Me.comma_1_2.Name = "comma_1_2"
        Me.comma_1_2.Size = New System.Drawing.Size(16, 24)
        Me.comma_1_2.TabIndex = 2
        Me.comma_1_2.Text = ","
        Me.comma_1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'comma_1_1
        '
        Me.comma_1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.comma_1_1.Location = New System.Drawing.Point(152, 16)
        Me.comma_1_1.Name = "comma_1_1"
        Me.comma_1_1.Size = New System.Drawing.Size(16, 24)
        Me.comma_1_1.TabIndex = 1
        Me.comma_1_1.Text = ","
        Me.comma_1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IF_1
        '
        Me.IF_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IF_1.Location = New System.Drawing.Point(8, 16)
        Me.IF_1.Name = "IF_1"
        Me.IF_1.Size = New System.Drawing.Size(32, 24)
        Me.IF_1.TabIndex = 0
        Me.IF_1.Text = "IF("
        Me.IF_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IfLevelGrp
        '
        Me.IfLevelGrp.Controls.Add(Me.Level_2Rbtn)
        Me.IfLevelGrp.Controls.Add(Me.Level_1Rbtn)
        Me.IfLevelGrp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.IfLevelGrp.Location = New System.Drawing.Point(232, 16)
        Me.IfLevelGrp.Name = "IfLevelGrp"
        Me.IfLevelGrp.Size = New System.Drawing.Size(96, 80)
        Me.IfLevelGrp.TabIndex = 1
        Me.IfLevelGrp.TabStop = False
        Me.IfLevelGrp.Text = "IF 文のネスト"
        '
        'Level_2Rbtn
        '
        Me.Level_2Rbtn.Location = New System.Drawing.Point(16, 48)
        Me.Level_2Rbtn.Name = "Level_2Rbtn"
        Me.Level_2Rbtn.Size = New System.Drawing.Size(64, 24)
        Me.Level_2Rbtn.TabIndex = 3
        Me.Level_2Rbtn.Text = "２階層"
        '
        'Level_1Rbtn
        '
        Me.Level_1Rbtn.Location = New System.Drawing.Point(16, 16)
        Me.Level_1Rbtn.Name = "Level_1Rbtn"
        Me.Level_1Rbtn.Size = New System.Drawing.Size(64, 24)
        Me.Level_1Rbtn.TabIndex = 2
        Me.Level_1Rbtn.Text = "１階層"
        '
        'SingiStyleGrp
        '
        Me.SingiStyleGrp.Controls.Add(Me.GiIsIfRbtn)
        Me.SingiStyleGrp.Controls.Add(Me.SinIsIfRbtn)
        Me.SingiStyleGrp.Controls.Add(Me.BothIsIfRbtn)
        Me.SingiStyleGrp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SingiStyleGrp.Location = New System.Drawing.Point(232, 112)
        Me.SingiStyleGrp.Name = "SingiStyleGrp"
        Me.SingiStyleGrp.Size = New System.Drawing.Size(144, 104)
        Me.SingiStyleGrp.TabIndex = 2
        Me.SingiStyleGrp.TabStop = False
        Me.SingiStyleGrp.Text = "真・偽の形式"
        '
        'GiIsIfRbtn
        '
        Me.GiIsIfRbtn.Location = New System.Drawing.Point(16, 72)
        Me.GiIsIfRbtn.Name = "GiIsIfRbtn"
        Me.GiIsIfRbtn.Size = New System.Drawing.Size(80, 16)
        Me.GiIsIfRbtn.TabIndex = 2
        Me.GiIsIfRbtn.Text = "偽が IF 文"
        '
        'SinIsIfRbtn
        '
        Me.SinIsIfRbtn.Location = New System.Drawing.Point(16, 48)
        Me.SinIsIfRbtn.Name = "SinIsIfRbtn"
        Me.SinIsIfRbtn.Size = New System.Drawing.Size(80, 16)
        Me.SinIsIfRbtn.TabIndex = 1
        Me.SinIsIfRbtn.Text = "真が IF 文"
        '
        'BothIsIfRbtn
        '
        Me.BothIsIfRbtn.Location = New System.Drawing.Point(16, 24)
        Me.BothIsIfRbtn.Name = "BothIsIfRbtn"
        Me.BothIsIfRbtn.Size = New System.Drawing.Size(112, 16)
        Me.BothIsIfRbtn.TabIndex = 0
        Me.BothIsIfRbtn.Text = "真偽両方が IF 文"
        '
        'BuildBtn
        '
        Me.BuildBtn.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.BuildBtn.Location = New System.Drawing.Point(248, 240)
        Me.BuildBtn.Name = "BuildBtn"
        Me.BuildBtn.Size = New System.Drawing.Size(104, 48)
        Me.BuildBtn.TabIndex = 3
        Me.BuildBtn.Text = "作成(&M)"
        '
        'KekkaTxt
        '
        Me.KekkaTxt.AutoSize = False
        Me.KekkaTxt.BackColor = System.Drawing.Color.White
        Me.KekkaTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.KekkaTxt.Enabled = False
        Me.KekkaTxt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KekkaTxt.Location = New System.Drawing.Point(16, 328)
        Me.KekkaTxt.Multiline = True
        Me.KekkaTxt.Name = "KekkaTxt"
        Me.KekkaTxt.ReadOnly = True
        Me.KekkaTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.KekkaTxt.Size = New System.Drawing.Size(360, 50)
        Me.KekkaTxt.TabIndex = 4
        Me.KekkaTxt.Text = ""
        '
        'CopyBtn
        '
        Me.CopyBtn.BackColor = System.Drawing.SystemColors.Control
        Me.CopyBtn.Enabled = False
        Me.CopyBtn.Location = New System.Drawing.Point(232, 392)
        Me.CopyBtn.Name = "CopyBtn"
        Me.CopyBtn.Size = New System.Drawing.Size(128, 24)
        Me.CopyBtn.TabIndex = 5
        Me.CopyBtn.Text = "Copy to Clip(&C)"
        '
        'ExitBtn
        '
        Me.ExitBtn.BackColor = System.Drawing.SystemColors.Control
        Me.ExitBtn.Location = New System.Drawing.Point(40, 392)
        Me.ExitBtn.Name = "ExitBtn"
        Me.ExitBtn.Size = New System.Drawing.Size(64, 24)
        Me.ExitBtn.TabIndex = 6
        Me.ExitBtn.Text = "終了(&X)"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(136, 304)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(40, 19)
        Me.NumericUpDown1.TabIndex = 7
        Me.NumericUpDown1.Value = New Decimal(New Integer() {9, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 304)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 16)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "結果フォントサイズ"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Setting, Me.HelpMenu})
        '
        'Setting
        '
        Me.Setting.Index = 0
        Me.Setting.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.OnTop})
        Me.Setting.Text = "設定(&S)"
        '
        'OnTop
        '
        Me.OnTop.Index = 0
        Me.OnTop.Text = "常に手前に表示(&T)"
        '
        'HelpMenu
        '
        Me.HelpMenu.Index = 1
        Me.HelpMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.HelpMokuji, Me.About})
        Me.HelpMenu.Text = "ヘルプ(&H)"
        '
        'HelpMokuji
        '
        Me.HelpMokuji.Index = 0
        Me.HelpMokuji.Shortcut = System.Windows.Forms.Shortcut.F1
        Me.HelpMokuji.Text = "目次(&C)"
        '
        'About
        '
        Me.About.Index = 1
        Me.About.Text = "ﾊﾞｰｼﾞｮﾝ情報(&A)"
        '
        'LineLbl
        '
        Me.LineLbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LineLbl.Location = New System.Drawing.Point(0, 0)
        Me.LineLbl.Name = "LineLbl"
        Me.LineLbl.Size = New System.Drawing.Size(432, 2)
        Me.LineLbl.TabIndex = 9
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 435)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(392, 22)
        Me.StatusBar1.SizingGrip = False
        Me.StatusBar1.TabIndex = 10
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Text = "作成例≫ =IF(A2<=100,""予算内"",""予算超過"")"
        Me.StatusBarPanel1.Width = 392
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.Color.PowderBlue
        Me.ClientSize = New System.Drawing.Size(392, 457)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.LineLbl)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.ExitBtn)
        Me.Controls.Add(Me.CopyBtn)
        Me.Controls.Add(Me.KekkaTxt)
        Me.Controls.Add(Me.BuildBtn)
        Me.Controls.Add(Me.SingiStyleGrp)
        Me.Controls.Add(Me.IfLevelGrp)
        Me.Controls.Add(Me.LgcSikiInGrp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ｴｸｾﾙ論理式ﾊﾟｯﾄﾞ"
        Me.LgcSikiInGrp.ResumeLayout(False)
        Me.IfLevelGrp.ResumeLayout(False)
        Me.SingiStyleGrp.ResumeLayout(False)
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
