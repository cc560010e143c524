' Form that picks a date with three combo boxes and gates later dates behind a registration match.
' On load it reads the owner name from the registry, runs the taokhoa methods and joins TextBox16
' down to TextBox9 into an expected code in TextBox7. It then reads the stored code into TextBox5;
' every later check compares TextBox5 with TextBox7. Each combo change copies its text into a
' hidden box (TextBox1, TextBox2 or TextBox4), rebuilds the day-month-year key in TextBox3, and
' calls Xem then Xem1. The month and year handlers clear the result labels and lock day selection
' when the two codes differ.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Called from Form1_Load after the combo defaults are set, so the start values are already in
    ''' place when the working boxes, result labels, combos, pictures and Button2 are hidden.
    ''' </summary>
    Private Sub An()
        TextBox16.Visible = False
        TextBox15.Visible = False
        TextBox14.Visible = False
        TextBox13.Visible = False
        TextBox12.Visible = False
        TextBox11.Visible = False
        TextBox10.Visible = False
        TextBox9.Visible = False
        TextBox8.Visible = False
        TextBox7.Visible = False
        Label4.Visible = False
        Label5.Visible = False
        Label6.Visible = False
        Label7.Visible = False
        Label8.Visible = False
        Label9.Visible = False
        Label10.Visible = False
        Label11.Visible = False
        Label16.Visible = False
        Label12.Visible = False
        Label2.Visible = False  
        TextBox1.Visible = False
        TextBox2.Visible = False
        TextBox4.Visible = False
        TextBox6.Visible = False
        ComboBox1.Visible = False
        ComboBox2.Visible = False
        ComboBox3.Visible = False
        ComboBox4.Visible = False
        ComboBox5.Visible = False
        TextBox3.Visible = False
        Label15.Visible = False
        Label13.Visible = False
        Label14.Visible = False
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        Button2.Visible = False
    End Sub

    Private Sub dangky()
        Dim word As Microsoft.Win32.RegistryKey
        ' Opened writable. If the subkey is absent, OpenSubKey returns Nothing and the SetValue
        ' call below throws.
        word = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("ControlPanel\SoundCategories\Feedback", True)
        word.SetValue("AppName", TextBox7.Text)

    End Sub
    Private Sub dangky1()
        Dim word As Microsoft.Win32.RegistryKey
        word = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("ControlPanel\SoundCategories\Feedback", True)
        ' The default "" covers a missing AppName value. A missing subkey throws here instead, and
        ' the Try in Form1_Load absorbs that, leaving TextBox5 unchanged.
        TextBox5.Text = word.GetValue("AppName", "")

    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim word As Microsoft.Win32.RegistryKey
        ' The owner name is optional: when the key is missing, TextBox6 stays as it was, which
        ' feeds the empty-name case below.
        word = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("ControlPanel\Owner", True)
        If word IsNot Nothing Then TextBox6.Text = word.GetValue("Name", "")
        ' These must run before TextBox7 is assembled, because the next step reads TextBox9
        ' through TextBox16 straight away.
        taokhoa()
        taokhoa1()
        taokhoa2()
        taokhoa3()
        taokhoa4()
        taokhoa5()
        taokhoa6()
        taokhoa7()
        ' Plain string joining in order 16 down to 9, so boxes holding "12" and "34" give "1234",
        ' not 46.
        TextBox7.Text = TextBox16.Text & TextBox15.Text & TextBox14.Text & TextBox13.Text & TextBox12.Text & TextBox11.Text & TextBox10.Text & TextBox9.Text
        ' An empty owner name replaces the assembled code with a fixed constant, so the comparison
        ' still has a value to test.
        If TextBox6.Text = "" Then TextBox7.Text = "156850751"
        ' Any registry failure is swallowed, so a machine without the key is treated as not
        ' matching and MenuItem7 stays enabled.
        Try
            dangky1()
            If TextBox5.Text = TextBox7.Text Then
                MenuItem7.Enabled = False
            End If
        Catch ex As Exception
        End Try
        ' Defaults are set before An hides the combos. TextBox3 is rebuilt at the end so it
        ' reflects whatever TextBox1, TextBox2 and TextBox4 hold by then.
        ComboBox1.Text = "01"
        ComboBox2.Text = "08"
        ComboBox3.Text = "2007"
        An()
        Label1.Visible = False
        TextBox5.Visible = False
        Button1.Visible = False
        ' The key is day, then month, then year with no separator. For example, "01" & "08" &
        ' "2007" gives "01082007".
        TextBox3.Text = TextBox1.Text & TextBox2.Text & TextBox4.Text
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The same copy, rebuild and Xem/Xem1 sequence runs in all three combo handlers, so the
        ' key always uses the latest value of each part.
        TextBox1.Text = ComboBox1.Text
        TextBox3.Text = TextBox1.Text & TextBox2.Text & TextBox4.Text
        Xem()
        Xem1()

    End Sub
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        TextBox2.Text = ComboBox2.Text
        TextBox3.Text = TextBox1.Text & TextBox2.Text & TextBox4.Text
        Xem()
        Xem1()
        ' These comparisons mix String and Integer, so the text is converted to a number at run
        ' time ("07" becomes 7). Non-numeric text would raise a conversion error. For example,
        ' month "07" with year 2007 shows the message and puts the month back to "08".
        If TextBox2.Text < 8 AndAlso TextBox4.Text = 2007 Then
            MsgBox("Cập nhật từ ngày 1\8\2007 đến ngày 6\2\2008")
            ComboBox2.Text = "08"
        End If
        ' Only months 10, 11 and 12 reach this branch. Without a code match, the readings are
        ' cleared and day selection is locked.
        If TextBox2.Text > 9 Then
            If TextBox5.Text = TextBox7.Text Then
                Xem1()
            Else
                Label7.Text = ""
                Label9.Text = ""
                Label10.Text = ""
                Label11.Text = ""
                Label12.Text = ""
                ComboBox1.Enabled = False
                MsgBox("Phần mềm chưa đăng ký, nếu quý khách muốn có mã đăng ký, vui lòng nhắn tin vào số đt ( 0901234567 )")
            End If
        End If
        ' This runs last, so a month of 10 or more keeps the day combo in the state chosen above.
        ' Going back to a month below 10 always reopens it.
        If TextBox2.Text < 10 Then ComboBox1.Enabled = True


    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        TextBox4.Text = ComboBox3.Text
        TextBox3.Text = TextBox1.Text & TextBox2.Text & TextBox4.Text
        Xem()
        Xem1()
        ' The whole of 2008 needs registration. An unregistered user is returned to 2007 with the
        ' reading cleared; day selection stays open only for a month below 10.
        If ComboBox3.Text = 2008 Then
            If TextBox5.Text = TextBox7.Text Then
                Xem1()
            Else
                ' Writing the year back into ComboBox3 can raise this handler again with the
                ' earlier year, which takes the non-registration path and rebuilds the key for
                ' that year.
                ComboBox3.Text = 2007
                Label7.Text = ""
                Label9.Text = ""
                Label10.Text = ""
                Label11.Text = ""
                Label12.Text = ""
                ComboBox1.Enabled = TextBox2.Text < 10
                MsgBox("Phần mềm chưa đăng ký, nếu quý khách muốn có mã đăng ký, vui lòng nhắn tin vào số đt ( 0901234567 )")
            End If
        End If


    End Sub

End Class
