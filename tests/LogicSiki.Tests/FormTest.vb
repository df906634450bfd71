Imports System.IO

''' <summary>
''' Each test starts in a new empty folder, so ./LOGICSIKI.INI and LogicSiki.chm are absent, with
''' Form1 created and shown as Main does (PerformClick needs a visible button).
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Private ReadOnly HomeDir As String = Environment.CurrentDirectory
    Private ReadOnly WorkDir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Friend ReadOnly Driver As New DialogDriver
    Protected ReadOnly Pad As Form1

    Protected Sub New()
        Directory.CreateDirectory(WorkDir)
        Environment.CurrentDirectory = WorkDir
        Pad = New Form1
        Pad.Show()
    End Sub

    ''' <summary>The seven input boxes in the order ClearBtn_Click clears them.</summary>
    Protected Function Inputs() As TextBox()
        Return New TextBox() {Pad.J_1, Pad.J_2_T, Pad.T_2_T, Pad.T_2_F, Pad.J_2_F, Pad.F_2_T, Pad.F_2_F}
    End Function

    Protected Sub FillInputs()
        Dim values() As String = {"A1>0", "B1>0", "1", "2", "C1>0", "3", "4"}
        For i As Integer = 0 To values.Length - 1
            Inputs()(i).Text = values(i)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Pad.Dispose()
        Driver.Dispose()
        Environment.CurrentDirectory = HomeDir
        Directory.Delete(WorkDir, True)
    End Sub
End Class
