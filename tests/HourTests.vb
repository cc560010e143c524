''' <summary>
''' Covers the readings tied to the twelve two-hour periods. MenuItem2 sets up the ear-ringing
''' reading on ComboBox4, MenuItem3 sets up the eye-twitch reading on ComboBox5, and picking an hour
''' fills Label7. The tests also check the clock that fills Label13 with the time and Label14 with
''' the current period.
''' </summary>
Public Class HourTests

    ''' <summary>
    ''' These are the periods in order. Both boxes must list exactly these items, and the clock test
    ''' indexes into this array.
    ''' </summary>
    Private ReadOnly Hours As String() = {"Tý", "Sửu", "Dần", "Mão", "Thìn", "Tỵ", "Ngọ", "Mùi", "Thân", "Dậu", "Tuất", "Hợi"}

    <Fact>
    Public Sub EarRingingReadsTheChosenHour()
        Using form = Open()
            form.MenuItem2.PerformClick()
            Assert.Equal("Xem Lành Dữ Qua Ù Tai :", form.Label15.Text)
            Assert.Equal("Giờ", form.Label4.Text)
            Assert.True(form.ComboBox4.Visible)
            form.ComboBox4.Text = "Dần"
            Assert.Equal("  Ù tai trái, mất của" & vbCrLf & "  Ù tai phải, có việc lo gấp", form.Label7.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EyeTwitchReadsTheChosenHour()
        Using form = Open()
            form.MenuItem3.PerformClick()
            Assert.Equal("Xem Lành Dữ Qua Máy Mắt :", form.Label15.Text)
            Assert.True(form.ComboBox5.Visible)
            form.ComboBox5.Text = "Ngọ"
            Assert.Equal("Máy mắt trái, được tiền của" & vbCrLf & "Nháy mắt phải, cãi nhau", form.Label7.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EveryHourInBothBoxesHasItsOwnReading()
        Using form = Open()
            For Each box In {form.ComboBox4, form.ComboBox5}
                Assert.Equal(Hours, box.Items.Cast(Of String))
                Dim readings As New HashSet(Of String)
                For Each name In Hours
                    box.Text = name
                    readings.Add(form.Label7.Text)
                Next
                ' A HashSet drops repeats, so twelve entries show that no two hours in a box give
                ' the same text.
                Assert.Equal(12, readings.Count)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ClockShowsTheTimeAndTheTwoHourPeriod()
        Using form = Open()
            Dim before = TimeString
            Dim hour = Now.Hour
            Dim waited = Stopwatch.StartNew()
            ' The clock labels are filled on a timer tick, so this loop pumps messages for up to
            ' three seconds.
            While form.Label13.Text = "" AndAlso waited.ElapsedMilliseconds < 3000
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            End While
            ' This is compared as a string range, which works because TimeString is fixed-width
            ' HH:mm:ss, as long as the run does not cross midnight.
            Assert.InRange(form.Label13.Text, before, TimeString)
            ' Periods start at odd hours: hour 0 gives 1\2 = 0 and hour 23 gives 24\2 Mod 12 = 0,
            ' both Tý, while hour 13 gives 7, Mùi.
            Assert.Equal("Giờ " & Hours(((hour + 1) \ 2) Mod 12), form.Label14.Text)
        End Using
    End Sub

End Class
