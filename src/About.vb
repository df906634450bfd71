' About dialog that stays above other windows when gOnTopFlg is set, and offers a button opening
' the Passwd dialog. That button is disabled whenever gMyPassWd equals Cst_PassWd, checked at
' construction and again after the Passwd dialog closes.
Option Explicit On
Option Strict On

Partial Public Class About

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        If gOnTopFlg Then
            Me.TopMost = True
        End If
        'ﾊﾟｽﾜｰﾄﾞ設定不要の場合は処理無効
        If gMyPassWd = Cst_PassWd Then
            Me.PassBtn.Enabled = False
        End If

    End Sub

    'OKボタン
    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        ' Hiding rather than closing leaves the form undisposed, so the instance can be shown
        ' again.
        Me.Hide()
    End Sub

    'ﾊﾟｽﾜｰﾄﾞボタン
    Private Sub PassBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PassBtn.Click
        Dim PassForm As New Passwd
        Me.AddOwnedForm(PassForm)
        PassForm.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        PassForm.Dispose()

        'ﾊﾟｽﾜｰﾄﾞ設定不要の場合は処理無効
        If gMyPassWd = Cst_PassWd Then
            Me.PassBtn.Enabled = False
        End If
    End Sub
End Class
