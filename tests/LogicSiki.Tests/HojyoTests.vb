''' <summary>The … buttons open Hojyo as the program does; its rules are checked on a shown one.</summary>
Public Class HojyoTests
    Inherits FormTest

    Private Const Missing As String = "未入力項目が有ります。"
    Private Const AllSpace As String = "ｵｰﾙｽﾍﾟｰｽ項目が有ります。" & vbCrLf & "ﾀﾞﾌﾞﾙｺｰﾃｰｼｮﾝ囲みを推奨。"

    ''' <summary>
    ''' Finds each control by name through nested containers, so a row number without matching
    ''' controls fails on the (0) index.
    ''' </summary>
    Private Shared Sub SetRow(ByVal helper As Hojyo, ByVal row As Integer, ByVal sahen As String, ByVal kigou As String, ByVal uhen As String)
        helper.Controls.Find("SahenTxt_" & row, True)(0).Text = sahen
        helper.Controls.Find("KigouCmb_" & row, True)(0).Text = kigou
        helper.Controls.Find("UhenTxt_" & row, True)(0).Text = uhen
    End Sub

    ''' <summary>
    ''' Builds row 1 as sahen&gt;10 and accepts it; Make runs first because the tests below find OK
    ''' enabled after a successful Make.
    ''' </summary>
    Private Shared Sub MakeAndOk(ByVal helper As Hojyo, ByVal sahen As String)
        SetRow(helper, 1, sahen, ">", "10")
        helper.MakeBtn.PerformClick()
        helper.OkBtn.PerformClick()
    End Sub

    ''' <summary>
    ''' Every row is complete, so each test breaks exactly the part it checks.
    ''' </summary>
    Private Function ShownHelper(ByVal form As String) As Hojyo
        Dim helper As New Hojyo
        helper.Show()
        ' The style radio is looked up by name inside IfStyleGrp, so "And" selects AndRbtn.
        DirectCast(helper.IfStyleGrp.Controls(form & "Rbtn"), RadioButton).Checked = True
        SetRow(helper, 1, "A1", ">", "1")
        SetRow(helper, 2, "B1", "<", "2")
        SetRow(helper, 3, "C1", "=", "3")
        Return helper
    End Function

    <Fact>
    Public Sub InHojyoBtn_1_PutsTheBuiltConditionIntoJ_1()
        ' The steps run on the modal Hojyo's own loop; once OK ends that dialog, the click returns
        ' and J_1 can be read.
        Driver.OnDialog(Of Hojyo)(Sub(helper) MakeAndOk(helper, "A1"))
        Pad.InHojyoBtn_1.PerformClick()
        Assert.Equal("A1>10", Pad.J_1.Text)
        Assert.True(Pad.Enabled)
    End Sub

    <Fact>
    Public Sub HelperOk_FillsTheFieldOfItsButtonAndCancelLeavesIt()
        Driver.OnDialog(Of Hojyo)(Sub(helper) MakeAndOk(helper, "B1"))
        Pad.InHojyoBtn_2.PerformClick()
        ' Registering again replaces the steps for Hojyo; the Driver answers each new instance
        ' once.
        Driver.OnDialog(Of Hojyo)(Sub(helper) MakeAndOk(helper, "C1"))
        Pad.InHojyoBtn_3.PerformClick()
        ' This is set before the cancelled run, so the last assert can show that Cancel left it
        ' untouched.
        Pad.J_1.Text = "A1=0"
        Driver.OnDialog(Of Hojyo)(Sub(helper)
                                      SetRow(helper, 1, "X", "=", "Y")
                                      helper.MakeBtn.PerformClick()
                                      helper.CancelBtn.PerformClick()
                                  End Sub)
        Pad.InHojyoBtn_1.PerformClick()
        Assert.Equal("B1>10", Pad.J_2_T.Text)
        Assert.Equal("C1>10", Pad.J_2_F.Text)
        Assert.Equal("A1=0", Pad.J_1.Text)
    End Sub

    <Theory>
    <InlineData("Joken", False, True, "A1>1")>
    <InlineData("Not", False, True, "NOT(A1>1)")>
    <InlineData("And", False, True, "AND(A1>1,B1<2)")>
    <InlineData("Or", True, True, "OR(A1>1,B1<2,C1=3)")>
    <InlineData("And", True, False, "AND(A1>1,C1=3)")>
    Public Sub MakeBtn_BuildsTheSelectedForm(ByVal form As String, ByVal three As Boolean, ByVal row2 As Boolean, ByVal expected As String)
        Using helper As Hojyo = ShownHelper(form)
            helper.ThreeRbtn.Checked = three
            ' Blanking row 2 under three rows shows that an empty row is skipped: AND(A1>1,C1=3).
            If Not row2 Then SetRow(helper, 2, "", "", "")
            helper.MakeBtn.PerformClick()
            Assert.Equal(expected, helper.LgcKekkaTxt.Text)
            Assert.True(helper.OkBtn.Enabled)
            ' A successful Make raises no message box.
            Assert.Empty(Driver.Messages)
        End Using
    End Sub

    <Theory>
    <InlineData("Joken", 1, "", Missing & vbCrLf & "論理式１は入力必須です。")>
    <InlineData("Not", 1, "  ", AllSpace)>
    <InlineData("And", 2, "", Missing)>
    <InlineData("Or", 2, " ", AllSpace)>
    <InlineData("Or", 3, "", Missing)>
    <InlineData("Or", 3, " ", AllSpace)>
    Public Sub InCheck_RefusesAndOkStaysDisabled(ByVal form As String, ByVal row As Integer, ByVal uhen As String, ByVal message As String)
        Using helper As Hojyo = ShownHelper(form)
            helper.ThreeRbtn.Checked = True
            helper.MakeBtn.PerformClick()
            Assert.True(helper.OkBtn.Enabled)
            ' After a successful Make, one right-hand side is emptied or filled with spaces. Empty
            ' gives Missing, with the row-1 note added under Joken, and spaces only give AllSpace.
            helper.Controls.Find("UhenTxt_" & row, True)(0).Text = uhen
            helper.MakeBtn.PerformClick()
            Assert.Equal({message}, Driver.Messages)
            ' A refused Make disables OK again and clears the previous result.
            Assert.False(helper.OkBtn.Enabled)
            Assert.Equal("", helper.LgcKekkaTxt.Text)
        End Using
    End Sub

    <Fact>
    Public Sub InCheck_IgnoresRowThreeUnderTwoRows()
        Using helper As Hojyo = ShownHelper("Or")
            ' Row 3 is left incomplete while ThreeRbtn stays as the form starts, so row 3 must be
            ' neither checked nor used.
            SetRow(helper, 3, "C1", "", "")
            helper.MakeBtn.PerformClick()
            Assert.Empty(Driver.Messages)
            Assert.Equal("OR(A1>1,B1<2)", helper.LgcKekkaTxt.Text)
        End Using
    End Sub

    <Theory>
    <InlineData(DialogResult.Yes)>
    <InlineData(DialogResult.No)>
    Public Sub ClearBtn_ClearsTheEntriesOnlyOnYes(ByVal answer As DialogResult)
        Using helper As Hojyo = ShownHelper("And")
            helper.MakeBtn.PerformClick()
            Driver.Answer = answer
            helper.ClearBtn.PerformClick()
            Dim kept As Boolean = answer = DialogResult.No
            ' These are the nine entries plus the result, concatenated; No keeps A1>1, B1<2, C1=3
            ' and AND(A1>1,B1<2).
            Assert.Equal(If(kept, "A1>1B1<2C1=3AND(A1>1,B1<2)", ""),
                         helper.SahenTxt_1.Text & helper.KigouCmb_1.Text & helper.UhenTxt_1.Text &
                         helper.SahenTxt_2.Text & helper.KigouCmb_2.Text & helper.UhenTxt_2.Text &
                         helper.SahenTxt_3.Text & helper.KigouCmb_3.Text & helper.UhenTxt_3.Text & helper.LgcKekkaTxt.Text)
            ' Either answer leaves the style radio on And.
            Assert.True(helper.AndRbtn.Checked)
        End Using
    End Sub
End Class
