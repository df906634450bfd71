Partial Class Hojyo
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LgcGrp1 As System.Windows.Forms.GroupBox
    Friend WithEvents LgcGrp2 As System.Windows.Forms.GroupBox
    Friend WithEvents LgcGrp3 As System.Windows.Forms.GroupBox
    Friend WithEvents IfStyleGrp As System.Windows.Forms.GroupBox
    Friend WithEvents NotRbtn As System.Windows.Forms.RadioButton
    Friend WithEvents OrRbtn As System.Windows.Forms.RadioButton
    Friend WithEvents AndRbtn As System.Windows.Forms.RadioButton
    Friend WithEvents JokenRbtn As System.Windows.Forms.RadioButton
    Friend WithEvents KosuuGrp As System.Windows.Forms.GroupBox
    Friend WithEvents ThreeRbtn As System.Windows.Forms.RadioButton
    Friend WithEvents TwoRbtn As System.Windows.Forms.RadioButton
    Friend WithEvents SahenTxt_1 As System.Windows.Forms.TextBox
    Friend WithEvents KigouCmb_1 As System.Windows.Forms.ComboBox
    Friend WithEvents UhenTxt_1 As System.Windows.Forms.TextBox
    Friend WithEvents MakeBtn As System.Windows.Forms.Button
    Friend WithEvents LgcKekkaTxt As System.Windows.Forms.TextBox
    Friend WithEvents OkBtn As System.Windows.Forms.Button
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
    Friend WithEvents UhenTxt_2 As System.Windows.Forms.TextBox
    Friend WithEvents KigouCmb_2 As System.Windows.Forms.ComboBox
    Friend WithEvents SahenTxt_2 As System.Windows.Forms.TextBox
    Friend WithEvents UhenTxt_3 As System.Windows.Forms.TextBox
    Friend WithEvents KigouCmb_3 As System.Windows.Forms.ComboBox
    Friend WithEvents SahenTxt_3 As System.Windows.Forms.TextBox
    Friend WithEvents ClearBtn As System.Windows.Forms.Button
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Hojyo))
        Me.IfStyleGrp = New System.Windows.Forms.GroupBox
        Me.NotRbtn = New System.Windows.Forms.RadioButton
        Me.OrRbtn = New System.Windows.Forms.RadioButton
        Me.AndRbtn = New System.Windows.Forms.RadioButton
        Me.JokenRbtn = New System.Windows.Forms.RadioButton
        Me.KosuuGrp = New System.Windows.Forms.GroupBox
        Me.ThreeRbtn = New System.Windows.Forms.RadioButton
        Me.TwoRbtn = New System.Windows.Forms.RadioButton
        Me.SahenTxt_1 = New System.Windows.Forms.TextBox
        Me.KigouCmb_1 = New System.Windows.Forms.ComboBox
        Me.UhenTxt_1 = New System.Windows.Forms.TextBox
        Me.MakeBtn = New System.Windows.Forms.Button
        Me.LgcKekkaTxt = New System.Windows.Forms.TextBox
        Me.OkBtn = New System.Windows.Forms.Button
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LgcGrp1 = New System.Windows.Forms.GroupBox
        Me.LgcGrp2 = New System.Windows.Forms.GroupBox
        Me.UhenTxt_2 = New System.Windows.Forms.TextBox
        Me.KigouCmb_2 = New System.Windows.Forms.ComboBox
        Me.SahenTxt_2 = New System.Windows.Forms.TextBox
        Me.LgcGrp3 = New System.Windows.Forms.GroupBox
        Me.UhenTxt_3 = New System.Windows.Forms.TextBox
        Me.KigouCmb_3 = New System.Windows.Forms.ComboBox
        Me.SahenTxt_3 = New System.Windows.Forms.TextBox
        Me.ClearBtn = New System.Windows.Forms.Button
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.IfStyleGrp.SuspendLayout()
        Me.KosuuGrp.SuspendLayout()
        Me.LgcGrp1.SuspendLayout()
        Me.LgcGrp2.SuspendLayout()
        Me.LgcGrp3.SuspendLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IfStyleGrp
        '
        Me.IfStyleGrp.Controls.Add(Me.NotRbtn)
        Me.IfStyleGrp.Controls.Add(Me.OrRbtn)
        Me.IfStyleGrp.Controls.Add(Me.AndRbtn)
        Me.IfStyleGrp.Controls.Add(Me.JokenRbtn)
        Me.IfStyleGrp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.IfStyleGrp.Location = New System.Drawing.Point(16, 16)
        Me.IfStyleGrp.Name = "IfStyleGrp"
        Me.IfStyleGrp.Size = New System.Drawing.Size(200, 128)
        Me.IfStyleGrp.TabIndex = 0
        Me.IfStyleGrp.TabStop = False
        Me.IfStyleGrp.Text = "IF 文内の形式"
        '
        'NotRbtn
        '
        Me.NotRbtn.Location = New System.Drawing.Point(16, 96)
        Me.NotRbtn.Name = "NotRbtn"
        Me.NotRbtn.Size = New System.Drawing.Size(112, 16)
        Me.NotRbtn.TabIndex = 3
        Me.NotRbtn.Text = "NOT(論理式)"
        '
        'OrRbtn
        '
        Me.OrRbtn.Location = New System.Drawing.Point(16, 72)
        Me.OrRbtn.Name = "OrRbtn"
        Me.OrRbtn.Size = New System.Drawing.Size(176, 16)
        Me.OrRbtn.TabIndex = 2
        Me.OrRbtn.Text = "OR(論理式1,[論理式2],...)"
        '
        'AndRbtn
        '
        Me.AndRbtn.Location = New System.Drawing.Point(16, 48)
        Me.AndRbtn.Name = "AndRbtn"
        Me.AndRbtn.Size = New System.Drawing.Size(176, 16)
        Me.AndRbtn.TabIndex = 1
        Me.AndRbtn.Text = "AND(論理式1,[論理式2],...)"
        '
        'JokenRbtn
        '
        Me.JokenRbtn.Location = New System.Drawing.Point(16, 24)
        Me.JokenRbtn.Name = "JokenRbtn"
        Me.JokenRbtn.Size = New System.Drawing.Size(112, 16)
        Me.JokenRbtn.TabIndex = 0
        Me.JokenRbtn.Text = "条件式"
        '
        'KosuuGrp
        '
        Me.KosuuGrp.Controls.Add(Me.ThreeRbtn)
        Me.KosuuGrp.Controls.Add(Me.TwoRbtn)
        Me.KosuuGrp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.KosuuGrp.Location = New System.Drawing.Point(232, 16)
        Me.KosuuGrp.Name = "KosuuGrp"
        Me.KosuuGrp.Size = New System.Drawing.Size(128, 80)
        Me.KosuuGrp.TabIndex = 1
        Me.KosuuGrp.TabStop = False
        Me.KosuuGrp.Text = "論理式の個数"
        '
        'ThreeRbtn
        '
        Me.ThreeRbtn.Location = New System.Drawing.Point(16, 48)
        Me.ThreeRbtn.Name = "ThreeRbtn"
        Me.ThreeRbtn.Size = New System.Drawing.Size(80, 16)
        Me.ThreeRbtn.TabIndex = 1
        Me.ThreeRbtn.Text = "３個"
        '
        'TwoRbtn
        '
        Me.TwoRbtn.Location = New System.Drawing.Point(16, 24)
        Me.TwoRbtn.Name = "TwoRbtn"
        Me.TwoRbtn.Size = New System.Drawing.Size(80, 16)
        Me.TwoRbtn.TabIndex = 0
        Me.TwoRbtn.Text = "２個"
        '
        'SahenTxt_1
        '
        Me.SahenTxt_1.Location = New System.Drawing.Point(16, 14)
        Me.SahenTxt_1.Name = "SahenTxt_1"
        Me.SahenTxt_1.Size = New System.Drawing.Size(88, 19)
        Me.SahenTxt_1.TabIndex = 2
        Me.SahenTxt_1.Text = ""
        '
        'KigouCmb_1
        '
        Me.KigouCmb_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KigouCmb_1.Items.AddRange(New Object() {"=", ">", "<", ">=", "<=", "<>", "+", "-", "*", "/"})
        Me.KigouCmb_1.Location = New System.Drawing.Point(120, 14)
        Me.KigouCmb_1.Name = "KigouCmb_1"
        Me.KigouCmb_1.Size = New System.Drawing.Size(48, 21)
        Me.KigouCmb_1.TabIndex = 3
        '
        'UhenTxt_1
        '
        Me.UhenTxt_1.Location = New System.Drawing.Point(184, 16)
        Me.UhenTxt_1.Name = "UhenTxt_1"
        Me.UhenTxt_1.Size = New System.Drawing.Size(88, 19)
        Me.UhenTxt_1.TabIndex = 4
        Me.UhenTxt_1.Text = ""
        '
        'MakeBtn
        '
        Me.MakeBtn.BackColor = System.Drawing.SystemColors.Control
        Me.MakeBtn.Location = New System.Drawing.Point(16, 312)
        Me.MakeBtn.Name = "MakeBtn"
        Me.MakeBtn.Size = New System.Drawing.Size(72, 48)
        Me.MakeBtn.TabIndex = 11
        Me.MakeBtn.Text = "作成(&M)"
        '
        'LgcKekkaTxt
        '
        Me.LgcKekkaTxt.AutoSize = False
        Me.LgcKekkaTxt.BackColor = System.Drawing.Color.White
        Me.LgcKekkaTxt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LgcKekkaTxt.Location = New System.Drawing.Point(104, 312)
        Me.LgcKekkaTxt.Multiline = True
        Me.LgcKekkaTxt.Name = "LgcKekkaTxt"
        Me.LgcKekkaTxt.ReadOnly = True
        Me.LgcKekkaTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.LgcKekkaTxt.Size = New System.Drawing.Size(256, 50)
        Me.LgcKekkaTxt.TabIndex = 12
        Me.LgcKekkaTxt.Text = ""
        '
        'OkBtn
        '
        Me.OkBtn.BackColor = System.Drawing.SystemColors.Control
        Me.OkBtn.Enabled = False
        Me.OkBtn.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkBtn.Location = New System.Drawing.Point(256, 376)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(88, 24)
        Me.OkBtn.TabIndex = 13
        Me.OkBtn.Text = "OK"
        '
        'CancelBtn
        '
        Me.CancelBtn.BackColor = System.Drawing.SystemColors.Control
        Me.CancelBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelBtn.Location = New System.Drawing.Point(32, 376)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(88, 24)
        Me.CancelBtn.TabIndex = 14
        Me.CancelBtn.Text = "Cancel"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(112, 160)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 16)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "左辺"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(192, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 16)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "記号"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(280, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 16)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "右辺"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 192)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "論理式１"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 232)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "論理式２"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 272)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 16)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "論理式３"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LgcGrp1
        '
        Me.LgcGrp1.Controls.Add(Me.UhenTxt_1)
        Me.LgcGrp1.Controls.Add(Me.KigouCmb_1)
        Me.LgcGrp1.Controls.Add(Me.SahenTxt_1)
        Me.LgcGrp1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.LgcGrp1.Location = New System.Drawing.Point(72, 176)
        Me.LgcGrp1.Name = "LgcGrp1"
        Me.LgcGrp1.Size = New System.Drawing.Size(288, 40)
        Me.LgcGrp1.TabIndex = 21
        Me.LgcGrp1.TabStop = False
        '
        'LgcGrp2
        '
        Me.LgcGrp2.Controls.Add(Me.UhenTxt_2)
        Me.LgcGrp2.Controls.Add(Me.KigouCmb_2)
        Me.LgcGrp2.Controls.Add(Me.SahenTxt_2)
        Me.LgcGrp2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.LgcGrp2.Location = New System.Drawing.Point(72, 216)
        Me.LgcGrp2.Name = "LgcGrp2"
        Me.LgcGrp2.Size = New System.Drawing.Size(288, 40)
        Me.LgcGrp2.TabIndex = 22
        Me.LgcGrp2.TabStop = False
        '
        'UhenTxt_2
        '
        Me.UhenTxt_2.Location = New System.Drawing.Point(184, 14)
        Me.UhenTxt_2.Name = "UhenTxt_2"
        Me.UhenTxt_2.Size = New System.Drawing.Size(88, 19)
        Me.UhenTxt_2.TabIndex = 4
        Me.UhenTxt_2.Text = ""
        '
        'KigouCmb_2
        '
        Me.KigouCmb_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KigouCmb_2.Items.AddRange(New Object() {"=", ">", "<", ">=", "<=", "<>", "+", "-", "*", "/"})
        Me.KigouCmb_2.Location = New System.Drawing.Point(120, 14)
        Me.KigouCmb_2.Name = "KigouCmb_2"
        Me.KigouCmb_2.Size = New System.Drawing.Size(48, 21)
        Me.KigouCmb_2.TabIndex = 3
        '
        'SahenTxt_2
        '
        Me.SahenTxt_2.Location = New System.Drawing.Point(16, 14)
        Me.SahenTxt_2.Name = "SahenTxt_2"
        Me.SahenTxt_2.Size = New System.Drawing.Size(88, 19)
        Me.SahenTxt_2.TabIndex = 2
        Me.SahenTxt_2.Text = ""
        '
        'LgcGrp3
        '
        Me.LgcGrp3.Controls.Add(Me.UhenTxt_3)
        Me.LgcGrp3.Controls.Add(Me.KigouCmb_3)
        Me.LgcGrp3.Controls.Add(Me.SahenTxt_3)
        Me.LgcGrp3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.LgcGrp3.Location = New System.Drawing.Point(72, 256)
        Me.LgcGrp3.Name = "LgcGrp3"
        Me.LgcGrp3.Size = New System.Drawing.Size(288, 40)
        Me.LgcGrp3.TabIndex = 23
        Me.LgcGrp3.TabStop = False
        '
        'UhenTxt_3
        '
        Me.UhenTxt_3.Location = New System.Drawing.Point(184, 14)
        Me.UhenTxt_3.Name = "UhenTxt_3"
        Me.UhenTxt_3.Size = New System.Drawing.Size(88, 19)
        Me.UhenTxt_3.TabIndex = 4
        Me.UhenTxt_3.Text = ""
        '
        'KigouCmb_3
        '
        Me.KigouCmb_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KigouCmb_3.Items.AddRange(New Object() {"=", ">", "<", ">=", "<=", "<>", "+", "-", "*", "/"})
        Me.KigouCmb_3.Location = New System.Drawing.Point(120, 14)
        Me.KigouCmb_3.Name = "KigouCmb_3"
        Me.KigouCmb_3.Size = New System.Drawing.Size(48, 21)
        Me.KigouCmb_3.TabIndex = 3
        '
        'SahenTxt_3
        '
        Me.SahenTxt_3.Location = New System.Drawing.Point(16, 14)
        Me.SahenTxt_3.Name = "SahenTxt_3"
        Me.SahenTxt_3.Size = New System.Drawing.Size(88, 19)
        Me.SahenTxt_3.TabIndex = 2
        Me.SahenTxt_3.Text = ""
        '
        'ClearBtn
        '
        Me.ClearBtn.BackColor = System.Drawing.SystemColors.Control
        Me.ClearBtn.Location = New System.Drawing.Point(256, 120)
        Me.ClearBtn.Name = "ClearBtn"
        Me.ClearBtn.Size = New System.Drawing.Size(88, 24)
        Me.ClearBtn.TabIndex = 24
        Me.ClearBtn.Text = "ｵｰﾙｸﾘｱ(&A)"
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 415)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(376, 22)
        Me.StatusBar1.SizingGrip = False
        Me.StatusBar1.TabIndex = 25
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel1.Text = "作成例≫ =AND(2+2=4, 2+3=5)"
        Me.StatusBarPanel1.Width = 376
        '
        'Hojyo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.Color.PowderBlue
        Me.ClientSize = New System.Drawing.Size(376, 437)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.ClearBtn)
        Me.Controls.Add(Me.LgcGrp3)
        Me.Controls.Add(Me.LgcGrp1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.OkBtn)
        Me.Controls.Add(Me.LgcKekkaTxt)
        Me.Controls.Add(Me.MakeBtn)
        Me.Controls.Add(Me.KosuuGrp)
        Me.Controls.Add(Me.IfStyleGrp)
        Me.Controls.Add(Me.LgcGrp2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Hojyo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "入力補助"
        Me.IfStyleGrp.ResumeLayout(False)
        Me.KosuuGrp.ResumeLayout(False)
        Me.LgcGrp1.ResumeLayout(False)
        Me.LgcGrp2.ResumeLayout(False)
        Me.LgcGrp3.ResumeLayout(False)
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
