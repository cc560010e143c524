<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only when Dispose is called explicitly. On the finalizer path the
        ' managed components are skipped, following the standard .NET dispose pattern.
        If disposing Then
            If Not (components Is Nothing) Then
                ' components owns Timer1, which InitializeComponent creates with Me.components.
                ' Disposing it therefore also releases the timer that drives Timer1_Tick.
                components.Dispose()
            End If
        End If
        ' The base Form then releases its own resources. This call runs on both paths and comes
        ' after the components are gone.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' InitializeComponent makes mainMenu1 the form's Menu. It holds MenuItem1, titled "Menu", with
    ''' five sub-items, and MenuItem6 beside it.
    ''' </summary>
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.mainMenu1.MenuItems.Add(Me.MenuItem6)
        '
        'MenuItem1
        '
        Me.MenuItem1.MenuItems.Add(Me.MenuItem5)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem2)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem3)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem7)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem4)
        Me.MenuItem1.Text = "Menu"
        '
        'MenuItem5
        '
        Me.MenuItem5.Text = "Xem Ngày"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "Ù Tai"
        '
        'MenuItem3
        '
        Me.MenuItem3.Text = "Máy Mắt"
        '
        'MenuItem7
        '
        Me.MenuItem7.Text = "Đăng Ký"
        '
        'MenuItem4
        '
        Me.MenuItem4.Text = "Tác Giả"
        '
        'MenuItem6
        '
        Me.MenuItem6.Text = "Thoát"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(20, 2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 18)
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(112, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(108, 18)
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(222, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(2, 22)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(236, 18)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(2, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 18)
        Me.Label4.Text = "Ngày"
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Items.AddRange(New Object() {"Tý", "Sửu", "Dần", "Mão", "Thìn", "Tỵ", "Ngọ", "Mùi", "Thân", "Dậu", "Tuất", "Hợi"})
        Me.ComboBox5.Location = New System.Drawing.Point(32, 43)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(62, 22)
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Items.AddRange(New Object() {"Tý", "Sửu", "Dần", "Mão", "Thìn", "Tỵ", "Ngọ", "Mùi", "Thân", "Dậu", "Tuất", "Hợi"})
        Me.ComboBox4.Location = New System.Drawing.Point(32, 43)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(62, 22)
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.ComboBox1.Location = New System.Drawing.Point(32, 43)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(42, 22)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(76, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 18)
        Me.Label5.Text = "Tháng"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12"})
        Me.ComboBox2.Location = New System.Drawing.Point(112, 43)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(42, 22)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(156, 46)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 18)
        Me.Label6.Text = "Năm"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Items.AddRange(New Object() {"2007", "2008"})
        Me.ComboBox3.Location = New System.Drawing.Point(184, 43)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(54, 22)
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(2, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(236, 18)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(2, 90)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(236, 36)
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(2, 128)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(236, 30)
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(2, 158)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(236, 30)
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(2, 188)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(236, 30)
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(2, 218)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(236, 30)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(2, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(236, 18)
        Me.Label2.Text = "Tên chủ nhân :"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(2, 46)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(236, 21)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(2, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(236, 18)
        Me.Label1.Text = "Mã đăng ký :"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(2, 96)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(236, 21)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(20, 130)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 24)
        Me.Button1.Text = "Đăng Ký"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(130, 130)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 24)
        Me.Button2.Text = "Trở Về"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(0, 247)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(20, 21)
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(0, 247)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(20, 21)
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(0, 247)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(20, 21)
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(0, 247)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(20, 21)
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(0, 247)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(20, 21)
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(0, 247)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(20, 21)
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(0, 247)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(20, 21)
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(0, 247)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(20, 21)
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(0, 247)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(20, 21)
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(0, 247)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(20, 21)
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(0, 247)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(20, 21)
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(0, 247)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(20, 21)
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(0, 247)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(20, 21)
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(0, 247)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(20, 21)
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(20, 250)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 18)
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(240, 268)
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.PictureBox3)
        Me.Menu = Me.mainMenu1
        Me.Name = "Form1"
        Me.Text = "Xem Ngày Tốt Xấu"
        Me.ResumeLayout(False)

    End Sub

#End Region

    ''' <summary>
    ''' Looks up the date typed in TextBox3 and fills Label7 to Label12. The key is the exact text
    ''' in ddMMyyyy form with leading zeros, for example "05082007" for 5 August 2007. Text such as
    ''' "5082007", or text with spaces or separators, matches nothing. Only 01082007 to 09092007 are
    ''' covered. When nothing matches, no label is written and the previous text stays on screen.
    ''' </summary>
    Private Sub Xem()

        ' Each block is a separate If rather than ElseIf, so every test runs. Because the keys are
        ' all different, at most one block sets the labels. A new date needs a key used nowhere
        ' else, or a later block would overwrite an earlier one.
        If TextBox3.Text = "01082007" Then
            ' In every block, Label8 gets the weekday and Label7 the lunar date and day name.
            ' Label9 gets the lucky hours, Label10 the conflicting birth years, Label11 what to do
            ' and Label12 what to avoid.
            Label8.Text = "THỨ TƯ"
            ' Each Label7 string follows one pattern: "Ngày d/m/yyyy ÂL", four spaces, then "Ngày"
            ' and the day name. Label7 is 36 pixels high, taller than Label9 to Label12.
            Label7.Text = "Ngày 19/6/2007 ÂL    Ngày Đinh mẹo"
            Label9.Text = "* Giờ Tốt : Ngọ, Mùi, Hợi         "
            Label10.Text = "* Tuổi Xung : Tân Dậu, Quí Dậu"
            Label11.Text = "- Nên : Mở Cửa Hàng, Lập Khoáng "
            Label12.Text = "- Kỵ  : Đào Giếng"
        End If

        ' Each block compares the whole text of TextBox3, so the order of the blocks has no effect
        ' on the result. A new date can go anywhere in the list.
        If TextBox3.Text = "02082007" Then
            ' Weekday names advance one day per block through a seven-day cycle: 1 August is THỨ
            ' TƯ and 8 August is THỨ TƯ again. A new block must continue that cycle.
            Label8.Text = "THỨ NĂM"
            ' The lunar day and the day name each advance by one per block. Đinh mẹo on 1 August
            ' is followed by Mậu Thìn on 2 August, one step in both the stem and the branch.
            Label7.Text = "Ngày 20/6/2007 ÂL    Ngày Mậu Thìn"
            Label9.Text = "* Giờ Tốt : Sửu, Thìn, Tỵ, Mùi, Thân, Dậu "
            Label10.Text = "* Tuổi Xung : Nhâm Tuất, Bính Tuất"
            Label11.Text = "- Nên : Cúng Tế, Cầu Phước, Thâu Người "
            Label12.Text = "- Kỵ  : Lãnh Ruộng, Mở Của Hàng"
        End If

        If TextBox3.Text = "03082007" Then
            Label8.Text = "THỨ SÁU"
            ' The step continues from Mậu Thìn to Kỷ Tỵ. Kỷ is the next stem after Mậu, and Tỵ the
            ' next branch after Thìn.
            Label7.Text = "Ngày 21/6/2007 ÂL    Ngày Kỷ Tỵ"
            Label9.Text = "* Giờ Tốt : Tý, Thìn, Ngọ, Mùi  "
            Label10.Text = "* Tuổi Xung : Quý Hợi, Đinh Hợi   "
            Label11.Text = "- Nên : Cúng Tế, Vào Trường "
            Label12.Text = "- Kỵ  : Chôn Cất, Gả Cưới"
        End If

        If TextBox3.Text = "04082007" Then
            Label8.Text = "THỨ BẢY"
            Label7.Text = "Ngày 22/6/2007 ÂL    Ngày Canh Ngọ"
            Label9.Text = "* Giờ Tốt : Sửu, Dần, Mẹo, Ngọ, Thân "
            Label10.Text = "* Tuổi Xung : Giáp Tý, Bính Tý"
            Label11.Text = "- Nên : Cúng Tế, Cầu Nguyện "
            Label12.Text = "- Kỵ  : Gả Cưới, Nhóm Bạn, Xây Cất, Vào Đơn"
        End If

        If TextBox3.Text = "05082007" Then
            Label8.Text = "CHỦ NHẬT"
            Label7.Text = "Ngày 23/6/2007 ÂL    Ngày Tân Mùi"
            Label9.Text = "* Giờ Tốt : Dần, Mẹo, Tỵ, Ngọ, Thân  "
            Label10.Text = "* Tuổi Xung : Ất Sửu, Đinh Sửu  "
            Label11.Text = "- Nên : Cúng Tế "
            Label12.Text = "- Kỵ  : Mở Cửa Hàng, Đốt Lễ"
        End If

        If TextBox3.Text = "06082007" Then
            Label8.Text = "THỨ HAI"
            Label7.Text = "Ngày 24/6/2007 ÂL    Ngày Nhâm Thân"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Mẹo, Thìn, Tỵ, Mùi  "
            Label10.Text = "* Tuổi Xung : Bính Dần, Canh Dần"
            Label11.Text = "- Nên : Chôn Cất, Gả cưới, Mở Kho, Ra Hàng "
            Label12.Text = "- Kỵ  : Vét Đường, Động Đất"
        End If

        If TextBox3.Text = "07082007" Then
            Label8.Text = "THỨ BA"
            Label7.Text = "Ngày 25/6/2007 ÂL    Ngày Quý Dậu "
            Label9.Text = "* Giờ Tốt : Sửu, Dần, Tỵ, Mùi  "
            Label10.Text = "* Tuổi Xung : Đinh Mẹo, Tân Mẹo  "
            Label11.Text = "- Nên : Cúng Tế, Dời Chỗ, Lập Khoáng, Chôn Cất"
            Label12.Text = "- Kỵ  : Đi Xa, Nhóm Bạn, Kiện Thưa"
        End If

        ' From 7 to 8 August the day name moves from Quý Dậu to Giáp Tuất. The stem wraps from
        ' Quý, the tenth, back to Giáp, the first.
        If TextBox3.Text = "08082007" Then
            Label8.Text = "THỨ TƯ"
            Label7.Text = "Ngày 26/6/2007 ÂL    Ngày Giáp Tuất"
            Label9.Text = "* Giờ Tốt : Sửu, Dần, Tỵ, Mùi, Hợi  "
            Label10.Text = "* Tuổi Xung : Mậu Thìn, Canh Thìn  "
            Label11.Text = "- Nên : Cúng Tế ,Cầu Phước"
            Label12.Text = "- Kỵ  : Mai Táng, Mở Kho, Ra Hàng"
        End If

        If TextBox3.Text = "09082007" Then
            Label8.Text = "THỨ NĂM"
            Label7.Text = "Ngày 27/6/2007 ÂL    Ngày Ất Hợi"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Mẹo, Thìn, Thân "
            Label10.Text = "* Tuổi Xung : Kỷ Tỵ, Tân Tỵ "
            Label11.Text = "- Nên : Cúng Tế, Cầu Nguyện"
            Label12.Text = "- Kỵ  : Gả Cưới, Chôn Cất"
        End If

        If TextBox3.Text = "10082007" Then
            Label8.Text = "THỨ SÁU"
            Label7.Text = "Ngày 28/6/2007 ÂL    Ngày Bính Tý"
            ' From 10 August on, several Label9 and Label10 strings add an extra name after the
            ' list, such as "Xích Khẩu" here. It is separated from the list by two spaces within
            ' the same string.
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Dậu, Hợi  Xích Khẩu"
            Label10.Text = "* Tuổi Xung : Canh Ngọ, Mậu Ngọ"
            Label11.Text = "- Nên : Kết Hôn, Nhóm Bạn, Cầu Phước, Cúng Tế"
            Label12.Text = "- Kỵ  : Sữa Bếp, Sữa Tường"
        End If

        If TextBox3.Text = "11082007" Then
            Label8.Text = "THỨ BẢY"
            Label7.Text = "Ngày 29/6/2007 ÂL    Ngày Đinh Sửu"
            Label9.Text = "* Giờ Tốt : Tý, Dậu, Hợi  Nguyệt Hình"
            Label10.Text = "* Tuổi Xung : Tân Mùi, Kỷ Mùi  Tuế Phá"
            Label11.Text = "- Nên : Cúng Tế, Cầu Phước, Vào Đón"
            Label12.Text = "- Kỵ  : Ở Xa Về, Đi Xa"
        End If

        If TextBox3.Text = "12082007" Then
            Label8.Text = "CHỦ NHẬT"
            Label7.Text = "Ngày 30/6/2007 ÂL    Ngày Mậu Dần"
            Label9.Text = "* Giờ Tốt : Sửu, Mẹo, Thìn, Ngọ, Mùi  Thiên Tài"
            Label10.Text = "* Tuổi Xung : Nhâm Thân, Giáp Thân   Trùng Phục"
            Label11.Text = "- Nên : Giải Trừ"
            Label12.Text = "- Kỵ  : Cúng Tế, Lãnh Ruộng"
        End If

        ' The lunar month turns here: 12 August is 30/6 and 13 August is 01/7. The gap between
        ' solar and lunar day therefore drops from 18 to 12, so lunar dates cannot be derived by a
        ' fixed offset across this boundary.
        If TextBox3.Text = "13082007" Then
            Label8.Text = "THỨ HAI"
            Label7.Text = "Ngày 01/7/2007 ÂL    Ngày Kỷ Mão"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Mẹo, Ngọ, Mùi, Thân  Chu Tước"
            Label10.Text = "* Tuổi Xung : Quý Dậu, Ất Dậu"
            Label11.Text = "- Nên : Kết Hôn, Chôn Cất, Dời Chỗ, Mở Cửa Hàng"
            Label12.Text = "- Kỵ  : Lập Khoáng, Đào Giếng, Động Đất"
        End If

        If TextBox3.Text = "14082007" Then
            ' After the lunar month turns, the day names keep their one-step advance: Kỷ Mão on 13
            ' August is followed by Canh Thìn here.
            Label8.Text = "THỨ BA"
            Label7.Text = "Ngày 02/7/2007 ÂL    Ngày Canh Thìn"
            Label9.Text = "* Giờ Tốt : Sửu, Dần, Tỵ, Mùi, Hợi  Hỏa Tai"
            Label10.Text = "* Tuổi Xung : Giáp Tuất, Mậu Tuất"
            Label11.Text = "- Nên : Nhóm Bạn, Giải Trừ, Mở Cửa Hàng"
            Label12.Text = "- Kỵ  : Chôn Cất, Đặt Máy"
        End If

        If TextBox3.Text = "15082007" Then
            Label8.Text = "THỨ TƯ"
            Label7.Text = "Ngày 03/7/2007 ÂL    Ngày Tân Tỵ"
            Label9.Text = "* Giờ Tốt : Sửu, Dần, Tỵ, Ngọ, Mùi, Tuất  Ngũ Phú"
            Label10.Text = "* Tuổi Xung :Ất Hợi, Kỷ Hợi   Trùng Nhật"
            Label11.Text = "- Nên : Gác Dông, Cúng Tế, Giải Trừ"
            Label12.Text = "- Kỵ  : Ra Hàng, Chôn Cất, Kết Hôn"
        End If

        If TextBox3.Text = "16082007" Then
            Label8.Text = "THỨ NĂM"
            Label7.Text = "Ngày 04/7/2007 ÂL    Ngày Nhâm Ngọ"
            Label9.Text = "* Giờ Tốt : Sửu, Mẹo, Tỵ, Mùi, Hợi  Bạch Hổ"
            Label10.Text = "* Tuổi Xung : "
            Label11.Text = "- Nên : Cúng Tế, Vào Trường, Nhóm Bạn"
            Label12.Text = "- Kỵ  : Vét Đường, Lợp Nhà, Cất Giàn"
        End If

        If TextBox3.Text = "17082007" Then
            Label8.Text = "THỨ SÁU"
            Label7.Text = "Ngày 05/7/2007 ÂL    Ngày Quí Mùi"
            Label9.Text = "* Giờ Tốt : Dần, Mẹo, Thìn, Tỵ  Hoang Vu"
            Label10.Text = "* Tuổi Xung : Đinh Sửu, Tân Sửu   Ngyệt Kỵ"
            Label11.Text = "- Nên : Sữa Chữa, Chôn cất, Cúng Tế"
            Label12.Text = "- Kỵ  : Kiện Thưa, Đốt Lễ"
        End If

        If TextBox3.Text = "18082007" Then
            Label8.Text = "THỨ BẢY"
            Label7.Text = "Ngày 06/7/2007 ÂL    Ngày Giáp Thân"
            Label9.Text = "* Giờ Tốt : Sửu, Dần, Tỵ, Ngọ, Mùi, Tuất"
            Label10.Text = "* Tuổi Xung : Mậu Dần, Bính Dần"
            Label11.Text = "- Nên : Mở Cửa Hàng, Thâu Người, Dựng Cột"
            Label12.Text = "- Kỵ  : Chôn Cất, Đi Xa"
        End If

        If TextBox3.Text = "19082007" Then
            Label8.Text = "CHỦ NHẬT"
            Label7.Text = "Ngày 07/7/2007 ÂL    Ngày Ất Dậu"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Thân, Dậu  Thiên On"
            Label10.Text = "* Tuổi Xung : Ký Mẹo, Đinh Mẹo"
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ"
            Label12.Text = "- Kỵ  : Vào Đơn, Nhóm Bạn, Đi Xa, Xây Dựng, Gả Cưới"
        End If

        If TextBox3.Text = "20082007" Then
            Label8.Text = "THỨ HAI"
            Label7.Text = "Ngày 08/7/2007 ÂL    Ngày Bính Tuất"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Thân, Dậu, Hợi  Thiên Tặc"
            Label10.Text = "* Tuổi Xung : Canh Thìn, Nhâm Thìn"
            Label11.Text = "- Nên : Cúng Tế"
            Label12.Text = "- Kỵ  : Sữa Bếp, Chôn Cất"
        End If

        If TextBox3.Text = "21082007" Then
            Label8.Text = "THỨ BA"
            Label7.Text = "Ngày 09/7/2007 ÂL    Ngày Đinh Hợi"
            Label9.Text = "* Giờ Tốt : Sửu, Thìn, Dậu, Tuất, Hợi"
            Label10.Text = "* Tuổi Xung : Tân Tỵ, Quí Tỵ"
            Label11.Text = "- Nên : Sữa Chữa, Cúng Tế"
            Label12.Text = "- Kỵ  : Gả Cưới, Mai Támg"
        End If

        If TextBox3.Text = "22082007" Then
            Label8.Text = "THỨ TƯ"
            Label7.Text = "Ngày 10/7/2007 ÂL    Ngày Mậu Tý"
            Label9.Text = "* Giờ Tốt : Tụy, Mùi, Thân, Dậu"
            Label10.Text = "* Tuổi Xung : Nhâm Ngọ, Giác Ngọ"
            Label11.Text = "- Nên : Mua Bán, Lập Khoáng, Mở Cửa Hàng"
            Label12.Text = "- Kỵ  : Trồng Trọt, Lãnh Ruộng"
        End If

        If TextBox3.Text = "23082007" Then
            Label8.Text = "THỨ NĂM"
            Label7.Text = "Ngày 11/7/2007 ÂL    Ngày Kỷ Sửu"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Mẹo, Thân"
            Label10.Text = "* Tuổi Xung : Quý Mùi, Ất Mùi"
            Label11.Text = "- Nên : Cúng Tế"
            Label12.Text = "- Kỵ  : Mai Táng, Lập Khoáng, Ở Xa Về"
        End If

        If TextBox3.Text = "24082007" Then
            Label8.Text = "THỨ SÁU"
            Label7.Text = "Ngày 12/7/2007 ÂL    Ngày Canh Dần"
            Label9.Text = "* Giờ Tốt : Sửu, Thìn, Ngọ"
            Label10.Text = "* Tuổi Xung : Giáp Thân, Mậu Thân"
            Label11.Text = "- Nên : Dở Nhà, Phá Tường"
            Label12.Text = "- Kỵ  : Lập Khoáng, Chôn Cất, Cúng Tế"
        End If

        If TextBox3.Text = "25082007" Then
            Label8.Text = "THỨ BẢY"
            Label7.Text = "Ngày 13/7/2007 ÂL    Ngày Tân Mẹo"
            Label9.Text = "* Giờ Tốt : Dần, Mẹo, Tỵ, Hợi"
            Label10.Text = "* Tuổi Xung : Ất Dậu, Kỷ Dậu"
            Label11.Text = "- Nên : Thâu Người, Nhóm Bạn, Động Đất"
            Label12.Text = "- Kỵ  : Kiện Thưa, Đi Xa, Mai Táng"
        End If

        If TextBox3.Text = "26082007" Then
            Label8.Text = "CHỦ NHẬT"
            Label7.Text = "Ngày 14/7/2007 ÂL    Ngày Nhâm Thìn"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Mẹo, Thìn, Tỵ, Dậu, Hợi"
            Label10.Text = "* Tuổi Xung : Bính Tuất, Giáp Tuất"
            Label11.Text = "- Nên : Gác Dông, Dựng Cột, Nhóm Bạn"
            Label12.Text = "- Kỵ  : Đốt Lễ, Vét Đường"
        End If

        If TextBox3.Text = "27082007" Then
            Label8.Text = "THỨ HAI"
            Label7.Text = "Ngày 15/7/2007 ÂL    Ngày Quý Tỵ"
            Label9.Text = "* Giờ Tốt : Mẹo, Thìn, Tỵ"
            Label10.Text = "* Tuổi Xung : Đinh Hợi, Ất Hợi"
            Label11.Text = "- Nên : Cung Tế, Nhóm Bạn, Lập Khoáng"
            Label12.Text = "- Kỵ  : Chôn Cất, Gả Cưới"
        End If

        If TextBox3.Text = "28082007" Then
            Label8.Text = "THỨ BA"
            Label7.Text = "Ngày 16/7/2007 ÂL    Ngày Giáp Ngọ"
            Label9.Text = "* Giờ Tốt : Sửu, Dần, Mẹo, Mùi, Dậu"
            Label10.Text = "* Tuổi Xung : Mậu Tý, Nhâm Tý"
            Label11.Text = "- Nên : Cúng Tế, Vào Trường, Chữa Bệnh"
            Label12.Text = "- Kỵ  : Ra Hàng, Mở Lò, Lợp Nhà"
        End If

        If TextBox3.Text = "29082007" Then
            Label8.Text = "THỨ TƯ"
            Label7.Text = "Ngày 17/7/2007 ÂL    Ngày Ất Mùi"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Mẹo, Thân, Tuất, Hợi"
            Label10.Text = "* Tuổi Xung : Kỷ Sửu, Quý Sửu"
            Label11.Text = "- Nên : Cúng Tế, Cầu Nguyện"
            Label12.Text = "- Kỵ  : Gieo Trồng, Đốt Lễ"
        End If

        If TextBox3.Text = "30082007" Then
            Label8.Text = "THỨ NĂM"
            Label7.Text = "Ngày 18/7/2007 ÂL    Ngày Bính Thân"
            Label9.Text = "* Giờ Tốt : Sửu, Mùi, Dậu, Tất, Hợi"
            Label10.Text = "* Tuổi Xung : Canh Dần, Nhâm Dần"
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ, Chữa Bệnh"
            Label12.Text = "- Kỵ  : Mai Táng, Động Đất, Sữa Bếp"
        End If

        If TextBox3.Text = "31082007" Then
            ' From 31 August on, each Label8 string ends with a space. Code that compares
            ' Label8.Text with a weekday name must allow for it.
            Label8.Text = "THỨ SÁU "
            Label7.Text = "Ngày 19/7/2007 ÂL    Ngày Đinh Dậu"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Ngọ, Mùi, Tuất, Hợi"
            Label10.Text = "* Tuổi Xung : Tân Mẹo, Quý Mẹo"
            Label11.Text = "- Nên : Gác Dông, Dựng Cột, Cất Giàn"
            Label12.Text = "- Kỵ  : Gã Cưới, Nhóm Bạn, Xây Dựng"
        End If

        ' The month part of the key changes from 08 to 09 here, while the lunar sequence carries
        ' on: 31 August is 19/7 and 1 September is 20/7.
        If TextBox3.Text = "01092007" Then
            Label8.Text = "THỨ BẢY "
            Label7.Text = "Ngày 20/7/2007 ÂL    Ngày Mậu Tuất"
            Label9.Text = "* Giờ Tốt : Sửu, Ngọ, Mùi, Thân"
            Label10.Text = "* Tuổi Xung : Nhâm Thìn, Bính Thìn"
            Label11.Text = "- Nên : Mở Cửa Hàng, Gả Cưới, Dời Chỗ, Đi Xa, Trồng Trọt"
            Label12.Text = "- Kỵ  : Khởi Công, Chôn Cất"
        End If

        If TextBox3.Text = "02092007" Then
            Label8.Text = "CHỦ NHẬT "
            Label7.Text = "Ngày 21/7/2007 ÂL    Ngày Kỷ Hợi"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Mẹo, Ngọ, Mùi, Thân, Tuất"
            Label10.Text = "* Tuổi Xung : Quý Tỵ, Đinh Tỵ"
            Label11.Text = "- Nên : Cúng Tế, Cầu Phước"
            Label12.Text = "- Kỵ  : Gả Cưới, Mai Táng"
        End If

        If TextBox3.Text = "03092007" Then
            Label8.Text = "THỨ HAI "
            Label7.Text = "Ngày 22/7/2007 ÂL    Ngày Canh Tý"
            Label9.Text = "* Giờ Tốt : Sửu, Mùi, Thân, Dậu"
            Label10.Text = "* Tuổi Xung : Giáp Ngọ, Bính Ngọ"
            Label11.Text = "- Nên : Cúng Tế, Cầu Phước, Cầu Tự"
            Label12.Text = "- Kỵ  : Mai Táng, Lãnh Ruộng, Trồng Trọt"
        End If

        If TextBox3.Text = "04092007" Then
            Label8.Text = "THỨ BA "
            Label7.Text = "Ngày 23/7/2007 ÂL    Ngày Tân Sửu"
            Label9.Text = "* Giờ Tốt : Sửu, Dần, Mẹo, Tỵ, Ngọ, Thân, Hợi"
            Label10.Text = "* Tuổi Xung : Ất Mùi, Đinh Mùi"
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ"
            Label12.Text = "- Kỵ  :Ở Xa Về, Mở Cửa Hàng"
        End If

        If TextBox3.Text = "05092007" Then
            Label8.Text = "THỨ TƯ "
            Label7.Text = "Ngày 24/7/2007 ÂL    Ngày Nhâm Dần"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Mẹo, Thìn, Tỵ, Ngọ, Mùi"
            Label10.Text = "* Tuổi Xung : Bính Thân, Canh Thân"
            Label11.Text = "- Nên : Lập Khoáng, Nhóm Bạn"
            Label12.Text = "- Kỵ  : Cúng Tế, Vét Đường, Ở Xa Về"
        End If

        If TextBox3.Text = "06092007" Then
            Label8.Text = "THỨ NĂM "
            Label7.Text = "Ngày 25/7/2007 ÂL    Ngày Quý Mẹo"
            Label9.Text = "* Giờ Tốt : Dần, Mẹo, Tỵ, Ngọ"
            Label10.Text = "* Tuổi Xung : Đinh Dậu, Tân Dậu"
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ"
            Label12.Text = "- Kỵ  : Kiện Thưa, Mở Cửa Hàng, Đào Giếng"
        End If

        If TextBox3.Text = "07092007" Then
            Label8.Text = "THỨ SÁU "
            Label7.Text = "Ngày 26/7/2007 ÂL    Ngày Giáp Thìn"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Tỵ, Mùi, Dần, Hợi"
            Label10.Text = "* Tuổi Xung : Mậu Tuất, Canh Tuất"
            Label11.Text = "- Nên : Nhóm Bạn, Kết Hôn, Mai Táng"
            Label12.Text = "- Kỵ  : Đi Xa, Trăng Nuôi, Gieo trồng"
        End If

        If TextBox3.Text = "08092007" Then
            Label8.Text = "THỨ BẢY "
            Label7.Text = "Ngày 27/7/2007 ÂL    Ngày Ất Tỵ"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Thìn, Tuất"
            Label10.Text = "* Tuổi Xung : Kỷ Hợi, Tân Hợi"
            Label11.Text = "- Nên : Lập Kháng, Cúng Tế, Giải Trừ"
            Label12.Text = "- Kỵ  : Gả Cưới, Chôn Cất"
        End If

        ' 09092007 is the last key. Any later date, in 2007 or another year, sets no label.
        If TextBox3.Text = "09092007" Then
            Label8.Text = "CHỦ NHẬT "
            Label7.Text = "Ngày 28/7/2007 ÂL    Ngày Bính Ngọ"
            Label9.Text = "* Giờ Tốt : Thân, Dậu, Hợi"
            Label10.Text = "* Tuổi Xung : Mậu Tý, Canh Tý"
            Label11.Text = "- Nên : Cầu Phước, Cầu Tự"
            Label12.Text = "- Kỵ  : Cất Giản, Sữa Bếp, Lợp Nhà"
        End If

    End Sub

    ''' <summary>
    ''' Refreshes the clock text and the two-hour period name on every tick of Timer1.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' TimeString gives the system time as "HH:mm:ss" on a 24-hour clock.
        Label13.Text = TimeString
        ' Label16 shows the raw hour, 0 to 23, with no leading zero: 7 gives "7", not "07". The
        ' period tests below read it back from Label16.Text rather than from Now.Hour.
        Label16.Text = Now.Hour
        ' Label16.Text is a String compared with an Integer, so VB converts the text to a number
        ' and the test is numeric: "9" >= 11 is false, unlike a text comparison. The tests run in
        ' ascending order, and each one that passes overwrites Label14, so the last threshold
        ' reached wins. For example, hour 14 passes 1 through 13 and ends on "Giờ Mùi". Each
        ' period spans two hours starting at an odd hour, so reordering these lines changes the
        ' result.
        If Label16.Text >= 1 Then Label14.Text = "Giờ Sửu"
        ' Every hour from 0 to 23 reaches at least one assignment, so Label14 is written on every
        ' tick. Hours 3 and 4 both end on "Giờ Dần": they pass the tests for 1 and 3 and fail the
        ' test for 5.
        If Label16.Text >= 3 Then Label14.Text = "Giờ Dần"
        ' This line spells the branch "Mão", as the ComboBox4 and ComboBox5 lists do. The strings
        ' in Xem use "Mẹo" for the same branch.
        If Label16.Text >= 5 Then Label14.Text = "Giờ Mão"
        If Label16.Text >= 7 Then Label14.Text = "Giờ Thìn"
        If Label16.Text >= 9 Then Label14.Text = "Giờ Tỵ"
        ' Noon, hour 12, ends here on "Giờ Ngọ", because it fails the test for 13 and every later
        ' one.
        If Label16.Text >= 11 Then Label14.Text = "Giờ Ngọ"
        If Label16.Text >= 13 Then Label14.Text = "Giờ Mùi"
        ' Only the hour is tested, not the minutes. At 16:59 Label14 still shows "Giờ Thân" until
        ' hour 17 begins.
        If Label16.Text >= 15 Then Label14.Text = "Giờ Thân"
        If Label16.Text >= 17 Then Label14.Text = "Giờ Dậu"
        If Label16.Text >= 19 Then Label14.Text = "Giờ Tuất"
        ' Hour 22 ends here on "Giờ Hợi". Hour 23 also passes this test, but the next line
        ' overwrites it.
        If Label16.Text >= 21 Then Label14.Text = "Giờ Hợi"
        ' Giờ Tý spans hour 23 and hour 0; hour 0 passes none of the tests above.
        If Label16.Text >= 23 OrElse Label16.Text < 1 Then Label14.Text = "Giờ Tý"
    End Sub

    ''' <summary>
    ''' Shows the date-view controls and hides ComboBox4 and Label15. Unlike MenuItem5_Click, it
    ''' leaves ComboBox5 and PictureBox3 as they are and does not call Xem, so the labels keep their
    ''' current text.
    ''' </summary>
    Private Sub hien()
        ' Making Label4 visible does not reset its text. After MenuItem2_Click it still reads
        ' "Giờ" rather than "Ngày".
        Label4.Visible = True
        Label5.Visible = True
        Label6.Visible = True
        ' Label7 to Label12 become visible with whatever text they hold. After MenuItem2_Click
        ' that text is empty, because hien does not rerun the lookup.
        Label7.Visible = True
        Label8.Visible = True
        Label9.Visible = True
        Label10.Visible = True
        Label11.Visible = True
        Label12.Visible = True

        ' ComboBox1, ComboBox4 and ComboBox5 share the location (32, 43), so their visibility
        ' settings decide which one is seen. ComboBox5 is not touched here, so if it was visible
        ' it still overlaps ComboBox1.
        ComboBox1.Visible = True
        ComboBox2.Visible = True
        ComboBox3.Visible = True
        ComboBox4.Visible = False
        ' Label15 is the caption of the view MenuItem2_Click opens, so it is hidden when the date
        ' view returns.
        Label15.Visible = False
        ' Showing or hiding Label13 and Label14 does not stop Timer1_Tick from writing their text
        ' every second.
        Label13.Visible = True
        Label14.Visible = True
        ' PictureBox1 and PictureBox2 sit at the two ends of the top row, on either side of
        ' Label13 and Label14.
        PictureBox1.Visible = True
        PictureBox2.Visible = True

    End Sub

    ''' <summary>
    ''' Switches back to the date view. It shows the result labels and ComboBox1 to ComboBox3, and
    ''' hides ComboBox4, ComboBox5, Label15 and PictureBox3. Label4.Text is not reset here, so after
    ''' MenuItem2_Click it still reads "Giờ".
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        ' These lines repeat hien's and add hiding ComboBox5 and PictureBox3. A change to the date
        ' view's layout has to be made in both methods.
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
        ' ComboBox4 and ComboBox5 are hidden so that ComboBox1, which shares their location, is
        ' the one seen.
        ComboBox4.Visible = False
        ComboBox5.Visible = False
        Label15.Visible = False
        Label13.Visible = True
        Label14.Visible = True
        PictureBox1.Visible = True
        PictureBox2.Visible = True
        ' PictureBox3 is the size of the whole 240 by 268 client area, and hien leaves it as it
        ' is.
        PictureBox3.Visible = False
        ' Xem runs after the controls are made visible, so the results for TextBox3's date are
        ' written again. If the text matches no key, Label7 to Label12 stay as they were, which is
        ' empty after MenuItem2_Click has cleared them.
        Xem()
    End Sub

    ''' <summary>
    ''' Switches to the view captioned in Label15, with ComboBox4 as its input. ComboBox1,
    ''' ComboBox3, Label5 and Label6 are hidden. ComboBox2 keeps whatever visibility it had.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' PictureBox3, which spans the whole client area, is hidden first, as in MenuItem5_Click.
        PictureBox3.Visible = False
        Label4.Visible = True
        ' Label4 is reused as the caption for ComboBox4. Its text stays "Giờ" until code sets it
        ' back, and neither hien nor MenuItem5_Click does so.
        Label4.Text = "Giờ"
        ' ComboBox4 lists the twelve branches and appears at (32, 43), the same spot as ComboBox1
        ' and ComboBox5. Both of those are hidden next, so only ComboBox4 shows there.
        ComboBox4.Visible = True
        ComboBox5.Visible = False
        ComboBox1.Visible = False
        ComboBox3.Visible = False
        ' Label5 and Label6 are the captions placed beside ComboBox2 and ComboBox3.
        Label5.Visible = False
        Label6.Visible = False
        Label7.Visible = True
        ' Label15 sits at (2, 22) in bold above the input row and is shown only in this view. hien
        ' and MenuItem5_Click both hide it.
        Label15.Visible = True
        Label15.Text = "Xem Lành Dữ Qua Ù Tai :"
        ' Clearing Label7 to Label12 removes the last date's results. Label7 stays visible with
        ' empty text, and Label9 to Label12 are hidden below. Label8 is emptied but its visibility
        ' is left unchanged.
        Label7.Text = ""
        Label8.Text = ""
        Label9.Text = ""
        Label10.Text = ""
        Label11.Text = ""
        Label12.Text = ""
        ' Label13 and Label14 stay visible in this view, so the clock and the period name keep
        ' showing.
        Label13.Visible = True
        Label14.Visible = True
        ' Label9 to Label12 were emptied above, so hiding them after or before that has the same
        ' visible effect.
        Label9.Visible = False
        Label10.Visible = False
        Label11.Visible = False
        Label12.Visible = False
        PictureBox1.Visible = True
        PictureBox2.Visible = True
    End Sub

End Class
