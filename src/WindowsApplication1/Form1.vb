' Fills fixed-size Single and Integer arrays and two space-padded strings, passes them all to the
' native SOURCE1 routine, then reads RB, X_UIT and X back to build the text shown in TextBox1.
' FixedLengthString truncates or right-pads each string to an exact length, so the length passed
' beside it matches.
Imports System.Windows.Forms

Namespace WindowsApplication1
Public Class Form1
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim RA(1) As Single
        Dim RB(1) As Single
        Dim X(1) As Single
        Dim X_UIT(9) As Single
        Dim AB(1) As Single
        Dim X_IN(9) As Single
        Dim I_in(0 To 9) As Single
        I_in(0) = -1
        I_in(1) = 2
        I_in(2) = -3
        I_in(3) = 4
        I_in(4) = -5
        I_in(5) = 6
        I_in(6) = -7
        I_in(7) = 8
        I_in(8) = -9
        I_in(9) = 10
        ' X_IN now refers to the same array as I_in, so the array allocated for X_IN earlier is no
        ' longer used.
        X_IN = I_in
        Dim N As Integer = 10
        Dim BC As Integer = 2
        RA(0) = 1
        RA(1) = 2
        Dim KEER As Integer = 5
        AB(0) = 1
        AB(1) = 0
        Dim MAXN As Integer = 11

        ' "test" plus a null character is 5 characters, padded with 5 spaces to 10, so len1 is 10.
        Dim fln1 As String = FixedLengthString("test" & vbNullChar, 10, " "c)
        Dim len1 As Integer = fln1.Length()
        Dim fln2 As String = FixedLengthString("result" & vbNullChar, 10, " "c)
        Dim len2 As Integer = fln2.Length()
        Dim BC_in As Integer = 25
        ' IERROR holds BC_in entries, indexed 0 to 24.
        Dim IERROR(0 To BC_in - 1) As Integer
        For i As Integer = 0 To BC_in - 1
            IERROR(i) = 0
        Next
        NativeMethods.SOURCE1(RA, RB, N, AB, X_IN, X_UIT, KEER, BC, X, BC_in, IERROR, MAXN, fln2, len2, fln1, len1)

        Dim Resultaat As String = "Oplopende rij getallen: " & vbNewLine
        ' Only the first N (10) entries of X_UIT are appended, and Str puts a leading space before
        ' non-negative numbers.
        For i As Integer = 0 To N - 1
            Resultaat = Resultaat & Str(X_UIT(i))
        Next
        TextBox1.Text = Resultaat & vbNewLine & "5*(1,2) = (" & Str(RB(0)) & " , " & Str(RB(1)) & ")" & vbNewLine & "Test IMSL routines Nulpunten: " & Str(X(0)) & " , " & Str(X(1))

    End Sub
    Public Function FixedLengthString(ByVal value As String, ByVal totalLength As Integer, ByVal padding As Char) As String
        ' A 12-character value with totalLength 10 returns its first 10 characters; shorter values
        ' are right-padded.
        If (value.Length > totalLength) Then
            Return value.Substring(0, totalLength)
        End If

        Return value.PadRight(totalLength, padding)
    End Function
End Class
End Namespace
