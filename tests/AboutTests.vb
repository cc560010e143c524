''' <summary>
''' Checks that MenuItem4 shows the about Form2 with its title, version and back item, that the back
''' item only hides it, and that MenuItem4 then shows the same instance again.
''' </summary>
Public Class AboutTests

    <Fact>
    Public Sub AboutOpensHidesAndOpensAgain()
        Using form = Open()
            form.MenuItem4.PerformClick()
            Dim about = Application.OpenForms.OfType(Of Form2).Single()
            Assert.True(about.Visible)
            Assert.Equal("XEM NGÀY TỐT XẤU 2007", about.Label1.Text)
            Assert.Equal("Version 1.0", about.LabelVersion.Text)
            Assert.Equal("Trở Về", about.Menu.MenuItems(0).Text)
            about.MenuItem1.PerformClick()
            Assert.False(about.Visible)
            form.MenuItem4.PerformClick()
            Assert.True(about.Visible)
            about.Close()
        End Using
    End Sub

End Class
