Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the third character of TextBox6 into TextBox8 and its digit from 1 to 9 into TextBox14.
    ''' Upper and lower case letters have separate entries that need not agree, e.g. "X" gives 3 but
    ''' "x" gives 7.
    ''' </summary>
    Private Sub taokhoa2()


        Dim text As String = TextBox6.Text

        ' Mid returns "" when the text has fewer than 3 characters. Then no letter matches and
        ' TextBox14 keeps its earlier value, as it also does for unlisted characters such as R, V
        ' or digits.
        Dim daycon As String = Mid(text, 3, "1")

        ' The checks below read the letter back from TextBox8, so it must be set first.
        TextBox8.Text = daycon
        ' Each test uses a different letter, so at most one assignment runs. The integer is stored
        ' as text, e.g. 7 shows as "7".
        If TextBox8.Text = "A" Then TextBox14.Text = 7
        If TextBox8.Text = "B" Then TextBox14.Text = 2
        If TextBox8.Text = "C" Then TextBox14.Text = 3
        If TextBox8.Text = "D" Then TextBox14.Text = 4
        If TextBox8.Text = "E" Then TextBox14.Text = 5
        If TextBox8.Text = "F" Then TextBox14.Text = 6
        If TextBox8.Text = "G" Then TextBox14.Text = 7
        If TextBox8.Text = "H" Then TextBox14.Text = 8
        If TextBox8.Text = "J" Then TextBox14.Text = 9
        If TextBox8.Text = "K" Then TextBox14.Text = 1
        If TextBox8.Text = "N" Then TextBox14.Text = 2
        If TextBox8.Text = "M" Then TextBox14.Text = 3
        If TextBox8.Text = "L" Then TextBox14.Text = 4
        If TextBox8.Text = "S" Then TextBox14.Text = 5
        If TextBox8.Text = "Q" Then TextBox14.Text = 6
        If TextBox8.Text = "X" Then TextBox14.Text = 3
        If TextBox8.Text = "W" Then TextBox14.Text = 8
        If TextBox8.Text = "Y" Then TextBox14.Text = 9
        If TextBox8.Text = "U" Then TextBox14.Text = 1
        If TextBox8.Text = "O" Then TextBox14.Text = 2
        If TextBox8.Text = "P" Then TextBox14.Text = 3
        If TextBox8.Text = "I" Then TextBox14.Text = 4
        If TextBox8.Text = "Z" Then TextBox14.Text = 5
        If TextBox8.Text = "T" Then TextBox14.Text = 6

        ' The lowercase table is not a copy of the uppercase one: "a" gives 1 where "A" gives 7.
        If TextBox8.Text = "a" Then TextBox14.Text = 1
        If TextBox8.Text = "b" Then TextBox14.Text = 2
        If TextBox8.Text = "c" Then TextBox14.Text = 3
        If TextBox8.Text = "d" Then TextBox14.Text = 4
        If TextBox8.Text = "e" Then TextBox14.Text = 5
        If TextBox8.Text = "f" Then TextBox14.Text = 6
        If TextBox8.Text = "g" Then TextBox14.Text = 7
        If TextBox8.Text = "h" Then TextBox14.Text = 8
        If TextBox8.Text = "j" Then TextBox14.Text = 9
        If TextBox8.Text = "k" Then TextBox14.Text = 1
        If TextBox8.Text = "m" Then TextBox14.Text = 2
        If TextBox8.Text = "n" Then TextBox14.Text = 3
        If TextBox8.Text = "l" Then TextBox14.Text = 4
        If TextBox8.Text = "s" Then TextBox14.Text = 5
        If TextBox8.Text = "q" Then TextBox14.Text = 6
        If TextBox8.Text = "x" Then TextBox14.Text = 7
        If TextBox8.Text = "w" Then TextBox14.Text = 8
        If TextBox8.Text = "y" Then TextBox14.Text = 9
        If TextBox8.Text = "u" Then TextBox14.Text = 1
        If TextBox8.Text = "o" Then TextBox14.Text = 2
        If TextBox8.Text = "p" Then TextBox14.Text = 3
        If TextBox8.Text = "i" Then TextBox14.Text = 4
        If TextBox8.Text = "z" Then TextBox14.Text = 5
        If TextBox8.Text = "t" Then TextBox14.Text = 6


    End Sub

    ''' <summary>
    ''' Does the same for the fourth character into TextBox13, with its own table: "A" gives 1 here,
    ''' not 7. Both methods overwrite TextBox8, so after both run it shows the fourth character.
    ''' </summary>
    Private Sub taokhoa3()

        Dim text As String = TextBox6.Text
        ' With fewer than 4 characters this yields "", and TextBox13 stays unchanged.
        Dim daycon As String = Mid(text, 4, "1")

        TextBox8.Text = daycon
        If TextBox8.Text = "A" Then TextBox13.Text = 1
        If TextBox8.Text = "B" Then TextBox13.Text = 2
        If TextBox8.Text = "C" Then TextBox13.Text = 3
        If TextBox8.Text = "D" Then TextBox13.Text = 4
        If TextBox8.Text = "E" Then TextBox13.Text = 5
        If TextBox8.Text = "F" Then TextBox13.Text = 6
        If TextBox8.Text = "G" Then TextBox13.Text = 7
        If TextBox8.Text = "H" Then TextBox13.Text = 8
        If TextBox8.Text = "J" Then TextBox13.Text = 9
        If TextBox8.Text = "K" Then TextBox13.Text = 1
        If TextBox8.Text = "N" Then TextBox13.Text = 2
        If TextBox8.Text = "M" Then TextBox13.Text = 3
        If TextBox8.Text = "L" Then TextBox13.Text = 4
        If TextBox8.Text = "S" Then TextBox13.Text = 5
        If TextBox8.Text = "Q" Then TextBox13.Text = 6
        If TextBox8.Text = "X" Then TextBox13.Text = 7
        If TextBox8.Text = "W" Then TextBox13.Text = 8
        If TextBox8.Text = "Y" Then TextBox13.Text = 9
        If TextBox8.Text = "U" Then TextBox13.Text = 1
        If TextBox8.Text = "O" Then TextBox13.Text = 2
        If TextBox8.Text = "P" Then TextBox13.Text = 3
        If TextBox8.Text = "I" Then TextBox13.Text = 4
        If TextBox8.Text = "Z" Then TextBox13.Text = 5
        If TextBox8.Text = "T" Then TextBox13.Text = 6

        If TextBox8.Text = "a" Then TextBox13.Text = 1
        If TextBox8.Text = "b" Then TextBox13.Text = 2
        If TextBox8.Text = "c" Then TextBox13.Text = 3
        If TextBox8.Text = "d" Then TextBox13.Text = 4
        If TextBox8.Text = "e" Then TextBox13.Text = 5
        If TextBox8.Text = "f" Then TextBox13.Text = 6
        If TextBox8.Text = "g" Then TextBox13.Text = 7
        If TextBox8.Text = "h" Then TextBox13.Text = 8
        If TextBox8.Text = "j" Then TextBox13.Text = 9
        If TextBox8.Text = "k" Then TextBox13.Text = 1
        If TextBox8.Text = "n" Then TextBox13.Text = 2
        If TextBox8.Text = "m" Then TextBox13.Text = 3
        If TextBox8.Text = "l" Then TextBox13.Text = 4
        If TextBox8.Text = "s" Then TextBox13.Text = 5
        If TextBox8.Text = "q" Then TextBox13.Text = 6
        If TextBox8.Text = "x" Then TextBox13.Text = 7
        If TextBox8.Text = "w" Then TextBox13.Text = 8
        If TextBox8.Text = "y" Then TextBox13.Text = 9
        If TextBox8.Text = "u" Then TextBox13.Text = 1
        If TextBox8.Text = "o" Then TextBox13.Text = 2
        If TextBox8.Text = "p" Then TextBox13.Text = 3
        If TextBox8.Text = "i" Then TextBox13.Text = 4
        If TextBox8.Text = "z" Then TextBox13.Text = 5
        If TextBox8.Text = "t" Then TextBox13.Text = 6

    End Sub
End Class
