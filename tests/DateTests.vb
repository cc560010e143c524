''' <summary>
''' Drives the day view that MenuItem5 opens. ComboBox1, ComboBox2 and ComboBox3 pick the day, month
''' and year, and each change refills the weekday label, the lunar-date label and the four reading
''' labels. The tests cover a plain August reading and a month before the covered range being moved
''' back to August. They also check that an unregistered copy locks October and 2008, which clears
''' the readings and disables the day box.
''' </summary>
Public Class DateTests

    ''' <summary>
    ''' This is the exact lock message, and the tests compare it whole.
    ''' </summary>
    Private Const Locked As String = "Phần mềm chưa đăng ký, nếu quý khách muốn có mã đăng ký, vui lòng nhắn tin vào số đt ( 0901234567 )"

    Private Function OpenDateView() As Form1
        Dim form = Open()
        form.MenuItem5.PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub DateViewReadsAnAugustDay()
        Using form = OpenDateView()
            Assert.False(form.PictureBox3.Visible)
            Assert.True(form.ComboBox1.Visible And form.ComboBox2.Visible And form.ComboBox3.Visible)
            ' Setting Text alone is enough to refresh every label. The view opens on August 2007,
            ' so day 02 reads as the 20th of the sixth lunar month.
            form.ComboBox1.Text = "02"
            Assert.Equal("THỨ NĂM", form.Label8.Text)
            Assert.Equal("Ngày 20/6/2007 ÂL    Ngày Mậu Thìn", form.Label7.Text)
            Assert.Equal("* Giờ Tốt : Sửu, Thìn, Tỵ, Mùi, Thân, Dậu ", form.Label9.Text)
            Assert.Equal("* Tuổi Xung : Nhâm Tuất, Bính Tuất", form.Label10.Text)
            Assert.Equal("- Nên : Cúng Tế, Cầu Phước, Thâu Người ", form.Label11.Text)
            Assert.Equal("- Kỵ  : Lãnh Ruộng, Mở Của Hàng", form.Label12.Text)
            ' The clashing years are those of the branch opposite the day's: Mùi for a Sửu day,
            ' Dần for a Thân day.
            form.ComboBox1.Text = "11"
            Assert.Equal("* Tuổi Xung : Tân Mùi, Kỷ Mùi  Tuế Phá", form.Label10.Text)
            form.ComboBox1.Text = "18"
            Assert.Equal("* Tuổi Xung : Mậu Dần, Bính Dần", form.Label10.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SeptemberAfterTheNinthIsReadByXem1()
        Using form = OpenDateView()
            form.ComboBox2.Text = "09"
            form.ComboBox1.Text = "15"
            Assert.Equal("THỨ BẢY ", form.Label8.Text)
            Assert.Equal("Ngày 05/8/2007 ÂL    Ngày Nhâm Tý", form.Label7.Text)
            Assert.Equal("- Kỵ  : Gả Cưới, Nhóm Bạn, Vào Đơn, Xây Dựng", form.Label12.Text)
            form.ComboBox1.Text = "23"
            Assert.Equal("* Giờ Tốt : Sửu, Mẹo, Thìn, Tỵ, Mùi, Thân", form.Label9.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MonthBeforeAugust2007IsSetBackTo08()
        Using form = OpenDateView()
            ' A month earlier than the covered range raises one notice of that range, and the
            ' month box is set back to 08 and read again.
            Dim said = Messages(Sub() form.ComboBox2.Text = "07")
            Assert.Equal({"Cập nhật từ ngày 1\8\2007 đến ngày 6\2\2008"}, said)
            Assert.Equal("08", form.ComboBox2.Text)
            Assert.Equal("THỨ TƯ", form.Label8.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UnregisteredOctoberIsLockedUntilAnOpenMonth()
        Using form = OpenDateView()
            Dim said = Messages(Sub() form.ComboBox2.Text = "10")
            Assert.Equal({Locked}, said)
            ' The five reading labels are emptied rather than keeping the August values.
            Assert.Equal({"", "", "", "", ""}, {form.Label7.Text, form.Label9.Text, form.Label10.Text, form.Label11.Text, form.Label12.Text})
            Assert.False(form.ComboBox1.Enabled)
            ' Going to an open month raises no message, re-enables the day box and reads the
            ' selected day again.
            Assert.Empty(Messages(Sub() form.ComboBox2.Text = "09"))
            Assert.True(form.ComboBox1.Enabled)
            Assert.Equal("Ngày 20/7/2007 ÂL    Ngày Mậu Tuất", form.Label7.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Unregistered2008GoesBackTo2007Locked()
        Using form = OpenDateView()
            ' The year box is put back to 2007, but the labels stay empty until a day or month
            ' change re-reads them.
            Dim said = Messages(Sub() form.ComboBox3.Text = "2008")
            Assert.Equal({Locked}, said)
            Assert.Equal("2007", form.ComboBox3.Text)
            Assert.Equal({"", "", "", "", ""}, {form.Label7.Text, form.Label9.Text, form.Label10.Text, form.Label11.Text, form.Label12.Text})
            ' August 2007 is open, so its days stay selectable; a locked month keeps them shut.
            Assert.True(form.ComboBox1.Enabled)
            ' The lock message is discarded here. What matters is that a 2008 attempt from a
            ' locked month leaves the day box disabled.
            Messages(Sub() form.ComboBox2.Text = "10")
            Assert.Equal({Locked}, Messages(Sub() form.ComboBox3.Text = "2008"))
            Assert.False(form.ComboBox1.Enabled)
        End Using
    End Sub

End Class
