Public Class Form1Tests
    Inherits FormTest

    Private Const Nested As String = "=IF(A1>0,IF(B1>0,1,2),IF(C1>0,3,4))"

    <Fact>
    Public Sub BuildBtn_JoinsBothNestedIfsByDefault()
        FillInputs()
        Pad.BuildBtn.PerformClick()
        Assert.Equal(Nested, Pad.KekkaTxt.Text)
    End Sub
End Class
