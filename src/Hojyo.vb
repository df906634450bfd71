''' <summary>
''' A dialog that builds one logical-expression string from up to three left-side, operator and
''' right-side entries, either as a bare condition, NOT(...), AND(...) or OR(...). The radio-button
''' handlers enable or disable the count group and the second and third entry groups to match the
''' chosen expression type. MakeBtn runs In_Check first and builds the text into LgcKekkaTxt only if
''' it passes; OkBtn is enabled only after a successful build. OK copies the result into the shared
''' gLgcKekkaTxt, Cancel empties it, and both hide the form instead of closing it.
''' </summary>
Public Class Hojyo

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化処理を追加してください。
        If gOnTopFlg Then
            Me.TopMost = True
        End If
        ' Checking JokenRbtn raises its CheckedChanged handler, which disables KosuuGrp, LgcGrp2
        ' and LgcGrp3; the later TwoRbtn change leaves them disabled because JokenRbtn is already
        ' checked.
        Init_Set_Hojyo()

    End Sub

    ''' <summary>
    ''' Runs on both check and uncheck, and only acts when neither the condition nor the NOT type is
    ''' selected: two entries keep the third group off, otherwise both extra groups are on.
    ''' </summary>
    Private Sub TwoRbtn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwoRbtn.CheckedChanged
        If TwoRbtn.Checked = True And JokenRbtn.Checked = False And NotRbtn.Checked = False Then
            LgcGrp2.Enabled = True
            LgcGrp3.Enabled = False
        End If
        If TwoRbtn.Checked = False And JokenRbtn.Checked = False And NotRbtn.Checked = False Then
            LgcGrp2.Enabled = True
            LgcGrp3.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the NotRbtn handler; both are needed because the handler fires on the button
    ''' being cleared as well as the one being checked.
    ''' </summary>
    Private Sub JokenRbtn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JokenRbtn.CheckedChanged
        If JokenRbtn.Checked = True Or NotRbtn.Checked = True Then
            KosuuGrp.Enabled = False
            LgcGrp2.Enabled = False
            LgcGrp3.Enabled = False
        End If
        If JokenRbtn.Checked = False And NotRbtn.Checked = False Then
            KosuuGrp.Enabled = True
            If TwoRbtn.Checked = True Then
                LgcGrp2.Enabled = True
                LgcGrp3.Enabled = False
            End If
            If TwoRbtn.Checked = False Then
                LgcGrp2.Enabled = True
                LgcGrp3.Enabled = True
            End If
        End If
    End Sub
    Public Sub Init_Set_Hojyo()

        JokenRbtn.Checked = True    '初期化:1番目表示
        TwoRbtn.Checked = True      '初期化:2個表示

    End Sub

    Private Sub MakeBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MakeBtn.Click

        ' The old result is cleared first, so a failed check leaves the result box empty.
        LgcKekkaTxt.Text = ""

        If In_Check() = False Then
            ' Keeps OK from accepting a stale result after a failed check.
            OkBtn.Enabled = False           '出力結果生成出来ないのでOKボタン未使用


        Else '入力チェックC-->0


            If JokenRbtn.Checked = True Then '条件式が選択されている場合
                ' Example: A1, > and 10 give A1>10; with NotRbtn the same entries give NOT(A1>10).
                LgcKekkaTxt.Text = SahenTxt_1.Text & KigouCmb_1.Text & UhenTxt_1.Text
            End If

            If NotRbtn.Checked = True Then  'NOT関数が選択されている場合
                LgcKekkaTxt.Text = "NOT(" & SahenTxt_1.Text & KigouCmb_1.Text & UhenTxt_1.Text & ")"
            End If

            If AndRbtn.Checked = True Then  'AND関数が選択されている場合
                LgcKekkaTxt.Text = "AND(" & SahenTxt_1.Text & KigouCmb_1.Text & UhenTxt_1.Text
                ' Only the left side is tested here; In_Check has already rejected a partly filled
                ' second entry.
                If SahenTxt_2.Text <> "" Then
                    LgcKekkaTxt.Text = LgcKekkaTxt.Text & "," & SahenTxt_2.Text & KigouCmb_2.Text & UhenTxt_2.Text
                End If
                ' The third entry's text stays in its boxes when its group is disabled, so
                ' ThreeRbtn is also required to keep it out of the result.
                If SahenTxt_3.Text <> "" And ThreeRbtn.Checked = True Then
                    LgcKekkaTxt.Text = LgcKekkaTxt.Text & "," & SahenTxt_3.Text & KigouCmb_3.Text & UhenTxt_3.Text
                End If
                ' Example: entries A1>10 and B1=5 with AndRbtn give AND(A1>10,B1=5).
                LgcKekkaTxt.Text = LgcKekkaTxt.Text & ")"
            End If

            If OrRbtn.Checked = True Then  'OR関数が選択されている場合
                LgcKekkaTxt.Text = "OR(" & SahenTxt_1.Text & KigouCmb_1.Text & UhenTxt_1.Text
                If SahenTxt_2.Text <> "" Then
                    LgcKekkaTxt.Text = LgcKekkaTxt.Text & "," & SahenTxt_2.Text & KigouCmb_2.Text & UhenTxt_2.Text
                End If
                If SahenTxt_3.Text <> "" And ThreeRbtn.Checked = True Then
                    LgcKekkaTxt.Text = LgcKekkaTxt.Text & "," & SahenTxt_3.Text & KigouCmb_3.Text & UhenTxt_3.Text
                End If
                LgcKekkaTxt.Text = LgcKekkaTxt.Text & ")"
            End If
            OkBtn.Enabled = True            '出力結果があるのでOKボタン使用

        End If

    End Sub
    ''' <summary>
    ''' The first entry must be complete and not all spaces. For AND or OR, the second entry, and
    ''' the third when ThreeRbtn is checked, may be fully empty or fully filled but not partly
    ''' filled or all spaces. Each failure shows its own message box.
    ''' </summary>
    Function In_Check() As Boolean
        '入力チェック用関数(入力があればTrue,無ければFalse)

        Dim chk As Boolean

        ' Starts as False so every failing branch returns False without setting it again.
        chk = False     'エラーセット

        ' The operator is checked only for emptiness, not trimmed, unlike the two sides.
        If SahenTxt_1.Text = "" Or KigouCmb_1.Text = "" Or UhenTxt_1.Text = "" Then
            MessageBox.Show("未入力項目が有ります。" + ControlChars.CrLf + "論理式１は入力必須です。", "LogicSiki", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Else  '左辺式１、記号１、右辺１が入力ありの場合

            'オールスペースも入力チェックに引っ掛けるため
            '左辺、右辺が共に「ダブルクォーテーション」二重囲いは推奨する。
            If SahenTxt_1.Text.Trim() = "" Or UhenTxt_1.Text.Trim = "" Then
                MessageBox.Show("ｵｰﾙｽﾍﾟｰｽ項目が有ります。" + ControlChars.CrLf + "ﾀﾞﾌﾞﾙｺｰﾃｰｼｮﾝ囲みを推奨。", "LogicSiki", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            Else


                '論理式のパターンにより、チェックをかける。
                '条件式、NOT(論理式)の時は左辺式、記号、右辺以外の入力項目はチェック不要。
                'AND,OR(軸流関数)の時は左辺式、記号、右辺以外の入力項目はチェック対象。
                '個数が2個の時は3個目は選択も当然無いのでチェックは不要。

                If JokenRbtn.Checked = False And NotRbtn.Checked = False Then

                    '左辺式2、記号2、右辺式2が入力ありの場合の入力チェック

                    If SahenTxt_2.Text <> "" Or KigouCmb_2.Text <> "" Or UhenTxt_2.Text <> "" Then

                        If SahenTxt_2.Text = "" Or KigouCmb_2.Text = "" Or UhenTxt_2.Text = "" Then
                            '左辺式２、記号２、右辺２いずれかが無しの時はエラー
                            MessageBox.Show("未入力項目が有ります。", "LogicSiki", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            ' Leaves before In_Check is assigned, so the function returns False,
                            ' the Boolean default.
                            Exit Function
                        Else
                            'オールスペースも入力チェックに引っ掛けるため
                            '左辺、右辺が共に「ダブルクォーテーション」二重囲いは推奨する。
                            If SahenTxt_2.Text.Trim = "" Or UhenTxt_2.Text.Trim = "" Then
                                MessageBox.Show("ｵｰﾙｽﾍﾟｰｽ項目が有ります。" + ControlChars.CrLf + "ﾀﾞﾌﾞﾙｺｰﾃｰｼｮﾝ囲みを推奨。", "LogicSiki", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                Exit Function
                            End If
                        End If

                    End If

                    ' With two entries the third group is disabled, so its contents are ignored
                    ' here as in MakeBtn_Click.
                    If ThreeRbtn.Checked = True Then
                        If SahenTxt_3.Text <> "" Or KigouCmb_3.Text <> "" Or UhenTxt_3.Text <> "" Then
                            If SahenTxt_3.Text = "" Or KigouCmb_3.Text = "" Or UhenTxt_3.Text = "" Then
                                MessageBox.Show("未入力項目が有ります。", "LogicSiki", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Exit Function
                            Else
                                'オールスペースも入力チェックに引っ掛けるため
                                '左辺、右辺が共に「ダブルクォーテーション」二重囲いは推奨する。
                                If SahenTxt_3.Text.Trim = "" Or UhenTxt_3.Text.Trim = "" Then
                                    MessageBox.Show("ｵｰﾙｽﾍﾟｰｽ項目が有ります。" + ControlChars.CrLf + "ﾀﾞﾌﾞﾙｺｰﾃｰｼｮﾝ囲みを推奨。", "LogicSiki", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                    Exit Function
                                End If
                            End If
                        End If

                    End If

                End If
                ' Reached only when no earlier branch has shown a message.
                chk = True      'エラー無し
            End If


        End If
        In_Check = chk
    End Function
    Private Sub OkBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBtn.Click
        ' The caller reads the result from this shared variable after the form hides; Hide keeps
        ' the instance so its inputs remain for the next showing.
        gLgcKekkaTxt = LgcKekkaTxt.Text
        Hide()
    End Sub

    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        ' An empty string signals the caller that no expression was chosen.
        gLgcKekkaTxt = ""
        Hide()

    End Sub

    ''' <summary>
    ''' Same group-enabling rule as JokenRbtn_CheckedChanged.
    ''' </summary>
    Private Sub NotRbtn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotRbtn.CheckedChanged
        If JokenRbtn.Checked = True Or NotRbtn.Checked = True Then
            KosuuGrp.Enabled = False
            LgcGrp2.Enabled = False
            LgcGrp3.Enabled = False
        End If
        If JokenRbtn.Checked = False And NotRbtn.Checked = False Then
            KosuuGrp.Enabled = True
            If TwoRbtn.Checked = True Then
                LgcGrp2.Enabled = True
                LgcGrp3.Enabled = False
            End If
            If TwoRbtn.Checked = False Then
                LgcGrp2.Enabled = True
                LgcGrp3.Enabled = True
            End If
        End If

    End Sub

    Private Sub ClearBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearBtn.Click
        ' Only the nine entry fields and the result are cleared; radio selections and the OK
        ' button state stay as they were.
        If MessageBox.Show("入力をクリアしますか。", "LogicSiki", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            SahenTxt_1.Text = ""
            KigouCmb_1.Text = ""
            UhenTxt_1.Text = ""
            SahenTxt_2.Text = ""
            KigouCmb_2.Text = ""
            UhenTxt_2.Text = ""
            SahenTxt_3.Text = ""
            KigouCmb_3.Text = ""
            UhenTxt_3.Text = ""
            LgcKekkaTxt.Text = ""
        End If

    End Sub

End Class
