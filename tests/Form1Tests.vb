Imports WindowsApplication1

Public Class Form1Tests

    <Fact>
    Public Sub Button1ShowsTheResultsOfSource1()
        Using form As New Form1()
            form.Show()
            form.Button1.PerformClick()
            Dim lines = form.TextBox1.Text.Split({vbNewLine}, StringSplitOptions.None)
            ' Index 1 is the second output line; the first line is not checked.
            Assert.Equal("-9-7-5-3-1 2 4 6 8 10", lines(1))
            Assert.Equal("5*(1,2) = ( 5 ,  10)", lines(2))
            Assert.Equal("Test IMSL routines Nulpunten:  0 , -1", lines(3))
        End Using
    End Sub

    <Fact>
    Public Sub FixedLengthStringCutsAndPads()
        Using form As New Form1()
            ' Input longer than the length is cut: six letters become four.
            Assert.Equal("resu", form.FixedLengthString("result", 4, " "c))
            ' The trailing null counts as an ordinary character, so five characters padded to ten
            ' gain five spaces.
            Assert.Equal("test" & vbNullChar & "     ", form.FixedLengthString("test" & vbNullChar, 10, " "c))
        End Using
    End Sub
End Class
