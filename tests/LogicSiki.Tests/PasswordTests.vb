Imports System.IO

''' <summary>ヘルプ → ﾊﾞｰｼﾞｮﾝ情報 → パスワード, typed with texts that are not the registered one.</summary>
Public Class PasswordTests
    Inherits FormTest

    ''' <returns>Whether the password dialog opened.</returns>
    Private Function TypeInPasswd(ByVal text As String, ByVal ok As Boolean) As Boolean
        Dim opened As Boolean
        ' About's steps open Passwd modally from PassBtn; the Driver answers Passwd on that inner
        ' loop, and only then does About's OkBtn end it.
        Driver.OnDialog(Of About)(Sub(info)
                                      info.PassBtn.PerformClick()
                                      info.OkBtn.PerformClick()
                                  End Sub)
        Driver.OnDialog(Of Passwd)(Sub(pass)
                                       opened = True
                                       pass.PassTxt.Text = text
                                       If ok Then pass.OkBtn.PerformClick() Else pass.CancelBtn.PerformClick()
                                   End Sub)
        Pad.About.PerformClick()
        ' This stays False unless Passwd's steps ran.
        Return opened
    End Function

    <Fact>
    Public Sub Passwd_StoresTheTextAndTheNextStartReadsItBackStillLocked()
        Assert.True(TypeInPasswd("abc123", True))
        Assert.True(Pad.Enabled)
        Assert.Equal("abc123", gMyPassWd)
        ' The text is written in plain form under section [PW].
        Assert.Equal({"[PW]", "PASSWD=abc123"}, File.ReadAllLines("LOGICSIKI.INI"))
        Assert.False(Pad.CopyBtn.Enabled)
        ' Clearing the global makes the new Form1 read the password back from the INI.
        gMyPassWd = ""
        Using again As New Form1
            Assert.Equal("abc123", gMyPassWd)
            ' The stored text is not the registered password, so the result and copy controls stay
            ' locked.
            Assert.False(again.KekkaTxt.Enabled)
            Assert.False(again.CopyBtn.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub PasswdCancel_ChangesNothing()
        Assert.True(TypeInPasswd("abc123", False))
        Assert.Equal("", gMyPassWd)
        ' Cancel neither sets the global nor creates the INI.
        Assert.False(File.Exists("LOGICSIKI.INI"))
    End Sub
End Class
