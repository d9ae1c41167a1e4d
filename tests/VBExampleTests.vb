Public Class VBExampleTests

    <Fact>
    Public Sub ProgramStartsWithVBExampleAsItsWindowAndEndsWhenItCloses()
        Dim shown As Form = Nothing
        Dim closeFirstForm As EventHandler =
            Sub()
                If shown Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                    shown = Application.OpenForms(0)
                    shown.Close()
                End If
            End Sub
        Dim program As New Threading.Thread(
            Sub()
                AddHandler Application.Idle, closeFirstForm
                GetType(Global.VBExample.VBExample).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
                RemoveHandler Application.Idle, closeFirstForm
            End Sub)
        program.Start()
        Assert.True(program.Join(30000), "the program did not end when its window closed")
        Assert.IsType(Of Global.VBExample.VBExample)(shown)
    End Sub
End Class
