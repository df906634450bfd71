''' <summary>
''' A single-instance window that builds a formula string starting with "=" by joining the text of a
''' fixed sequence of controls. The level radio buttons choose a one-level or two-level form, and
''' the style radio buttons choose which branch holds a nested block; the Sin_Blk/Gi_Blk On/Off
''' methods enable or disable each block's controls to match. The input-helper buttons open the
''' Hojyo dialog modally and read its result from the shared gLgcKekkaTxt. The result box and copy
''' button are enabled only when a value read from an INI file matches a fixed literal; this is
''' checked at construction and again after the About dialog closes.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Entry point: the message loop runs until this form closes.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        Application.Run(New Form1)
    End Sub

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        'ここに初期化の処理を追加します
        '二重起動の場合は終了
        Dim ps As System.Diagnostics.Process()
        Dim s As String
        ' GetProcessesByName also returns the current process, so UBound greater than 0 means at
        ' least two processes share this name; End then stops the program before any settings are
        ' loaded.
        s = System.Diagnostics.Process.GetCurrentProcess.ProcessName
        ps = System.Diagnostics.Process.GetProcessesByName(s)
        If UBound(ps) > 0 Then
            MessageBox.Show("既に起動されています。", "LogicSiki", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End
        End If
        ' The one ToolTip instance serves all three input-helper buttons.
        Dim cToolTip As New ToolTip
        'ﾊﾞﾙｰﾝは5秒まで表示するよう設定
        cToolTip.AutoPopDelay = 5000
        ' ﾏｳｽをｺﾝﾄﾛｰﾙ上に合わせてから表示するまでの時間は 1 秒
        cToolTip.InitialDelay = 1000
        'ﾏｳｽをﾎﾞﾀﾝからはずしてから次のﾂｰﾙﾁｯﾌﾟを表示するまでの時間は 0.5 秒
        cToolTip.ReshowDelay = 500
        'ﾂｰﾙﾁｯﾌﾟはｱｸﾃｨﾌﾞでなくても表示するように設定
        cToolTip.ShowAlways = True
        'ﾂｰﾙﾁｯﾌﾟﾃｷｽﾄを設定
        cToolTip.SetToolTip(Me.InHojyoBtn_1, "入力補助")
        cToolTip.SetToolTip(Me.InHojyoBtn_2, "入力補助")
        cToolTip.SetToolTip(Me.InHojyoBtn_3, "入力補助")

        '初期設定
        Init_Set()
        'ﾊﾟｽﾜｰﾄﾞDSP用
        PassWd_Init()
    End Sub

    ''' <summary>
    ''' ShowDialog blocks until Hojyo closes, so gLgcKekkaTxt is read only after the dialog has had
    ''' its chance to set it; an empty value leaves J_1 unchanged.
    ''' </summary>
    Private Sub InHojyoBtn_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InHojyoBtn_1.Click
        Dim cfw As New Hojyo()
        AddOwnedForm(cfw)
        cfw.ShowDialog()
        If gLgcKekkaTxt = "" Then
            '何もしない
        Else
            Me.J_1.Text = gLgcKekkaTxt
        End If
    End Sub

    Public Sub Init_Set()
        gOnTopFlg = False
        ' Level_2 with both branches nested is the default layout at start-up.
        Me.Level_2Rbtn.Checked = True
        Me.BothIsIfRbtn.Checked = True
    End Sub

    Public Sub PassWd_Init()
        Dim ret As Object
        Dim key As String, Val As String, Sys As String

        'INIﾌｧｲﾙﾊﾟｽﾜｰﾄﾞ記録用
        Sys = "PW"
        key = "PASSWD"
        Val = " "
        ' Reads key PASSWD in section PW from LOGICSIKI.INI, resolved against the current working
        ' directory; " " is the default when it is absent, and at most 15 characters go into the
        ' shared buffer gG_Val.
        ret = GetPrivateProfileString(Sys, key, Val, gG_Val, 15, "./LOGICSIKI.INI")
        ' The API null-terminates the text in the buffer, so only the characters before the first
        ' null character are kept.
        gMyPassWd = Mid(gG_Val, 1, InStr(1, gG_Val, vbNullChar, CompareMethod.Text) - 1)
        ' Only on an exact match are KekkaTxt and CopyBtn enabled; otherwise they keep their
        ' designer state.
        If gMyPassWd = "SIKIEASY" Then
            If gMyPassWd = "SIKIEASY" Then
                Me.KekkaTxt.Enabled = True
                Me.CopyBtn.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' This handler runs on both check and uncheck. When unchecked, the block states are rebuilt
    ''' from the checked style button; for example, with SinIsIfRbtn checked the Sin block is
    ''' enabled and the Gi block disabled.
    ''' </summary>
    Private Sub Level_1Rbtn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Level_1Rbtn.CheckedChanged
        If Me.Level_1Rbtn.Checked = True Then
            Me.SingiStyleGrp.Enabled = False
            Sin_Blk_Off()
            Gi_Blk_Off()
        End If
        If Me.Level_1Rbtn.Checked = False Then
            Me.SingiStyleGrp.Enabled = True
            If Me.BothIsIfRbtn.Checked = True Then
                Sin_Blk_On()
                Gi_Blk_On()
            End If
            If Me.SinIsIfRbtn.Checked = True Then
                Sin_Blk_On()
                Gi_Blk_Off()
            End If
            If Me.GiIsIfRbtn.Checked = True Then
                Sin_Blk_Off()
                Gi_Blk_On()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The style handlers also fire when a button is unchecked; only the newly checked one changes
    ''' the blocks.
    ''' </summary>
    Private Sub BothIsIfRbtn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BothIsIfRbtn.CheckedChanged
        If Me.BothIsIfRbtn.Checked = True Then
            Sin_Blk_On()
            Gi_Blk_On()
        End If
    End Sub

    Private Sub SinIsIfRbtn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SinIsIfRbtn.CheckedChanged
        If Me.SinIsIfRbtn.Checked = True Then
            Sin_Blk_On()
            Gi_Blk_Off()
        End If
    End Sub

    Private Sub GiIsIfRbtn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiIsIfRbtn.CheckedChanged
        If Me.GiIsIfRbtn.Checked = True Then
            Sin_Blk_Off()
            Gi_Blk_On()
        End If
    End Sub

    ''' <summary>
    ''' These are the controls that BuildBtn_Click places between comma_1_1 and comma_1_2, the
    ''' nested block in the first branch.
    ''' </summary>
    Public Sub Sin_Blk_On()
        Me.IF_2_T.Enabled = True
        Me.J_2_T.Enabled = True
        Me.comma_2_T_1.Enabled = True
        Me.InHojyoBtn_2.Enabled = True
        Me.comma_2_T_2.Enabled = True
        Me.T_2_F.Enabled = True
        Me.toji_2_T.Enabled = True
    End Sub

    ''' <summary>
    ''' These are the controls that BuildBtn_Click places after comma_1_2, the nested block in the
    ''' second branch.
    ''' </summary>
    Public Sub Gi_Blk_On()
        Me.IF_2_F.Enabled = True
        Me.J_2_F.Enabled = True
        Me.comma_2_F_1.Enabled = True
        Me.InHojyoBtn_3.Enabled = True
        Me.comma_2_F_2.Enabled = True
        Me.F_2_F.Enabled = True
        Me.toji_2_F.Enabled = True
    End Sub

    Public Sub Sin_Blk_Off()
        Me.IF_2_T.Enabled = False
        Me.J_2_T.Enabled = False
        Me.comma_2_T_1.Enabled = False
        Me.InHojyoBtn_2.Enabled = False
        Me.comma_2_T_2.Enabled = False
        Me.T_2_F.Enabled = False
        Me.toji_2_T.Enabled = False
    End Sub

    Public Sub Gi_Blk_Off()
        Me.IF_2_F.Enabled = False
        Me.J_2_F.Enabled = False
        Me.comma_2_F_1.Enabled = False
        Me.InHojyoBtn_3.Enabled = False
        Me.comma_2_F_2.Enabled = False
        Me.F_2_F.Enabled = False
        Me.toji_2_F.Enabled = False
    End Sub

    ''' <summary>
    ''' Same dialog flow as InHojyoBtn_1_Click, but a non-empty result goes to J_2_T.
    ''' </summary>
    Private Sub InHojyoBtn_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InHojyoBtn_2.Click
        Dim cfw As New Hojyo()
        AddOwnedForm(cfw)
        cfw.ShowDialog()
        If gLgcKekkaTxt = "" Then
            '何もしない
        Else
            Me.J_2_T.Text = gLgcKekkaTxt
        End If
    End Sub

    ''' <summary>
    ''' Same dialog flow, with the result going to J_2_F.
    ''' </summary>
    Private Sub InHojyoBtn_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InHojyoBtn_3.Click
        Dim cfw As New Hojyo()
        AddOwnedForm(cfw)
        cfw.ShowDialog()
        If gLgcKekkaTxt = "" Then
            '何もしない
        Else
            Me.J_2_F.Text = gLgcKekkaTxt
        End If
    End Sub

    Private Sub BuildBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuildBtn.Click
        ' Clearing first leaves the result empty when no case below matches.
        Me.KekkaTxt.Text = ""
        ' Level 1 ignores the style buttons: "=" IF_1 J_1 , T_2_T , F_2_T toji_1.
        If Me.Level_1Rbtn.Checked = True Then
            Me.KekkaTxt.Text = "=" & Me.IF_1.Text & Me.J_1.Text & Me.comma_1_1.Text & Me.T_2_T.Text & Me.comma_1_2.Text & Me.F_2_T.Text & Me.toji_1.Text
        End If
        If Me.Level_2Rbtn.Checked = True And Me.GiIsIfRbtn.Checked = True Then
            Me.KekkaTxt.Text = "=" & Me.IF_1.Text & Me.J_1.Text & Me.comma_1_1.Text & Me.T_2_T.Text & Me.comma_1_2.Text & Me.IF_2_F.Text & Me.J_2_F.Text & Me.comma_2_F_1.Text & Me.F_2_T.Text & Me.comma_2_F_2.Text & Me.F_2_F.Text & Me.toji_2_F.Text & Me.toji_1.Text
        End If

        If Me.Level_2Rbtn.Checked = True And Me.SinIsIfRbtn.Checked = True Then
            Me.KekkaTxt.Text = "=" & Me.IF_1.Text & Me.J_1.Text & Me.comma_1_1.Text & Me.IF_2_T.Text & Me.J_2_T.Text & Me.comma_2_T_1.Text & Me.T_2_T.Text & Me.comma_2_T_2.Text & Me.T_2_F.Text & Me.toji_2_T.Text & Me.comma_1_2.Text & Me.F_2_T.Text & Me.toji_1.Text
        End If
        If Me.Level_2Rbtn.Checked = True And Me.BothIsIfRbtn.Checked = True Then
            ' Both nested: "=" IF_1 J_1 , [IF_2_T J_2_T , T_2_T , T_2_F toji_2_T] , [IF_2_F J_2_F
            ' , F_2_T , F_2_F toji_2_F] toji_1; F_2_T thus belongs to the nested second block
            ' here.
            Me.KekkaTxt.Text = "=" & Me.IF_1.Text & Me.J_1.Text & Me.comma_1_1.Text & Me.IF_2_T.Text & Me.J_2_T.Text & Me.comma_2_T_1.Text & Me.T_2_T.Text & Me.comma_2_T_2.Text & Me.T_2_F.Text & Me.toji_2_T.Text & Me.comma_1_2.Text & Me.IF_2_F.Text & Me.J_2_F.Text & Me.comma_2_F_1.Text & Me.F_2_T.Text & Me.comma_2_F_2.Text & Me.F_2_F.Text & Me.toji_2_F.Text & Me.toji_1.Text
        End If
    End Sub

    Private Sub ExitBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitBtn.Click
        Me.Close()
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub NumericUpDown1_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' The spin value becomes the point size of a new font for the result box.
        Me.KekkaTxt.Font = New System.Drawing.Font("MS UI Gothic", CSng(Me.NumericUpDown1.Value))
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.TopMost = Not Me.TopMost
        gOnTopFlg = Me.TopMost
    End Sub

    Private Sub OnTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnTop.Click
        ' The menu item's check mark is toggled here and then copied to TopMost and the shared
        ' gOnTopFlg.
        OnTop.Checked = Not OnTop.Checked
        TopMost = OnTop.Checked
        gOnTopFlg = OnTop.Checked
    End Sub

    Private Sub ClearBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearBtn.Click
        ' Only the condition and value boxes and the result are cleared; the IF_, comma and toji
        ' boxes keep their text.
        If MessageBox.Show("入力をクリアしますか。", "LogicSiki", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Me.J_1.Text = ""
            Me.J_2_T.Text = ""
            Me.T_2_T.Text = ""
            Me.T_2_F.Text = ""
            Me.J_2_F.Text = ""
            Me.F_2_T.Text = ""
            Me.F_2_F.Text = ""
            Me.KekkaTxt.Text = ""
        Else
            Exit Sub
        End If
    End Sub

    Private Sub MenuMokuji_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpMokuji.Click
        ' If starting the help file fails, control jumps to MsgHELP and a message is shown
        ' instead.
        On Error GoTo MsgHELP
        Dim ProcessHelp As Process = New Process
        ProcessHelp.StartInfo.FileName = "LogicSiki.chm"
        ProcessHelp.Start()
        Exit Sub
        'ﾒﾆｭｰ目次ｴﾗｰ処理
MsgHELP:
        MessageBox.Show("ヘルプファイルが見つかりません。確認してください。", "LogicSiki", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Exit Sub
    End Sub

    Private Sub CopyBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyBtn.Click
        '作成結果をｸﾘｯﾌﾟﾎﾞｰﾄﾞにｺﾋﾟｰ
        If Trim(Me.KekkaTxt.Text) = "" Then
            MessageBox.Show("コピーする文字列がありません。", "LogicSiki", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else 'If ﾃｷｽﾄ空でない Then
            ' Passing True keeps the data on the clipboard after the program exits.
            Clipboard.SetDataObject(Me.KekkaTxt.Text, True)
        End If
    End Sub

    Private Sub About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles About.Click
        Dim cfw As New [About]()
        Me.AddOwnedForm(cfw)
        ' After the modal dialog closes, the shared value is checked again so the result box and
        ' copy button become enabled if it now matches.
        cfw.ShowDialog()
        'ﾊﾟｽﾜｰﾄﾞDSP
        If gMyPassWd = "SIKIEASY" Then
            Me.KekkaTxt.Enabled = True
            Me.CopyBtn.Enabled = True
        End If
    End Sub

    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
    End Sub
End Class
