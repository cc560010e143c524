''' <summary>
''' Starts the real program through its application object. Run blocks, so a timer inspects the main
''' Form1 once it is shown. The tests check that the start screen shows the picture, hides the date
''' selectors, already holds a reading for the first day and offers registration. They also check
''' that the exit item closes and disposes the main form, which lets Run return.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' Starts the program through My.Application, as its exe does, and lets a timer look at the
    ''' main form once it is up and then use the menu on it.
    ''' </summary>
    Private Function RunProgram(ByVal look As Action(Of Form1)) As Form1
        Dim main As Form1 = Nothing
        ' A WinForms timer ticks on this thread's message loop, so it fires only once Run is
        ' pumping messages.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   main = Application.OpenForms.OfType(Of Form1).FirstOrDefault()
                                   ' Ticks before the main form exists or is shown are skipped.
                                   ' The timer is stopped before look is called, so look runs
                                   ' once.
                                   If main Is Nothing OrElse Not main.Visible Then Return
                                   timer.Stop()
                                   look(main)
                               End Sub
        timer.Start()
        ' This call returns only after look has closed the main form.
        Call New Global.Xem_ngay_tot_xau_trong_nam.My.MyApplication().Run(New String() {})
        timer.Dispose()
        Return main
    End Function

    <Fact>
    Public Sub StartShowsTheStartScreenWithTheFirstDayRead()
        ' The values are copied out inside the callback, because after Run returns the form is
        ' closed.
        Dim shown As Boolean, selectors As Boolean, weekday As String = "", lunar As String = "", register As Boolean
        Dim main = RunProgram(Sub(f)
                                  shown = f.PictureBox3.Visible
                                  selectors = f.ComboBox1.Visible Or f.ComboBox2.Visible Or f.ComboBox3.Visible Or f.Label7.Visible
                                  weekday = f.Label8.Text
                                  lunar = f.Label7.Text
                                  register = f.MenuItem7.Enabled
                                  f.Close()
                              End Sub)
        Assert.True(shown)
        Assert.False(selectors)
        Assert.Equal("THỨ TƯ", weekday)
        Assert.Equal("Ngày 19/6/2007 ÂL    Ngày Đinh mẹo", lunar)
        Assert.True(register)
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainFormAndEndsTheProgram()
        Dim main = RunProgram(Sub(f) f.MenuItem6.PerformClick())
        Assert.True(main.IsDisposed)
        Assert.Empty(Application.OpenForms.OfType(Of Form1))
    End Sub

End Class
