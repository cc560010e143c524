''' <summary>
''' Tests the registration screen that MenuItem7 opens, with the code in TextBox5, the owner name in
''' TextBox6, Button1 to register and Button2 to cancel. Each test runs inside WithOwner, which sets
''' the device owner name that the screen reads.
''' </summary>
Public Class RegistrationTests

    ''' <summary>
    ''' This message is raised when the owner name is empty, both on opening the screen and on
    ''' pressing Button1.
    ''' </summary>
    Private Const NoOwner As String = "Chưa đặt tên thông tin chủ nhân"

    <Fact>
    Public Sub CodeScreenWithoutOwnerNameRegistersNothingAndCancels()
        WithOwner("", Sub()
                          Using form = Open()
                              Assert.Equal({NoOwner}, Messages(Sub() form.MenuItem7.PerformClick()))
                              Assert.True(form.Label1.Visible And form.TextBox5.Visible And form.Label2.Visible And form.TextBox6.Visible And form.Button1.Visible And form.Button2.Visible)
                              ' MenuItem1 stays disabled while the screen is up. Button2
                              ' re-enables it and brings back PictureBox3.
                              Assert.False(form.MenuItem1.Enabled)
                              form.TextBox5.Text = "123"
                              ' With no owner name, even a typed code gives the same message; the
                              ' screen stays open and MenuItem7 stays enabled.
                              Assert.Equal({NoOwner}, Messages(Sub() form.Button1.PerformClick()))
                              Assert.True(form.TextBox5.Visible)
                              Assert.False(form.MenuItem1.Enabled)
                              Assert.True(form.MenuItem7.Enabled)
                              form.Button2.PerformClick()
                              Assert.True(form.PictureBox3.Visible)
                              Assert.False(form.Label1.Visible Or form.TextBox5.Visible Or form.Button1.Visible Or form.Button2.Visible)
                              Assert.True(form.MenuItem1.Enabled)
                          End Using
                      End Sub)
    End Sub

    <Fact>
    Public Sub WrongCodeIsRefusedAndOctoberStaysLocked()
        WithOwner("Nam", Sub()
                             Using form = Open()
                                 Assert.Empty(Messages(Sub() form.MenuItem7.PerformClick()))
                                 ' A set owner name opens the screen with no message and is copied
                                 ' into TextBox6.
                                 Assert.Equal("Nam", form.TextBox6.Text)
                                 form.TextBox5.Text = "0000"
                                 Assert.Equal({"Mã Đăng ký sai"}, Messages(Sub() form.Button1.PerformClick()))
                                 Assert.True(form.MenuItem7.Enabled)
                                 form.Button2.PerformClick()
                                 form.MenuItem5.PerformClick()
                                 ' After cancelling, the day view shows that the refused code left
                                 ' the copy unregistered: October still locks.
                                 Dim said = Messages(Sub() form.ComboBox2.Text = "10")
                                 Assert.Single(said)
                                 Assert.StartsWith("Phần mềm chưa đăng ký", said(0))
                                 Assert.False(form.ComboBox1.Enabled)
                             End Using
                         End Sub)
    End Sub

End Class
