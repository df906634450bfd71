''' <summary>
''' Drives Form1 through its buttons and radio buttons after FormTest has shown it in an empty
''' folder with no INI or help file. It checks the built formula, which controls are enabled, the
''' result font, TopMost and the message boxes. FillInputs supplies seven fixed parts, so each
''' expected formula can be read off from them. Message boxes are answered with Driver.Answer, and
''' their texts are collected in Driver.Messages.
''' </summary>
Public Class Form1Tests
    Inherits FormTest

    ''' <summary>
    ''' The outer test is A1&gt;0, the true branch IF(B1&gt;0,1,2) and the false branch
    ''' IF(C1&gt;0,3,4), all built from the FillInputs values.
    ''' </summary>
    Private Const Nested As String = "=IF(A1>0,IF(B1>0,1,2),IF(C1>0,3,4))"

    <Fact>
    Public Sub Start_WithoutIniLeavesResultAndCopyLocked()
        Assert.False(Pad.KekkaTxt.Enabled)
        Assert.False(Pad.CopyBtn.Enabled)
        Assert.True(Pad.Level_2Rbtn.Checked)
        Assert.True(Pad.BothIsIfRbtn.Checked)
    End Sub

    <Fact>
    Public Sub BuildBtn_JoinsBothNestedIfsByDefault()
        FillInputs()
        Pad.BuildBtn.PerformClick()
        Assert.Equal(Nested, Pad.KekkaTxt.Text)
    End Sub

    <Theory>
    <InlineData("Level1", "=IF(A1>0,1,3)")>
    <InlineData("Sin", "=IF(A1>0,IF(B1>0,1,2),3)")>
    <InlineData("Gi", "=IF(A1>0,1,IF(C1>0,3,4))")>
    Public Sub BuildBtn_FollowsTheLevelAndStyle(ByVal style As String, ByVal expected As String)
        FillInputs()
        ' Level 1 uses only J_1, T_2_T (1) and F_2_T (3); SinIsIf nests only the true branch and
        ' GiIsIf only the false one, and each keeps the single value of the other branch.
        Select Case style
            Case "Level1" : Pad.Level_1Rbtn.Checked = True
            Case "Sin" : Pad.SinIsIfRbtn.Checked = True
            Case "Gi" : Pad.GiIsIfRbtn.Checked = True
        End Select
        Pad.BuildBtn.PerformClick()
        Assert.Equal(expected, Pad.KekkaTxt.Text)
    End Sub

    <Fact>
    Public Sub LevelAndStyle_EnableOnlyTheNestedBlocksInUse()
        Pad.Level_1Rbtn.Checked = True
        Assert.False(Pad.SingiStyleGrp.Enabled)
        Assert.False(Pad.J_2_T.Enabled)
        Assert.False(Pad.J_2_F.Enabled)
        Pad.Level_2Rbtn.Checked = True
        Assert.True(Pad.SingiStyleGrp.Enabled)
        Assert.True(Pad.J_2_T.Enabled)
        Assert.True(Pad.J_2_F.Enabled)
        Pad.GiIsIfRbtn.Checked = True
        Assert.False(Pad.InHojyoBtn_2.Enabled)
        Assert.True(Pad.InHojyoBtn_3.Enabled)
        ' Leaving level 2 and coming back must restore the enablement of the style still checked,
        ' GiIsIf, so T_2_F is off and F_2_F is on.
        Pad.Level_1Rbtn.Checked = True
        Pad.Level_2Rbtn.Checked = True
        Assert.False(Pad.T_2_F.Enabled)
        Assert.True(Pad.F_2_F.Enabled)
    End Sub

    <Theory>
    <InlineData(DialogResult.Yes)>
    <InlineData(DialogResult.No)>
    Public Sub ClearBtn_ClearsTheInputsAndResultOnlyOnYes(ByVal answer As DialogResult)
        FillInputs()
        Pad.BuildBtn.PerformClick()
        Driver.Answer = answer
        Pad.ClearBtn.PerformClick()
        ' Exactly one confirmation is shown, whatever the answer.
        Assert.Equal({"入力をクリアしますか。"}, Driver.Messages)
        Dim kept As Boolean = answer = DialogResult.No
        ' Kept inputs concatenate in Inputs order: A1>0, B1>0, 1, 2, C1>0, 3, 4.
        Assert.Equal(If(kept, "A1>0B1>012C1>034", ""), String.Concat(Inputs().Select(Function(box) box.Text)))
        Assert.Equal(If(kept, Nested, ""), Pad.KekkaTxt.Text)
    End Sub

    <Fact>
    Public Sub NumericUpDown1_SetsTheResultFontSize()
        Pad.NumericUpDown1.Value = 12
        Assert.Equal(12.0F, Pad.KekkaTxt.Font.Size)
    End Sub

    <Fact>
    Public Sub OnTop_TogglesTopMostForTheMainWindowAndTheDialogs()
        Pad.OnTop.PerformClick()
        Assert.True(Pad.OnTop.Checked)
        Assert.True(Pad.TopMost)
        ' Dialogs created after the toggle take up the new state in their constructors.
        Using helper As New Hojyo, info As New About, pass As New Passwd
            Assert.True(helper.TopMost And info.TopMost And pass.TopMost)
        End Using
        Pad.OnTop.PerformClick()
        Assert.False(Pad.OnTop.Checked)
        Assert.False(Pad.TopMost)
        Using helper As New Hojyo
            Assert.False(helper.TopMost)
        End Using
    End Sub

    <Fact>
    Public Sub CopyBtn_StaysLockedWithoutTheRegisteredPassword()
        FillInputs()
        Pad.BuildBtn.PerformClick()
        Pad.CopyBtn.PerformClick()
        ' No INI exists in the work folder, so the click must leave the button disabled and show
        ' no message box.
        Assert.False(Pad.CopyBtn.Enabled)
        Assert.Empty(Driver.Messages)
    End Sub

    <Fact>
    Public Sub HelpMokuji_WithoutTheHelpFileSaysSoAndGoesOn()
        Pad.HelpMokuji.PerformClick()
        Assert.Equal({"ヘルプファイルが見つかりません。確認してください。"}, Driver.Messages)
        Assert.True(Pad.Visible)
    End Sub

    <Fact>
    Public Sub ExitBtn_ClosesTheProgram()
        Pad.ExitBtn.PerformClick()
        Assert.True(Pad.IsDisposed)
    End Sub
End Class
