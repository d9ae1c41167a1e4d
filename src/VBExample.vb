''' <summary>
''' Connects the form's controls to routines in Fortran4VB.dll. Each case button passes Text_Box's
''' text, a mode number from 1 to 5 and the text length through the String wrapper, then writes the
''' rewritten text back. The sum button lists ten random numbers in Label5 and appends the library's
''' result. The area button parses Radius_Text and shows the returned area.
''' </summary>
Public Class VBExample
    Private Declare Function Calculate_Area Lib "Fortran4VB.dll" (ByRef r As Single) As Single
    ''' <summary>
    ''' The StringBuilder hands the library the text's 8-bit buffer to rewrite, and the Sub below
    ''' copies the result back into the ByRef variable. Long is 64-bit here.
    ''' </summary>
    Private Declare Sub CONVERT_CASE Lib "Fortran4VB.dll" (ByVal item As Long, ByVal Str As System.Text.StringBuilder, ByVal StrLen As Long)
    Private Declare Function CALCULATE_SUM Lib "Fortran4VB.dll" (ByRef r As Long) As Long

    ''' <summary>
    ''' Overload resolution sends the StringBuilder argument to the Declare, so this wrapper does
    ''' not call itself; the text written into Buffer is then copied back to the caller's variable.
    ''' </summary>
    Private Sub CONVERT_CASE(ByVal item As Long, ByRef Str As String, ByVal StrLen As Long)
        Dim Buffer As New System.Text.StringBuilder(Str)
        CONVERT_CASE(item, Buffer, StrLen)
        Str = Buffer.ToString()
    End Sub

    Private Sub Upper_Case_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Upper_Case.Click
        Dim TEXTSTRING As String
        TEXTSTRING = Text_Box.Text
        ' The first argument picks the conversion. Len counts characters, so an empty box passes
        ' 0.
        CONVERT_CASE(1, TEXTSTRING, Len(TEXTSTRING))
        Text_Box.Text = TEXTSTRING

    End Sub

    Private Sub Lower_Case_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lower_Case.Click
        Dim TEXTSTRING As String
        TEXTSTRING = Text_Box.Text
        CONVERT_CASE(2, TEXTSTRING, Len(TEXTSTRING))
        Text_Box.Text = TEXTSTRING
    End Sub

    Private Sub Change_Case_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Change_Case.Click
        Dim TEXTSTRING As String
        TEXTSTRING = Text_Box.Text
        CONVERT_CASE(3, TEXTSTRING, Len(TEXTSTRING))
        Text_Box.Text = TEXTSTRING
    End Sub

    Private Sub First_Upper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles First_Upper.Click
        Dim TEXTSTRING As String
        TEXTSTRING = Text_Box.Text
        CONVERT_CASE(4, TEXTSTRING, Len(TEXTSTRING))
        Text_Box.Text = TEXTSTRING
    End Sub

    Private Sub Word_Upper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Word_Upper.Click
        Dim TEXTSTRING As String
        TEXTSTRING = Text_Box.Text
        CONVERT_CASE(5, TEXTSTRING, Len(TEXTSTRING))
        Text_Box.Text = TEXTSTRING
    End Sub

    Private Sub Calculate_Sum_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calculate_Sum_Button.Click
        Dim RandomNumber(9) As Long
        Dim MYSUM As Long
        Dim I As Long
        Randomize()
        For I = 0 To 9
            ' Rnd is in [0, 1), so the product is in [1, 10), and converting to Long rounds it.
            ' For example, 0.95 gives 9.55, which becomes 10, so values run from 1 to 10.
            RandomNumber(I) = Rnd() * 9 + 1
        Next I
        ' Str puts a leading space before non-negative numbers, so the label reads like " 3+ 7".
        Label5.Text = Str(RandomNumber(0))
        For I = 1 To 9
            Label5.Text = Label5.Text + "+" + Str(RandomNumber(I))
        Next I
        ' Only the first element is passed, by reference.
        MYSUM = CALCULATE_SUM(RandomNumber(0))
        Label5.Text = Label5.Text + "=" + Str(MYSUM)

    End Sub

    Private Sub Calculate_Area_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calculate_Area_Button.Click
        Dim r As Single
        Dim s As Single
        ' Val reads only the leading numeric part: "2.5cm" gives 2.5, and "abc" gives 0.
        r = Val(Radius_Text.Text)
        s = Calculate_Area(r)
        Label2.Text = "面积:" + Str(s)
    End Sub


End Class
