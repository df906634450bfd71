Option Explicit On
Option Strict On

Partial Public Class Passwd

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        If gOnTopFlg Then
            ' gOnTopFlg is read only at construction, so a later change of the flag doesn't reach
            ' an instance that already exists.
            Me.TopMost = True
        End If

    End Sub

    'OKボタン:入力したﾊﾟｽﾜｰﾄﾞをINIﾌｧｲﾙに記録
    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        gMyPassWd = Me.PassTxt.Text
        ' The relative path writes to the current directory: section [PW], key PASSWD, value as
        ' typed.
        WritePrivateProfileString("PW", "PASSWD", gMyPassWd, "./LOGICSIKI.INI")
        Me.Hide()
    End Sub

    'Cancelボタン
    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        Me.Hide()
    End Sub
End Class
