''' <summary>
''' These xUnit tests drive the VBExample form both directly and through the program's entry point.
''' ShowForm shows each form so that PerformClick works, and Using disposes it afterwards. The
''' startup test runs the entry point on its own thread and closes the first open form when the
''' program goes idle. The other tests set inputs, click buttons and check the label or text box.
''' </summary>
Public Class VBExampleTests

    ' A button clicks only on a shown form.
    Private Shared Function ShowForm() As Global.VBExample.VBExample
        Dim form As New Global.VBExample.VBExample()
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub ProgramStartsWithVBExampleAsItsWindowAndEndsWhenItCloses()
        Dim shown As Form = Nothing
        Dim closeFirstForm As EventHandler =
            Sub()
                ' Idle fires repeatedly, so the Nothing check makes sure the first form is closed
                ' only once.
                If shown Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                    shown = Application.OpenForms(0)
                    shown.Close()
                End If
            End Sub
        Dim program As New Threading.Thread(
            Sub()
                AddHandler Application.Idle, closeFirstForm
                ' The outer array holds Invoke's parameters, and the empty String array is passed
                ' as the program's args.
                GetType(Global.VBExample.VBExample).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
                RemoveHandler Application.Idle, closeFirstForm
            End Sub)
        program.Start()
        ' Join returns False if the program is still running after 30 seconds.
        Assert.True(program.Join(30000), "the program did not end when its window closed")
        Assert.IsType(Of Global.VBExample.VBExample)(shown)
    End Sub

    <Fact>
    Public Sub AreaButtonShowsTheCircleArea()
        Using form = ShowForm()
            form.Radius_Text.Text = "2"
            form.Calculate_Area_Button.PerformClick()
            ' With radius 2, π·2² ≈ 12.56637.
            Assert.Equal("面积: 12.56637", form.Label2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SumButtonShowsTenNumbersAndTheirSum()
        Using form = ShowForm()
            form.Calculate_Sum_Button.PerformClick()
            ' The label reads like "3+7+…=42". The first split separates the numbers from the sum,
            ' and the second splits out the ten numbers.
            Dim parts = form.Label5.Text.Split("="c)
            Dim numbers = parts(0).Split("+"c).Select(Function(n) CLng(n)).ToArray()
            Assert.Equal(10, numbers.Length)
            Assert.All(numbers, Sub(n) Assert.InRange(n, 1L, 10L))
            Assert.Equal(numbers.Sum(), CLng(parts(1)))
        End Using
    End Sub

    <Fact>
    Public Sub CaseButtonsRewriteTheTextAndLeaveAnEmptyBox()
        Using form = ShowForm()
            Dim buttons = {form.Upper_Case, form.Lower_Case, form.Change_Case, form.First_Upper, form.Word_Upper}
            ' These follow the button order. Change_Case swaps each letter's case, First_Upper
            ' capitalises only the first letter of each sentence, and Word_Upper capitalises every
            ' word.
            Dim expected = {"HELLO WORLD. THIS IS VB! OK?", "hello world. this is vb! ok?", "Hello World. This IS vb! OK?",
                            "Hello world. This is vb! Ok?", "Hello World. This Is Vb! Ok?"}
            For i = 0 To 4
                form.Text_Box.Text = "hELLO wORLD. tHIS is VB! ok?"
                buttons(i).PerformClick()
                Assert.Equal(expected(i), form.Text_Box.Text)
                ' Every button must leave an empty box empty.
                form.Text_Box.Text = ""
                buttons(i).PerformClick()
                Assert.Equal("", form.Text_Box.Text)
            Next
        End Using
    End Sub
End Class
