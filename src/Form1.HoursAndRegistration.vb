' Drives two screens of the form: a reading view, where picking an hour name in ComboBox4 or
' ComboBox5 writes a two-line ear-ringing or eye-twitching reading into Label7, and a registration
' view, where a typed code must pass a check before the main view is restored. MenuItem3 and
' MenuItem7 open these views by switching the visibility of controls. Button1 or Button2 leaves
' the registration view, and MenuItem1 stays disabled in between. taokhoa and taokhoa1 turn the
' first and second characters of TextBox6 into single digits in TextBox16 and TextBox15, passing
' each character through TextBox8. All shared state lives in the form's controls rather than in
' fields.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "xem ngay tot xau"

    ''' <summary>
    ''' Each If is tested on its own rather than as an ElseIf chain, and at most one of the twelve
    ''' names can match. Text that matches none of them, such as an empty selection, leaves Label7
    ''' with whatever it held before. ComboBox5 writes to the same Label7, so the combo changed last
    ''' decides what is shown.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        If ComboBox4.Text = "Tý" Then
            Label7.Text = "  Ù tai trái, con gái nghĩ đến" & vbCrLf & "  Ù tai phải, mất của"
        End If
        If ComboBox4.Text = "Sửu" Then
            Label7.Text = "  Ù tai trái, cãi nhau" & vbCrLf & "  Ù tai phải, kiện tụng"
        End If
        If ComboBox4.Text = "Dần" Then
            Label7.Text = "  Ù tai trái, mất của" & vbCrLf & "  Ù tai phải, có việc lo gấp"
        End If
        If ComboBox4.Text = "Mão" Then
            Label7.Text = "  Ù tai trái, có sự gập ghềnh" & vbCrLf & "  Ù tai phải, có khách đến"
        End If
        If ComboBox4.Text = "Thìn" Then
            Label7.Text = "  Ù tai trái, đi xa" & vbCrLf & "  Ù tai phải, khách đến"
        End If
        If ComboBox4.Text = "Tỵ" Then
            Label7.Text = "  Ù tai trái, diều dữ đến" & vbCrLf & "  Ù tai phải, đại cát"
        End If
        If ComboBox4.Text = "Ngọ" Then
            Label7.Text = "  Ù tai trái, có tin ở xa" & vbCrLf & "  Ù tai phải, có người thân đến"
        End If
        If ComboBox4.Text = "Mùi" Then
            Label7.Text = "  Ù tai trái, có rượu uống" & vbCrLf & "  Ù tai phải, có người tới"
        End If
        If ComboBox4.Text = "Thân" Then
            Label7.Text = "  Ù tai trái, đại xa" & vbCrLf & "  Ù tai phải, có việc vui"
        End If
        If ComboBox4.Text = "Dậu" Then
            Label7.Text = "  Ù tai trái, mất tiền của" & vbCrLf & "  Ù tai phải, đại cát"
        End If
        If ComboBox4.Text = "Tuất" Then
            Label7.Text = "  Ù tai trái, có rượu thịt" & vbCrLf & "  Ù tai phải, có khách"
        End If
        If ComboBox4.Text = "Hợi" Then
            Label7.Text = "  Ù tai trái, đại cát" & vbCrLf & "  Ù tai phải, có rượu thịt"
        End If

    End Sub
    ''' <summary>
    ''' Switches to the reading view by showing ComboBox4 and ComboBox5 and hiding ComboBox1 and
    ''' ComboBox3. Label7 through Label12 are emptied so that results from the previous view do not
    ''' linger. Label9 through Label12 are also hidden, but Label8 keeps its visibility and is only
    ''' cleared.
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        PictureBox3.Visible = False
        Label4.Visible = True
        Label4.Text = "Ngày"

        ComboBox4.Visible = True
        ComboBox5.Visible = True
        ComboBox1.Visible = False
        ComboBox3.Visible = False
        Label5.Visible = False
        Label7.Visible = True
        Label15.Visible = True
        Label15.Text = "Xem Lành Dữ Qua Máy Mắt :"
        Label6.Visible = False

        Label7.Text = ""
        Label8.Text = ""
        Label9.Text = ""
        Label10.Text = ""
        Label11.Text = ""
        Label12.Text = ""

        Label9.Visible = False
        Label10.Visible = False
        Label11.Visible = False
        Label12.Visible = False

        Label13.Visible = True
        Label14.Visible = True
        PictureBox1.Visible = True
        PictureBox2.Visible = True

    End Sub

    ''' <summary>
    ''' Uses the same lookup as ComboBox4 but with eye-twitching readings. The left-eye line and the
    ''' right-eye line are joined by vbCrLf, so Label7 shows them on two lines.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        If ComboBox5.Text = "Tý" Then
            Label7.Text = "Máy mắt trái, có rượu thịt" & vbCrLf & "Nháy mắt phải, có người nghỉ đến mình"
        End If
        If ComboBox5.Text = "Sửu" Then
            Label7.Text = "Máy mắt trái, sợ có tốn kém" & vbCrLf & "Nháy mắt phải, cải nhau"
        End If
        If ComboBox5.Text = "Dần" Then
            Label7.Text = "Máy mắt trái, có nghĩ đến người khác" & vbCrLf & "Nháy mắt phải, Đề phòng gây gỗ"
        End If
        If ComboBox5.Text = "Mão" Then
            Label7.Text = "Máy mắt trái, có khách đến" & vbCrLf & "Nháy mắt phải, có người nghĩ đến mình"
        End If
        If ComboBox5.Text = "Thìn" Then
            Label7.Text = "Máy mắt trái, có người nghĩ đến mình" & vbCrLf & "Nháy mắt phải, có cãi nhau"
        End If
        If ComboBox5.Text = "Tỵ" Then
            Label7.Text = "Máy mắt trái, có cãi nhau" & vbCrLf & "Nháy mắt phải, có rượu thịt"
        End If
        If ComboBox5.Text = "Ngọ" Then
            Label7.Text = "Máy mắt trái, được tiền của" & vbCrLf & "Nháy mắt phải, cãi nhau"
        End If
        If ComboBox5.Text = "Mùi" Then
            Label7.Text = "Máy mắt trái, có rượu thịt" & vbCrLf & "Nháy mắt phải, có người nghĩ đến mình"
        End If
        If ComboBox5.Text = "Thân" Then
            Label7.Text = "Máy mắt trái, có người nghĩ đến mình" & vbCrLf & "Nháy mắt phải, có được tiền của"
        End If
        If ComboBox5.Text = "Dậu" Then
            Label7.Text = "Máy mắt trái, bị mất của" & vbCrLf & "Nháy mắt phải, có người nghĩ đến mình"
        End If
        If ComboBox5.Text = "Tuất" Then
            Label7.Text = "Máy mắt trái, có rươu thịt" & vbCrLf & "Nháy mắt phải, có người đến thăm"
        End If
        If ComboBox5.Text = "Hợi" Then
            Label7.Text = "Máy mắt trái, có điều tốt lành" & vbCrLf & "Nháy mắt phải, có điều dữ dằn lắm"
        End If

    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Close()

    End Sub

    ''' <summary>
    ''' Opens the registration view. TextBox5 is cleared so each attempt starts with an empty code.
    ''' MenuItem1 is disabled until Button1 succeeds or Button2 cancels.
    ''' </summary>
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click

        TextBox5.Text = ""
        PictureBox3.Visible = False
        An()
        Label1.Visible = True
        TextBox5.Visible = True
        Button1.Visible = True
        Button2.Visible = True
        Label2.Visible = True
        TextBox6.Visible = True
        ' An empty TextBox6 only triggers a warning here and the view still opens. Button1 refuses
        ' to go further until TextBox6 has text.
        If TextBox6.Text = "" Then
            MsgBox("Chưa đặt tên thông tin chủ nhân")
        End If
        MenuItem1.Enabled = False
    End Sub

    ''' <summary>
    ''' Checks the registration: the owner name in TextBox6 must be non-empty, and TextBox5 must
    ''' equal TextBox7 exactly, character for character, with no trimming.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        If TextBox6.Text = "" Then
            MsgBox("Chưa đặt tên thông tin chủ nhân")
            Exit Sub
        End If
        If TextBox5.Text = TextBox7.Text Then

            ' On a match, dangky runs first. The main view is then rebuilt by making the three
            ' result combos and Label4 through Label12 visible and hiding the registration
            ' controls, and only then is Xem called.
            dangky()
            Label2.Visible = False
            Label4.Visible = True
            Label5.Visible = True
            Label6.Visible = True
            Label7.Visible = True
            Label8.Visible = True
            Label9.Visible = True
            Label10.Visible = True
            Label11.Visible = True
            Label12.Visible = True

            ComboBox1.Visible = True
            ComboBox2.Visible = True
            ComboBox3.Visible = True
            ComboBox4.Visible = False
            ComboBox5.Visible = False
            Label15.Visible = False
            Label13.Visible = True
            Label14.Visible = True

            Label1.Visible = False
            TextBox5.Visible = False
            TextBox6.Visible = False
            TextBox2.Visible = False
            Button1.Visible = False
            Button2.Visible = False
            PictureBox1.Visible = True
            PictureBox2.Visible = True
            PictureBox3.Visible = False
            Xem()
            ' Disabling MenuItem7 keeps the registration view from being reopened after success.
            ' MenuItem1 is enabled again, undoing the lock set by MenuItem7_Click.
            MenuItem7.Enabled = False
            MsgBox("Bạn đã đăng ký thành công" & vbCrLf & "Cám ơn bạn đã sử dụng phần mềm của NGUYỄN MINH KHANG")
            MenuItem1.Enabled = True
            Exit Sub

        Else
            ' A wrong code leaves the registration controls visible and MenuItem1 still disabled,
            ' so the user can retry or press Button2.
            MsgBox("Mã Đăng ký sai")
        End If

    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        ' Form2 is reached through its default instance, so repeated clicks show the same form
        ' while it stays open rather than new copies.
        Form2.Show()

    End Sub

    ''' <summary>
    ''' Cancels registration by hiding the entry controls, showing PictureBox3 again and re-enabling
    ''' MenuItem1. Nothing typed is checked or kept.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        An()
        PictureBox3.Visible = True
        Button1.Visible = False
        TextBox5.Visible = False

        Label1.Visible = False
        Label2.Visible = False
        TextBox6.Visible = False
        MenuItem1.Enabled = True
    End Sub

    ''' <summary>
    ''' Maps the first character of TextBox6 to a digit in TextBox16, using a table of uppercase
    ''' letters only. A name starting with B yields 2, while A and E both yield 5, so different
    ''' letters can share a digit. A lowercase first letter, a letter outside the table such as R or
    ''' V, a digit, or an empty name leaves TextBox16 unchanged.
    ''' </summary>
    Private Sub taokhoa()

        Dim c As String

        c = TextBox6.Text

        Dim d As String

        ' Mid is 1-based. The length is passed as the string "1", which is converted to the number
        ' 1, so d holds one character, or an empty string when TextBox6 is empty.
        d = Mid(c, 1, "1")
        ' The character is routed through TextBox8, and every comparison below reads it back from
        ' there, so TextBox8 still shows it after this method returns.
        TextBox8.Text = d

        'bảng mã số thứ nhất 

        If TextBox8.Text = "A" Then
            ' Assigning an Integer to Text stores its string form, so TextBox16 holds "5".
            TextBox16.Text = 5

        End If
        If TextBox8.Text = "B" Then
            TextBox16.Text = 2

        End If
        If TextBox8.Text = "C" Then
            TextBox16.Text = 3

        End If
        If TextBox8.Text = "D" Then
            TextBox16.Text = 4

        End If
        If TextBox8.Text = "E" Then
            TextBox16.Text = 5

        End If
        If TextBox8.Text = "F" Then
            TextBox16.Text = 6

        End If
        If TextBox8.Text = "G" Then
            TextBox16.Text = 7

        End If
        If TextBox8.Text = "H" Then
            TextBox16.Text = 8
        End If
        If TextBox8.Text = "J" Then
            TextBox16.Text = 9

        End If
        If TextBox8.Text = "K" Then
            TextBox16.Text = 1

        End If
        If TextBox8.Text = "N" Then
            TextBox16.Text = 2

        End If
        If TextBox8.Text = "M" Then
            TextBox16.Text = 3

        End If
        If TextBox8.Text = "L" Then
            TextBox16.Text = 4
        End If
        If TextBox8.Text = "S" Then
            TextBox16.Text = 5

        End If
        If TextBox8.Text = "Q" Then
            TextBox16.Text = 6

        End If
        If TextBox8.Text = "X" Then
            TextBox16.Text = 7

        End If
        If TextBox8.Text = "W" Then
            TextBox16.Text = 8

        End If
        If TextBox8.Text = "Y" Then
            TextBox16.Text = 9
        End If
        If TextBox8.Text = "U" Then
            TextBox16.Text = 1

        End If
        If TextBox8.Text = "O" Then
            TextBox16.Text = 2

        End If
        If TextBox8.Text = "P" Then
            TextBox16.Text = 3

        End If
        If TextBox8.Text = "I" Then
            TextBox16.Text = 4

        End If
        If TextBox8.Text = "Z" Then
            TextBox16.Text = 5
        End If
        If TextBox8.Text = "T" Then
            TextBox16.Text = 9

        End If
  
    End Sub


    ''' <summary>
    ''' Uses the same scheme as taokhoa for the second character of TextBox6, writing to TextBox15.
    ''' This table accepts both cases and gives each lowercase letter the same digit as its
    ''' uppercase pair. It differs from the taokhoa table in places: A gives 1 here but 5 there, and
    ''' T gives 6 here but 9 there. For a name whose second letter is i, TextBox15 becomes "4".
    ''' </summary>
    Private Sub taokhoa1()

        'cách thứu 2
        Dim c As String

        c = TextBox6.Text

        Dim d As String

        ' Mid with start 2 returns an empty string for a one-character name, so no entry matches
        ' and TextBox15 keeps its previous value.
        d = Mid(c, 2, "1")
        ' TextBox8 is shared with taokhoa, so whichever of the two ran last leaves its character
        ' there.
        TextBox8.Text = d

        'bảng chữ thứ nhất

        If TextBox8.Text = "A" Then
            TextBox15.Text = 1

        End If
        If TextBox8.Text = "B" Then
            TextBox15.Text = 2

        End If
        If TextBox8.Text = "C" Then
            TextBox15.Text = 3

        End If
        If TextBox8.Text = "D" Then
            TextBox15.Text = 4

        End If
        If TextBox8.Text = "E" Then
            TextBox15.Text = 5

        End If
        If TextBox8.Text = "F" Then
            TextBox15.Text = 6

        End If
        If TextBox8.Text = "G" Then
            TextBox15.Text = 7

        End If
        If TextBox8.Text = "H" Then

            TextBox15.Text = 8

        End If
        If TextBox8.Text = "J" Then
            TextBox15.Text = 9

        End If
        If TextBox8.Text = "K" Then
            TextBox15.Text = 1

        End If
        If TextBox8.Text = "N" Then
            TextBox15.Text = 2

        End If
        If TextBox8.Text = "M" Then
            TextBox15.Text = 3

        End If
        If TextBox8.Text = "L" Then
            TextBox15.Text = 4

        End If
        If TextBox8.Text = "S" Then
            TextBox15.Text = 5

        End If
        If TextBox8.Text = "Q" Then
            TextBox15.Text = 6

        End If
        If TextBox8.Text = "X" Then
            TextBox15.Text = 7

        End If
        If TextBox8.Text = "W" Then
            TextBox15.Text = 8

        End If
        If TextBox8.Text = "Y" Then
            TextBox15.Text = 9

        End If
        If TextBox8.Text = "U" Then
            TextBox15.Text = 1

        End If
        If TextBox8.Text = "O" Then
            TextBox15.Text = 2

        End If
        If TextBox8.Text = "P" Then
            TextBox15.Text = 3

        End If
        If TextBox8.Text = "I" Then
            TextBox15.Text = 4

        End If
        If TextBox8.Text = "Z" Then
            TextBox15.Text = 5

        End If
        If TextBox8.Text = "T" Then
            TextBox15.Text = 6

        End If
        'bảng mã số thứ 2
        If TextBox8.Text = "a" Then
            TextBox15.Text = 1

        End If
        If TextBox8.Text = "b" Then
            TextBox15.Text = 2

        End If
        If TextBox8.Text = "c" Then
            TextBox15.Text = 3

        End If
        If TextBox8.Text = "d" Then
            TextBox15.Text = 4

        End If
        If TextBox8.Text = "e" Then
            TextBox15.Text = 5

        End If
        If TextBox8.Text = "f" Then
            TextBox15.Text = 6

        End If
        If TextBox8.Text = "g" Then
            TextBox15.Text = 7

        End If
        If TextBox8.Text = "h" Then

            TextBox15.Text = 8

        End If
        If TextBox8.Text = "j" Then
            TextBox15.Text = 9

        End If
        If TextBox8.Text = "k" Then
            TextBox15.Text = 1

        End If
        If TextBox8.Text = "n" Then
            TextBox15.Text = 2

        End If
        If TextBox8.Text = "m" Then
            TextBox15.Text = 3

        End If
        If TextBox8.Text = "l" Then
            TextBox15.Text = 4

        End If
        If TextBox8.Text = "s" Then
            TextBox15.Text = 5

        End If
        If TextBox8.Text = "q" Then
            TextBox15.Text = 6

        End If
        If TextBox8.Text = "x" Then
            TextBox15.Text = 7

        End If
        If TextBox8.Text = "w" Then
            TextBox15.Text = 8

        End If
        If TextBox8.Text = "y" Then
            TextBox15.Text = 9

        End If
        If TextBox8.Text = "u" Then
            TextBox15.Text = 1

        End If
        If TextBox8.Text = "o" Then
            TextBox15.Text = 2

        End If
        If TextBox8.Text = "p" Then
            TextBox15.Text = 3

        End If
        If TextBox8.Text = "i" Then
            TextBox15.Text = 4

        End If
        If TextBox8.Text = "z" Then
            TextBox15.Text = 5

        End If
        If TextBox8.Text = "t" Then
            TextBox15.Text = 6

        End If

    End Sub


#End Region

End Class
