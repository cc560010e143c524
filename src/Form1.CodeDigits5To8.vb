Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Same mapping as taokhoa6, but for the fifth character, written to TextBox12.
    ''' </summary>
    Private Sub taokhoa4()
        Dim m, k As String
        m = TextBox6.Text
        ' The length argument is the string "1", which VB converts to the Integer 1, so Mid takes
        ' one character starting at position 5, counting from 1. For "ABCDEFGK" that is "E", so
        ' TextBox12 ends as 5.
        k = Mid(m, 5, "1")
        ' The character is copied into TextBox8 and every test below reads it back from there.
        ' TextBox8 therefore holds the fifth character until another taokhoa method overwrites it.
        TextBox8.Text = k
        ' Assigning the Integer 1 to Text stores the string "1". TextBox12 ends with one digit
        ' from 1 to 9, or with whatever text it had before the call.
        If TextBox8.Text = "A" Then TextBox12.Text = 1
        If TextBox8.Text = "B" Then TextBox12.Text = 2
        If TextBox8.Text = "C" Then TextBox12.Text = 3
        If TextBox8.Text = "D" Then TextBox12.Text = 4
        If TextBox8.Text = "E" Then TextBox12.Text = 5
        If TextBox8.Text = "F" Then TextBox12.Text = 6
        If TextBox8.Text = "G" Then TextBox12.Text = 7
        If TextBox8.Text = "H" Then TextBox12.Text = 8
        ' The first run skips "I", which comes later with 4. That makes "J" the ninth letter of
        ' the run, so it gets 9.
        If TextBox8.Text = "J" Then TextBox12.Text = 9
        ' The second run is K, N, M, L, S, Q, X, W, Y, taking 1 to 9 in that order. A fifth
        ' character "S" therefore gives 5, the same as "E".
        If TextBox8.Text = "K" Then TextBox12.Text = 1
        If TextBox8.Text = "N" Then TextBox12.Text = 2
        If TextBox8.Text = "M" Then TextBox12.Text = 3
        If TextBox8.Text = "L" Then TextBox12.Text = 4
        If TextBox8.Text = "S" Then TextBox12.Text = 5
        If TextBox8.Text = "Q" Then TextBox12.Text = 6
        If TextBox8.Text = "X" Then TextBox12.Text = 7
        If TextBox8.Text = "W" Then TextBox12.Text = 8
        If TextBox8.Text = "Y" Then TextBox12.Text = 9
        ' The third run is U, O, P, I, Z, T, taking 1 to 6. "R" and "V" appear in none of the
        ' three runs, so 24 uppercase letters are mapped in all.
        If TextBox8.Text = "U" Then TextBox12.Text = 1
        If TextBox8.Text = "O" Then TextBox12.Text = 2
        If TextBox8.Text = "P" Then TextBox12.Text = 3
        If TextBox8.Text = "I" Then TextBox12.Text = 4
        If TextBox8.Text = "Z" Then TextBox12.Text = 5
        If TextBox8.Text = "T" Then TextBox12.Text = 6
        ' The lowercase block mirrors the uppercase one line for line. Under VB's default binary
        ' string comparison "a" does not equal "A", so each case needs its own test.
        If TextBox8.Text = "a" Then TextBox12.Text = 1
        If TextBox8.Text = "b" Then TextBox12.Text = 2
        If TextBox8.Text = "c" Then TextBox12.Text = 3
        If TextBox8.Text = "d" Then TextBox12.Text = 4
        If TextBox8.Text = "e" Then TextBox12.Text = 5
        If TextBox8.Text = "f" Then TextBox12.Text = 6
        If TextBox8.Text = "g" Then TextBox12.Text = 7
        If TextBox8.Text = "h" Then TextBox12.Text = 8
        If TextBox8.Text = "j" Then TextBox12.Text = 9
        If TextBox8.Text = "k" Then TextBox12.Text = 1
        If TextBox8.Text = "n" Then TextBox12.Text = 2
        If TextBox8.Text = "m" Then TextBox12.Text = 3
        If TextBox8.Text = "l" Then TextBox12.Text = 4
        If TextBox8.Text = "s" Then TextBox12.Text = 5
        If TextBox8.Text = "q" Then TextBox12.Text = 6
        If TextBox8.Text = "x" Then TextBox12.Text = 7
        If TextBox8.Text = "w" Then TextBox12.Text = 8
        If TextBox8.Text = "y" Then TextBox12.Text = 9
        If TextBox8.Text = "u" Then TextBox12.Text = 1
        If TextBox8.Text = "o" Then TextBox12.Text = 2
        If TextBox8.Text = "p" Then TextBox12.Text = 3
        If TextBox8.Text = "i" Then TextBox12.Text = 4
        If TextBox8.Text = "z" Then TextBox12.Text = 5
        ' The result depends only on position 5 of TextBox6. If that position is missing or
        ' unlisted, TextBox12 is not written at all.
        If TextBox8.Text = "t" Then TextBox12.Text = 6
    End Sub
    ''' <summary>
    ''' Same mapping as taokhoa6, but for the sixth character, written to TextBox11.
    ''' </summary>
    Private Sub taokhoa5()
        Dim m, k As String
        m = TextBox6.Text
        ' Position 6 of "ABCDEFGK" is "F", so TextBox11 becomes 6. A code of five or fewer
        ' characters yields an empty k, and TextBox11 is left as it was.
        k = Mid(m, 6, "1")
        ' This overwrites the character taokhoa4 left in TextBox8, so the scratch box shows only
        ' the most recent position read.
        TextBox8.Text = k
        If TextBox8.Text = "A" Then TextBox11.Text = 1
        If TextBox8.Text = "B" Then TextBox11.Text = 2
        If TextBox8.Text = "C" Then TextBox11.Text = 3
        If TextBox8.Text = "D" Then TextBox11.Text = 4
        If TextBox8.Text = "E" Then TextBox11.Text = 5
        If TextBox8.Text = "F" Then TextBox11.Text = 6
        If TextBox8.Text = "G" Then TextBox11.Text = 7
        If TextBox8.Text = "H" Then TextBox11.Text = 8
        If TextBox8.Text = "J" Then TextBox11.Text = 9
        ' In the second run a sixth character "Q" gives 6, the same digit as "F" and "T".
        If TextBox8.Text = "K" Then TextBox11.Text = 1
        If TextBox8.Text = "N" Then TextBox11.Text = 2
        If TextBox8.Text = "M" Then TextBox11.Text = 3
        If TextBox8.Text = "L" Then TextBox11.Text = 4
        If TextBox8.Text = "S" Then TextBox11.Text = 5
        If TextBox8.Text = "Q" Then TextBox11.Text = 6
        If TextBox8.Text = "X" Then TextBox11.Text = 7
        If TextBox8.Text = "W" Then TextBox11.Text = 8
        If TextBox8.Text = "Y" Then TextBox11.Text = 9
        If TextBox8.Text = "U" Then TextBox11.Text = 1
        If TextBox8.Text = "O" Then TextBox11.Text = 2
        If TextBox8.Text = "P" Then TextBox11.Text = 3
        If TextBox8.Text = "I" Then TextBox11.Text = 4
        If TextBox8.Text = "Z" Then TextBox11.Text = 5
        If TextBox8.Text = "T" Then TextBox11.Text = 6
        ' A lowercase sixth character gives the same digit as its uppercase form: "f" and "F" both
        ' set TextBox11 to 6.
        If TextBox8.Text = "a" Then TextBox11.Text = 1
        If TextBox8.Text = "b" Then TextBox11.Text = 2
        If TextBox8.Text = "c" Then TextBox11.Text = 3
        If TextBox8.Text = "d" Then TextBox11.Text = 4
        If TextBox8.Text = "e" Then TextBox11.Text = 5
        If TextBox8.Text = "f" Then TextBox11.Text = 6
        If TextBox8.Text = "g" Then TextBox11.Text = 7
        If TextBox8.Text = "h" Then TextBox11.Text = 8
        If TextBox8.Text = "j" Then TextBox11.Text = 9
        If TextBox8.Text = "k" Then TextBox11.Text = 1
        If TextBox8.Text = "n" Then TextBox11.Text = 2
        If TextBox8.Text = "m" Then TextBox11.Text = 3
        If TextBox8.Text = "l" Then TextBox11.Text = 4
        If TextBox8.Text = "s" Then TextBox11.Text = 5
        If TextBox8.Text = "q" Then TextBox11.Text = 6
        If TextBox8.Text = "x" Then TextBox11.Text = 7
        If TextBox8.Text = "w" Then TextBox11.Text = 8
        If TextBox8.Text = "y" Then TextBox11.Text = 9
        If TextBox8.Text = "u" Then TextBox11.Text = 1
        If TextBox8.Text = "o" Then TextBox11.Text = 2
        If TextBox8.Text = "p" Then TextBox11.Text = 3
        If TextBox8.Text = "i" Then TextBox11.Text = 4
        If TextBox8.Text = "z" Then TextBox11.Text = 5
        ' There are no lines for "r" or "v", just as the uppercase block has none for R or V.
        ' Either letter in position 6 leaves TextBox11 untouched.
        If TextBox8.Text = "t" Then TextBox11.Text = 6
    End Sub
    ''' <summary>
    ''' Maps the seventh character of TextBox6 to a digit in TextBox9. Example: for "ABCDEFGK" the
    ''' seventh character is "G", so TextBox9 becomes 7.
    ''' </summary>
    Private Sub taokhoa6()
        Dim m, k As String
        ' TextBox6 is read-only on the form, so the user cannot edit the code in the box. Each
        ' call reads its current text afresh.
        m = TextBox6.Text
        ' Mid is 1-based and returns an empty string when the text has fewer than seven
        ' characters. In that case no test below matches and TextBox9 keeps its previous value.
        k = Mid(m, 7, "1")
        ' TextBox8 is shared scratch space; taokhoa7 overwrites it, so only the last call's
        ' character stays visible.
        TextBox8.Text = k
        ' Only one test can match, since TextBox8 holds at most one character. Characters not
        ' listed here, such as digits, "R" or "V", leave TextBox9 unchanged.
        If TextBox8.Text = "A" Then TextBox9.Text = 1
        If TextBox8.Text = "B" Then TextBox9.Text = 2
        If TextBox8.Text = "C" Then TextBox9.Text = 3
        If TextBox8.Text = "D" Then TextBox9.Text = 4
        If TextBox8.Text = "E" Then TextBox9.Text = 5
        If TextBox8.Text = "F" Then TextBox9.Text = 6
        If TextBox8.Text = "G" Then TextBox9.Text = 7
        If TextBox8.Text = "H" Then TextBox9.Text = 8
        ' "J" ends the first run at 9. After it, the second run starts again at 1 with "K".
        If TextBox8.Text = "J" Then TextBox9.Text = 9
        If TextBox8.Text = "K" Then TextBox9.Text = 1
        If TextBox8.Text = "N" Then TextBox9.Text = 2
        If TextBox8.Text = "M" Then TextBox9.Text = 3
        ' Second-run letters are not in alphabetical order. "L" comes fourth, after K, N and M, so
        ' it gives 4.
        If TextBox8.Text = "L" Then TextBox9.Text = 4
        If TextBox8.Text = "S" Then TextBox9.Text = 5
        If TextBox8.Text = "Q" Then TextBox9.Text = 6
        If TextBox8.Text = "X" Then TextBox9.Text = 7
        If TextBox8.Text = "W" Then TextBox9.Text = 8
        If TextBox8.Text = "Y" Then TextBox9.Text = 9
        ' The digits cycle 1 to 9 along this fixed letter order, so several letters share a digit;
        ' "A", "K" and "U" all give 1.
        If TextBox8.Text = "U" Then TextBox9.Text = 1
        If TextBox8.Text = "O" Then TextBox9.Text = 2
        If TextBox8.Text = "P" Then TextBox9.Text = 3
        If TextBox8.Text = "I" Then TextBox9.Text = 4
        If TextBox8.Text = "Z" Then TextBox9.Text = 5
        If TextBox8.Text = "T" Then TextBox9.Text = 6
        ' Lowercase letters repeat the uppercase digits, so the result is the same for either
        ' case.
        If TextBox8.Text = "a" Then TextBox9.Text = 1
        If TextBox8.Text = "b" Then TextBox9.Text = 2
        If TextBox8.Text = "c" Then TextBox9.Text = 3
        If TextBox8.Text = "d" Then TextBox9.Text = 4
        If TextBox8.Text = "e" Then TextBox9.Text = 5
        If TextBox8.Text = "f" Then TextBox9.Text = 6
        If TextBox8.Text = "g" Then TextBox9.Text = 7
        If TextBox8.Text = "h" Then TextBox9.Text = 8
        If TextBox8.Text = "j" Then TextBox9.Text = 9
        If TextBox8.Text = "k" Then TextBox9.Text = 1
        If TextBox8.Text = "n" Then TextBox9.Text = 2
        If TextBox8.Text = "m" Then TextBox9.Text = 3
        If TextBox8.Text = "l" Then TextBox9.Text = 4
        If TextBox8.Text = "s" Then TextBox9.Text = 5
        If TextBox8.Text = "q" Then TextBox9.Text = 6
        If TextBox8.Text = "x" Then TextBox9.Text = 7
        If TextBox8.Text = "w" Then TextBox9.Text = 8
        If TextBox8.Text = "y" Then TextBox9.Text = 9
        If TextBox8.Text = "u" Then TextBox9.Text = 1
        If TextBox8.Text = "o" Then TextBox9.Text = 2
        If TextBox8.Text = "p" Then TextBox9.Text = 3
        If TextBox8.Text = "i" Then TextBox9.Text = 4
        If TextBox8.Text = "z" Then TextBox9.Text = 5
        ' For "ABCDEFGk" the seventh character is still "G", so none of the lowercase tests match
        ' and TextBox9 stays 7.
        If TextBox8.Text = "t" Then TextBox9.Text = 6
    End Sub
    ''' <summary>
    ''' Same mapping as taokhoa6, but for the eighth character, written to TextBox10. Example: for
    ''' "ABCDEFGK" the eighth character is "K", so TextBox10 becomes 1.
    ''' </summary>
    Private Sub taokhoa7()
        Dim m, k As String
        m = TextBox6.Text
        ' This reads the eighth character, the last position any of taokhoa4 to taokhoa7 looks at.
        ' Characters past the eighth are never read by these four methods.
        k = Mid(m, 8, "1")
        ' After this method TextBox8 holds the eighth character, whatever the earlier calls put
        ' there.
        TextBox8.Text = k
        If TextBox8.Text = "A" Then TextBox10.Text = 1
        If TextBox8.Text = "B" Then TextBox10.Text = 2
        If TextBox8.Text = "C" Then TextBox10.Text = 3
        If TextBox8.Text = "D" Then TextBox10.Text = 4
        If TextBox8.Text = "E" Then TextBox10.Text = 5
        If TextBox8.Text = "F" Then TextBox10.Text = 6
        If TextBox8.Text = "G" Then TextBox10.Text = 7
        If TextBox8.Text = "H" Then TextBox10.Text = 8
        If TextBox8.Text = "J" Then TextBox10.Text = 9
        If TextBox8.Text = "K" Then TextBox10.Text = 1
        If TextBox8.Text = "N" Then TextBox10.Text = 2
        If TextBox8.Text = "M" Then TextBox10.Text = 3
        If TextBox8.Text = "L" Then TextBox10.Text = 4
        If TextBox8.Text = "S" Then TextBox10.Text = 5
        If TextBox8.Text = "Q" Then TextBox10.Text = 6
        If TextBox8.Text = "X" Then TextBox10.Text = 7
        If TextBox8.Text = "W" Then TextBox10.Text = 8
        ' A "Y" in position 8 ends the second run and gives 9, the same digit as "J".
        If TextBox8.Text = "Y" Then TextBox10.Text = 9
        If TextBox8.Text = "U" Then TextBox10.Text = 1
        If TextBox8.Text = "O" Then TextBox10.Text = 2
        If TextBox8.Text = "P" Then TextBox10.Text = 3
        If TextBox8.Text = "I" Then TextBox10.Text = 4
        If TextBox8.Text = "Z" Then TextBox10.Text = 5
        If TextBox8.Text = "T" Then TextBox10.Text = 6
        If TextBox8.Text = "a" Then TextBox10.Text = 1
        If TextBox8.Text = "b" Then TextBox10.Text = 2
        If TextBox8.Text = "c" Then TextBox10.Text = 3
        If TextBox8.Text = "d" Then TextBox10.Text = 4
        If TextBox8.Text = "e" Then TextBox10.Text = 5
        If TextBox8.Text = "f" Then TextBox10.Text = 6
        If TextBox8.Text = "g" Then TextBox10.Text = 7
        If TextBox8.Text = "h" Then TextBox10.Text = 8
        If TextBox8.Text = "j" Then TextBox10.Text = 9
        If TextBox8.Text = "k" Then TextBox10.Text = 1
        If TextBox8.Text = "n" Then TextBox10.Text = 2
        If TextBox8.Text = "m" Then TextBox10.Text = 3
        If TextBox8.Text = "l" Then TextBox10.Text = 4
        If TextBox8.Text = "s" Then TextBox10.Text = 5
        If TextBox8.Text = "q" Then TextBox10.Text = 6
        If TextBox8.Text = "x" Then TextBox10.Text = 7
        If TextBox8.Text = "w" Then TextBox10.Text = 8
        If TextBox8.Text = "y" Then TextBox10.Text = 9
        If TextBox8.Text = "u" Then TextBox10.Text = 1
        If TextBox8.Text = "o" Then TextBox10.Text = 2
        If TextBox8.Text = "p" Then TextBox10.Text = 3
        If TextBox8.Text = "i" Then TextBox10.Text = 4
        If TextBox8.Text = "z" Then TextBox10.Text = 5
        ' Positions 5, 6, 7 and 8 go to TextBox12, TextBox11, TextBox9 and TextBox10 in that
        ' order. The field numbers do not follow the positions, so check the target field when
        ' editing any of the four methods.
        If TextBox8.Text = "t" Then TextBox10.Text = 6
    End Sub
    ''' <summary>
    ''' Clears the result fields TextBox9 to TextBox16. It leaves the entered code in TextBox6 and
    ''' the scratch character in TextBox8.
    ''' </summary>
    Private Sub xoa()
        ' Each line sets a different field to the empty string, so the order of these lines has no
        ' effect.
        TextBox16.Text = ""
        TextBox15.Text = ""
        TextBox14.Text = ""
        TextBox13.Text = ""
        ' TextBox12 down to TextBox9 are the fields written by taokhoa4 to taokhoa7. TextBox13 to
        ' TextBox16 are cleared here too, but none of those four methods writes them.
        TextBox12.Text = ""
        TextBox11.Text = ""
        TextBox10.Text = ""
        ' If this runs before the taokhoa methods, an unmatched character in positions 5 to 8
        ' leaves its field empty rather than holding a digit from the previous code.
        TextBox9.Text = ""
    End Sub

End Class
