Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers what a click opens while its modal loop runs on the test's own thread, where this
''' timer keeps ticking. A message box is answered with Answer and its text kept in Messages; a
''' form of a type given to OnDialog gets those steps, posted to its own loop.
''' </summary>
Friend NotInheritable Class DialogDriver
    Implements IDisposable

    Private WithEvents Poll As New Timer With {.Interval = 20}
    Private ReadOnly Steps As New Dictionary(Of Type, Action(Of Form))
    Private ReadOnly Seen As New HashSet(Of Form)
    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK

    Public Sub New()
        Poll.Start()
    End Sub

    Public Sub OnDialog(Of T As Form)(ByVal formSteps As Action(Of T))
        Steps(GetType(T)) = Sub(f) formSteps(DirectCast(f, T))
    End Sub

    Private Sub Poll_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Poll.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If Not f.Visible OrElse Seen.Contains(f) Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                Seen.Add(f)
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = Answer
            ElseIf Steps.ContainsKey(f.GetType()) Then
                Seen.Add(f)
                Dim dialog As Form = f
                f.BeginInvoke(New MethodInvoker(Sub() Steps(dialog.GetType())(dialog)))
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Poll.Dispose()
    End Sub
End Class
