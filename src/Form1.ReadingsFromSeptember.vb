' Turns an eight-digit day-month-year string typed into TextBox3 into a page of fixed almanac text
' for that day, written into Label7 through Label12. Xem1 compares the text against one literal
' key per Gregorian day from 10092007 through 06022008. The block whose key matches sets the
' weekday, the lunar date with the day's stem-branch name, the good hours, the clashing ages, and
' the activities to pursue and to avoid. No date arithmetic happens anywhere: each value is typed
' out per day, so the labels are the only state touched and input outside the table leaves them as
' they were.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs a chain of separate If statements rather than ElseIf or Select Case, so every key is
    ''' compared on each call, even after a match. Each key appears once, so at most one block
    ''' fires. A duplicated key would run both blocks in order, and the later one would win because
    ''' each block writes the same six labels. Nothing clears the labels first, so empty, mistyped
    ''' or out-of-range text leaves on screen whatever an earlier call displayed.
    ''' </summary>
    Private Sub Xem1()

        ' Keys pack day, month and year as ddMMyyyy with leading zeros, and the test is plain
        ' string equality. So 1 October 2007 must be typed as 01102007, while 1102007, 01/10/2007
        ' or the key with a trailing space matches nothing. Every key is made only of digits, so
        ' the outcome is the same under Option Compare Binary or Text.
        If TextBox3.Text = "10092007" Then
            'Thứ Hai ngay  10-9-2007 (29 thang 7 nam 2007)
            Label8.Text = "THỨ HAI " : Label7.Text = "Ngày 29/7/2007 ÂL    Ngày Đinh Mùi"
            ' Label9 receives the good hours as branch names after its heading, typed as a literal
            ' in each block. Nothing ties this list to the day name in Label7, so editing one
            ' day's hours changes no other day.
            Label9.Text = "* Giờ Tốt : Tỵ, Ngọ, Thân, Dậu, Tuất, Hợi"
            ' Label10 names two clashing ages whose branch sits six steps from the day's branch in
            ' the cycle Tý, Sửu, Dần, Mẹo, Thìn, Tỵ, Ngọ, Mùi, Thân, Dậu, Tuất, Hợi. Mùi is
            ' eighth, and eight minus six gives Sửu in second place, hence Tân Sửu and Kỷ Sửu.
            ' Later blocks keep the same pairing, for example Bính Tý with Ngọ ages on 06022008.
            Label10.Text = "* Tuổi Xung : Tân sửu, Kỷ Sửu"
            ' Label11 holds the activities the day favours and Label12 those to avoid, each a
            ' comma-separated literal after its heading. The method never splits or inspects these
            ' lists, so their wording can change without affecting any other code here.
            Label11.Text = "- Nên : Khai Trương, Mở Cửa Hàng, Lập Khoáng"
            ' This is the last of the six writes in the block. Every block assigns Label7 through
            ' Label12 together, so a matched day never shows a leftover value from another day in
            ' any of these labels.
            Label12.Text = "- Kỵ  : Động Đất, Nhóm Bạn"
        End If
        ' The lunar day drops from 29 in the block above to 01 here, so the table treats lunar
        ' month 7 as a 29-day month. Both parts of the day name advance one step, stem Đinh to Mậu
        ' and branch Mùi to Thân, and each following block continues that way.
        If TextBox3.Text = "11092007" Then
            'Thứ Ba ngày  11-9-2007 (01 thang 8 nam 2007)
            Label8.Text = "THỨ BA " : Label7.Text = "Ngày 01/8/2007 ÂL    Ngày Mậu Thân"
            ' The hour list is shorter than the previous day's and shares none of its entries
            ' except Tỵ and Mùi's neighbours are absent entirely, since each block's Label9 is
            ' written independently of the one before.
            Label9.Text = "* Giờ Tốt : Sửu, Mẹo, Thìn, Tỵ, Mùi"
            Label10.Text = "* Tuổi Xung : Nhâm Dần, Giáp Dần"
            Label11.Text = "- Nên : Cúng Tế, Cầu Nguyện"
            Label12.Text = "- Kỵ  : Lãnh Ruộng, Đốt Lễ"
        End If
        ' Continuing the one-step rule, Mậu Thân becomes Kỷ Dậu. A day added after the last block
        ' extends the name the same way, with the ten stems and twelve branches each moving on by
        ' one per Gregorian day.
        If TextBox3.Text = "12092007" Then
            'Thứ Tư ngày 12-9-2007 (02 thang 8 nam 2007)
            Label8.Text = "THỨ TƯ " : Label7.Text = "Ngày 02/8/2007 ÂL    Ngày Kỷ Dậu"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Tỵ, Ngọ, Mùi, Thân"
            Label10.Text = "* Tuổi Xung : Quý Mẹo, Ất Mẹo"
            Label11.Text = "- Nên : Xây Cất, Dựng Cột, Chôn Cất"
            Label12.Text = "- Kỵ  : Lập Khoáng, Động Đất, Nhóm Bạn"
        End If
        ' Canh Tuất clashes with Thìn ages in Label10 below, because Tuất is eleventh in the
        ' branch cycle and eleven minus six is five, which is Thìn.
        If TextBox3.Text = "13092007" Then
            'Thứ Năm ngày  13-9-2007 (03 thang 8 nam 2007)
            Label8.Text = "THỨ NĂM " : Label7.Text = "Ngày 03/8/2007 ÂL    Ngày Canh Tuất"
            Label9.Text = "* Giờ Tốt : Sửu, Tỵ, Ngọ, Mùi, Thân, Hợi"
            Label10.Text = "* Tuổi Xung : Giáp Thìn, Mậu Thìn"
            Label11.Text = "- Nên : Lập Khoáng, Cúng Tế, Giải Trừ"
            Label12.Text = "- Kỵ  : Chôn Cất, Mở Kho, Ra Hàng"
        End If
        ' Tân Hợi is five steps on from the first block's Đinh Mùi. Ten stems and twelve branches
        ' advance together, so the same full name only returns after 60 days, as the block for
        ' 09112007 shows.
        If TextBox3.Text = "14092007" Then
            'Thứ Sáu ngày  14-9-2007 (04 thang 8 nam 2007)
            Label8.Text = "THỨ SÁU " : Label7.Text = "Ngày 04/8/2007 ÂL    Ngày Tân Hợi"
            Label9.Text = "* Giờ Tốt : Sửu, Ngọ, Mùi"
            Label10.Text = "* Tuổi Xung : Kỷ Tỵ, Ất Tỵ"
            Label11.Text = "- Nên : Cúng Tế, Cầu Nguyện"
            Label12.Text = "- Kỵ  : Kết Hôn, Mai Táng"
        End If
        ' Nhâm Tý puts Tý, first in the branch cycle, against Ngọ, seventh, which is why Label10
        ' lists two Ngọ ages. Counting wraps around the twelve branches, so one plus six gives
        ' seven.
        If TextBox3.Text = "15092007" Then
            'Thứ Bảy ngày  15-9-2007 (05 thang 8 nam 2007)
            Label8.Text = "THỨ BẢY " : Label7.Text = "Ngày 05/8/2007 ÂL    Ngày Nhâm Tý"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Mẹo, Tỵ, Dậu, Hợi"
            Label10.Text = "* Tuổi Xung : Bính Ngọ, Canh Ngọ"
            Label11.Text = "- Nên : Dựng Cột, Gác Dông"
            Label12.Text = "- Kỵ  : Gả Cưới, Nhóm Bạn, Vào Đơn, Xây Dựng"
        End If
        ' Label8 spells Sunday as CHỦ NHẬT instead of a THỨ form. Every Label8 literal, this one
        ' included, ends in a space before the closing quote, so any comparison against
        ' Label8.Text has to include that space.
        If TextBox3.Text = "16092007" Then
            'Chủ Nhật ngày  16-9-2007 (06 thang 8 nam 2007)
            Label8.Text = "CHỦ NHẬT " : Label7.Text = "Ngày 06/8/2007 ÂL    Ngày Quý Sửu"
            Label9.Text = "* Giờ Tốt : Tý, Mẹo, Thìn, Tỵ, Thân"
            Label10.Text = "* Tuổi Xung : Đinh Mùi, Tân Mùi"
            Label11.Text = "- Nên : Cúng Tế, Dời Chỗ"
            Label12.Text = "- Kỵ  : Kiện Thưa, Gieo Trồng"
        End If
        ' Weekday names repeat every seven blocks: 10092007, 17092007 and 24092007 all set THỨ
        ' HAI. A new block's Label8 can therefore be checked by counting back seven keys.
        If TextBox3.Text = "17092007" Then
            'Thứ Hai ngày  17-9-2007 (07 thang 8 nam 2007)
            Label8.Text = "THỨ HAI " : Label7.Text = "Ngày 07/8/2007 ÂL    Ngày Giáp Dần"
            Label9.Text = "* Giờ Tốt : Sửu, Dần, Thìn, Mùi, Tuất"
            Label10.Text = "* Tuổi Xung : Mậu Thân, Bính Thân"
            Label11.Text = "- Nên : Nhóm Bạn, Vào Trường"
            Label12.Text = "- Kỵ  : Cúng Tế, Chôn Cất"
        End If
        ' Ất Mẹo clashes with Dậu ages because Mẹo, fourth, plus six is Dậu, tenth. The two stems
        ' shown with Dậu in Label10 are typed per block like every other value.
        If TextBox3.Text = "18092007" Then
            'Thứ Ba ngày  18-9-2007 (08 thang 8 nam 2007)
            Label8.Text = "THỨ BA " : Label7.Text = "Ngày 08/8/2007 ÂL    Ngày Ất Mẹo"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Mẹo, Thân"
            Label10.Text = "* Tuổi Xung : Kỷ Dậu, Đinh Dậu"
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ"
            Label12.Text = "- Kỵ  : Gieo Trồng, Đào Giếng"
        End If
        ' From 11092007 to the end of September the lunar day equals the Gregorian day minus 10.
        ' Here that gives 19 - 10 = 9, matching the 09/8 in Label7.
        If TextBox3.Text = "19092007" Then
            'Thứ Tư ngày  19-9-2007 (09 thang 8 nam 2007)
            Label8.Text = "THỨ TƯ " : Label7.Text = "Ngày 09/8/2007 ÂL    Ngày Bính Thìn"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Tỵ, Thân, Dậu, Hợi"
            Label10.Text = "* Tuổi Xung : Canh Tuất, Nhâm Tuất"
            Label11.Text = "- Nên : Cầu Phước, Cầu Tự"
            Label12.Text = "- Kỵ  : Sửa Bếp, Mở Cửa Hàng"
        End If
        ' Đinh Tỵ puts Tỵ, sixth, against Hợi, twelfth, matching the Hợi ages in Label10.
        If TextBox3.Text = "20092007" Then
            'Thứ Năm ngày  20-9-2007 (10 thang 8 nam 2007)
            Label8.Text = "THỨ NĂM " : Label7.Text = "Ngày 10/8/2007 ÂL    Ngày Đinh Tỵ"
            Label9.Text = "* Giờ Tốt : Thìn, Ngọ, Mùi, Dậu"
            Label10.Text = "* Tuổi Xung : Tân Hợi, Quý Hợi"
            Label11.Text = "- Nên : Giả Trừ, Chửa Bệnh, Mở Cửa Hàng"
            Label12.Text = "- Kỵ  : Mai Táng, Gả Cưới, Đi Xa"
        End If
        ' Label9 hour lists vary in length between blocks, from three entries on 14092007 to seven
        ' on 25102007, because each is a separate literal.
        If TextBox3.Text = "21092007" Then
            'Thứ Sáu  21-9-2007 (11 thang 8 nam 2007)
            Label8.Text = "THỨ SÁU " : Label7.Text = "Ngày 11/8/2007 ÂL    Ngày Mậu Ngọ"
            Label9.Text = "* Giờ Tốt : Sửu, Mẹo, Ngọ, Mùi, Thân, Dậu"
            Label10.Text = "* Tuổi Xung : Nhâm Tý, Giáp Tý"
            Label11.Text = "- Nên : Cúng Tế, Cầu Phước"
            Label12.Text = "- Kỵ  : Lợp Nhà, Cất Giàn"
        End If
        ' Kỷ Mùi brings back the Mùi branch twelve days after the first block, since the branch
        ' cycle has twelve members. Label10 again names Sửu ages, while the stems differ.
        If TextBox3.Text = "22092007" Then
            ' Thứ Bày ngày  22-9-2007 (12 thang 8 nam 2007)
            Label8.Text = "THỨ BẢY " : Label7.Text = "Ngày 12/8/2007 ÂL    Ngày Kỷ Mùi"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Mẹo, Tỵ, Mùi, Tuất"
            Label10.Text = "* Tuổi Xung : Quý Sửu, Ất Sửu"
            Label11.Text = "- Nên : Sửa Tường, Khai Trương"
            Label12.Text = "- Kỵ  : Đặt May Dệt"
        End If
        ' Canh Thân shares its stem with Canh Tuất ten blocks earlier on 13092007, because the
        ' stem cycle has ten members.
        If TextBox3.Text = "23092007" Then
            'Chủ Nhật ngày  23-9-2007 (13 thang 8 nam 2007)
            Label8.Text = "CHỦ NHẬT " : Label7.Text = "Ngày 13/8/2007 ÂL    Ngày Canh Thân"
            Label9.Text = "* Giờ Tốt : Sửu, Mẹo, Thìn, Tỵ, Mùi, Thân"
            Label10.Text = "* Tuổi Xung : Giáp Dần, Mậu Dần"
            Label11.Text = "- Nên : Vào Trường, Nhóm Bạn, Dời Chỗ"
            Label12.Text = "- Kỵ  : Lập Khoáng, Động Đất, Chôn Cột"
        End If
        ' Label7 keeps four spaces between the lunar date and the day name in every block. The gap
        ' is only visual, since nothing in the method reads Label7 back.
        If TextBox3.Text = "24092007" Then
            'Thứ Hai ngày  24-9-2007 (14 thang 8 nam 2007)
            Label8.Text = "THỨ HAI " : Label7.Text = "Ngày 14/8/2007 ÂL    Ngày Tân Dậu"
            Label9.Text = "* Giờ Tốt : Dần Tỵ, Ngọ, Mùi"
            Label10.Text = "* Tuổi Xung : Ất Mẹo, Kỷ Mẹo"
            Label11.Text = "- Nên : Cúng Tê, Gác Dông, Lập Khoáng"
            Label12.Text = "- Kỵ  : Nhóm Bạn, Động Dất"
        End If
        ' Lunar day 15 falls here because the September offset of ten days still holds: 25 - 10 =
        ' 15.
        If TextBox3.Text = "25092007" Then
            'Thứ Ba ngày  25-9-2007 (15 thang 8 nam 2007)
            Label8.Text = "THỨ BA " : Label7.Text = "Ngày 15/8/2007 ÂL    Ngày Nhâm Tuất"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Tỵ, Ngọ, Hợi"
            Label10.Text = "* Tuổi Xung : Bính Thìn, Giáp Thìn"
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ"
            Label12.Text = "- Kỵ  : Chôn Cấp, Vét Đường"
        End If
        ' Quý and Hợi are the last members of the ten stems and twelve branches. The next block
        ' therefore wraps both back to their first members, giving Giáp Tý.
        If TextBox3.Text = "26092007" Then
            'Thứ Tư ngày  26-9-2007 (16 thang 8 nam 2007)
            Label8.Text = "THỨ TƯ " : Label7.Text = "Ngày 16/8/2007 ÂL    Ngày Quý Hợi"
            Label9.Text = "* Giờ Tốt : Mẹo, Thìn, Ngọ"
            Label10.Text = "* Tuổi Xung : Đinh Tỵ, Ất Tỵ"
            Label11.Text = "- Nên : Cúng Tế, Cầu Phước"
            Label12.Text = "- Kỵ  : Mai Táng, Gả Cưới"
        End If
        If TextBox3.Text = "27092007" Then
            'Thứ Năm ngày  27-9-2007 (17 thang 8 nam 2007)
            Label8.Text = "THỨ NĂM " : Label7.Text = "Ngày 17/8/2007 ÂL    Ngày Giáp Tý"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Dần, Thìn, Thân"
            Label10.Text = "* Tuổi Xung : Mậu Ngọ, Nhâm Ngọ"
            Label11.Text = "- Nên : Cúng Tế, Sữa Đường"
            Label12.Text = "- Kỵ  : Vào Đơn, Gả Cưới"
        End If
        If TextBox3.Text = "28092007" Then
            'Thứ Sáu ngày  28-9-2007 (18 thang 8 nam 2007)
            Label8.Text = "THỨ SÁU " : Label7.Text = "Ngày 18/8/2007 ÂL    Ngày Ất Sửu"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Dần, Mẹo, Thân"
            Label10.Text = "* Tuổi Xung : Kỷ Mùi, Quý Mùi"
            Label11.Text = "- Nên : Cầu Phước, Cầu Tự"
            Label12.Text = "- Kỵ  : Kiện Thưa, Gả Cưới, Chôn Cất"
        End If
        ' Bính Dần pairs with Thân ages because Dần, third, plus six is Thân, ninth.
        If TextBox3.Text = "29092007" Then
            'Thứ Bảy ngày  29-9-2007 (19 thang 8 nam 2007)
            Label8.Text = "THỨ BẢY " : Label7.Text = "Ngày 19/8/2007 ÂL    Ngày Bính Dần"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Ngọ, Mùi, Dậu, Hợi"
            Label10.Text = "* Tuổi Xung : Canh Thân, Nhâm Thân"
            Label11.Text = "- Nên : Nhóm Bạn, Kết Hôn, Dời Chỗ"
            Label12.Text = "- Kỵ  : Cúng Tế, Ở Xa Về"
        End If
        ' This is the last September key. In the next block the key's month field moves to 10
        ' while the lunar month in Label7 stays 8, so the two month numbers never track each
        ' other.
        If TextBox3.Text = "30092007" Then
            'Chủ Nhật ngày  30-9-2007 (20 thang 8 nam 2007 ÂL)
            Label8.Text = "CHỦ NHẬT " : Label7.Text = "Ngày 20/8/2007 ÂL    Ngày Đinh Mẹo"
            Label9.Text = "* Giờ Tốt : Ngọ, Mùi, Hợi"
            Label10.Text = "* Tuổi Xung : Tân Dậu, Quý Dậu"
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ"
            Label12.Text = "- Kỵ  : Đào Giếng, Mở Cửa Hàng"
        End If
        ' Across the Gregorian month end the offset grows by 30: lunar day 21 = 1 + 30 - 10. The
        ' key's day field restarts at 01 while the lunar day keeps counting.
        If TextBox3.Text = "01102007" Then
            'Thứ Hai ngày  1-10-2007 (21 thang 8  nam 2007 ÂL)
            Label8.Text = "THỨ HAI " : Label7.Text = "Ngày 21/8/2007 ÂL    Ngày Mậu Thìn"
            Label9.Text = "* Giờ Tốt : Sửu, Thìn, Mùi, Thân, Dậu"
            Label10.Text = "* Tuổi Xung : Nhâm Tuất, Bính Tuất"
            Label11.Text = "- Nên : Mở Cửa Hàng, Nhóm Bạn, Chữa Bệnh"
            Label12.Text = "- Kỵ  : Chôn Cất, Lập Khoáng,Đi Xa"
        End If
        ' Kỷ Tỵ follows Mậu Thìn one step on. Tỵ, sixth, plus six is Hợi, twelfth, which gives the
        ' Hợi ages in Label10.
        If TextBox3.Text = "02102007" Then
            'Thứ Ba ngày  02-10-2007 (22 thang 8 nam 2007)
            Label8.Text = "THỨ BA " : Label7.Text = "Ngày 22/8/2007 ÂL    Ngày Kỷ Tỵ"
            Label9.Text = "* Giờ Tốt : Tý, Thìn, Ngọ, Mùi"
            Label10.Text = "* Tuổi Xung : Quý Hợi, Đinh Hợi"
            Label11.Text = "- Nên : Giải Trừ, Chữa Bệnh"
            Label12.Text = "- Kỵ  : Mở Cửa Hàng, Chôn Cất, Kết Hôn"
        End If
        If TextBox3.Text = "03102007" Then
            'Thứ Tư ngày  03-10-2007 (23 thang 8 nam 2007)
            Label8.Text = "THỨ TƯ " : Label7.Text = "Ngày 23/8/2007 ÂL    Ngày Canh Ngọ"
            Label9.Text = "* Giờ Tốt : Sửu, Dần, Mẹo, Ngọ, Thân"
            Label10.Text = "* Tuổi Xung : Giáp Tý, Bính Tý"
            Label11.Text = "- Nên : Cúng Tế, Cầu Phước"
            Label12.Text = "- Kỵ  : Lập Khoáng, Lập Nhà"
        End If
        ' Tân Mùi shares the Mùi branch with 10092007 and 22092007, twenty-four and twelve days
        ' earlier. Like those blocks, its Label10 names Sửu ages.
        If TextBox3.Text = "04102007" Then
            'Thứ Năm ngày  04-10-2007 (24 thang 8 nam 2007)
            Label8.Text = "THỨ NĂM " : Label7.Text = "Ngày 24/8/2007 ÂL    Ngày Tân Mùi"
            Label9.Text = "* Giờ Tốt : Dần, Mẹo, Tỵ, Ngọ, Thân"
            Label10.Text = "* Tuổi Xung : Ất Sửu, Đinh Sửu"
            Label11.Text = "- Nên : Vào Trường, Giải Trừ, Cúng Tế"
            Label12.Text = "- Kỵ  : Động Đất, Mai Táng"
        End If
        If TextBox3.Text = "05102007" Then
            'Thứ Sáu ngày  05-10-2007 (25 thang 8 nam 2007)
            Label8.Text = "THỨ SÁU " : Label7.Text = "Ngày 25/8/2007 ÂL    Ngày Nhâm Thân"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Mẹo, Thìn, Tỵ, Mùi"
            Label10.Text = "* Tuổi Xung : Bính Dần, Canh Dần"
            Label11.Text = "- Nên : Cầu Phước, Cầu Tự"
            Label12.Text = "- Kỵ  : Vét Đường, Đốt Lễ"
        End If
        ' THỨ BẢY marks Saturday, and 29092007, seven blocks earlier, also sets THỨ BẢY.
        If TextBox3.Text = "06102007" Then
            'Thứ Bày ngày  06-10-2007 (26 thang 8 nam 2007)
            Label8.Text = "THỨ BẢY " : Label7.Text = "Ngày 26/8/2007 ÂL    Ngày Quý Dậu"
            Label9.Text = "* Giờ Tốt : Dần, Thìn, Tỵ, Ngọ"
            Label10.Text = "* Tuổi Xung : Đinh Mẹo, Tân Mẹo"
            Label11.Text = "- Nên : Cúng Tế, Cầu Nguyện"
            Label12.Text = "- Kỵ  : Kiện Thưa, Nhóm Bạn"
        End If
        If TextBox3.Text = "07102007" Then
            'Chủ Nhật ngày  07-10-2007 (27 thang 8 nam 2007)
            Label8.Text = "CHỦ NHẬT " : Label7.Text = "Ngày 27/8/2007 ÂL    Ngày Giáp Tuất"
            Label9.Text = "* Giờ Tốt : Sửu, Dần, Tỵ, Mùi, Hợi"
            Label10.Text = "* Tuổi Xung : Mậu Thìn, Canh Thìn"
            Label11.Text = "- Nên : Thâu Người, Lập Khoáng, Gác Dông"
            Label12.Text = "- Kỵ  : Kiện Thưa, Đi Xa, Chôn Cất"
        End If
        If TextBox3.Text = "08102007" Then
            'Thứ Hai ngày  08-10-2007 (28 thang 8 nam 2007)
            Label8.Text = "THỨ HAI " : Label7.Text = "Ngày 28/8/2007 ÂL    Ngày Ất Hợi"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Mẹo, Thìn, Thân"
            Label10.Text = "* Tuổi Xung : Kỷ Tỵ, Tân Tỵ"
            Label11.Text = "- Nên : Giải Trừ, Chữa Bệnh"
            Label12.Text = "- Kỵ  : Mai Táng, Kết Hôn"
        End If
        If TextBox3.Text = "09102007" Then
            'Thứ Ba ngày  09-10-2007 (29 thang 8 nam 2007)
            Label8.Text = "THỨ BA " : Label7.Text = "Ngày 29/8/2007 ÂL    Ngày Bính Tý"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Dần, Hợi"
            Label10.Text = "* Tuổi Xung : Mậu Ngọ, Canh Ngọ"
            Label11.Text = "- Nên : Gả Cưới, LẬp Khoáng, Xây Cất"
            Label12.Text = "- Kỵ  : Sữa Bếp, Ở Xa Về"
        End If
        ' Lunar day 30 closes month 8, one day longer than month 7, which ended at 29. Lunar dates
        ' therefore cannot come from one fixed Gregorian offset across months, and each block
        ' carries its own.
        If TextBox3.Text = "10102007" Then
            'Thứ Tư ngày  10-10-2007 (30 thang 8 nam 2007)
            Label8.Text = "THỨ TƯ " : Label7.Text = "Ngày 30/8/2007 ÂL    Ngày Đinh Sửu"
            Label9.Text = "* Giờ Tốt : Tỵ, Dậu, Hợi"
            Label10.Text = "* Tuổi Xung : Tân Mùi, kỷ Mùi"
            Label11.Text = "- Nên : Cúng Tế, Cầu Phước, Cầu Tự"
            Label12.Text = "- Kỵ  : Đi Xa, Nhóm Bạn, Gieo Trồng"
        End If
        ' Lunar month 9 starts exactly 30 days after month 8 started on 11092007. For the rest of
        ' October the lunar day is again the Gregorian day minus 10, for example 20 - 10 = 10 on
        ' 20102007.
        If TextBox3.Text = "11102007" Then
            'Thứ Năm ngày 11-10-2007 (01 thang 9 nam 2007)
            Label8.Text = "THỨ NĂM " : Label7.Text = "Ngày 01/9/2007 ÂL    Ngày Mậu Dần"
            Label9.Text = "* Giờ Tốt : Sửu, Mẹo, Thìn, Ngọ, Mùi"
            Label10.Text = "* Tuổi Xung : Nhâm Thân, Giáp Thân"
            Label11.Text = "- Nên : Vào Đơn, Gả Cưới, Dựng Cột, Nhóm Bạn"
            Label12.Text = "- Kỵ  : Lãnh Ruộng, Đốt Lễ"
        End If
        ' Kỷ Mẹo follows Mậu Dần one step on in both cycles. Mẹo, fourth, plus six is Dậu,
        ' matching the Dậu ages in Label10.
        If TextBox3.Text = "12102007" Then
            'Thứ Sáu ngày  12-10-2007 (02 thang 9 nam 2007)
            Label8.Text = "THỨ SÁU " : Label7.Text = "Ngày 02/9/2007 ÂL    Ngày Kỷ Mẹo"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Tỵ, Ngọ, Mùi, Thân"
            Label10.Text = "* Tuổi Xung : Quý Dậu, Ất Dậu"
            Label11.Text = "- Nên : Dời Chỗ, Động Đất, Gác Dông"
            Label12.Text = "- Kỵ  : Lập khoáng, Đào Giếng"
        End If
        If TextBox3.Text = "13102007" Then
            'Thứ Bày  13-10-2007 (03 thang 9 nam 2007)
            Label8.Text = "THỨ BẢY " : Label7.Text = "Ngày 03/9/2007 ÂL    Ngày Canh Thìn"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Dần, Tỵ, Mùi, Hợi"
            Label10.Text = "* Tuổi Xung : Giáp Tuất, Mậu Tuất"
            Label11.Text = "- Nên : Cúng Tế"
            Label12.Text = "- Kỵ  : Gả Cưới, Xông Đất, Nhóm Bạn, Vào Đơn"
        End If
        If TextBox3.Text = "14102007" Then
            'Chủ Nhật ngày  14-10-2007 (04 thang 9 nam 2007)
            Label8.Text = "CHỦ NHẬT " : Label7.Text = "Ngày 04/9/2007 ÂL    Ngày Tân Tỵ"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Dần, Tỵ, Ngọ, Mùi, Tuất"
            Label10.Text = "* Tuổi Xung : Ất Hợi, Kỷ Hợi"
            Label11.Text = "- Nên : Hỏi Vợ, Dời Chỗ, Lập khoáng"
            Label12.Text = "- Kỵ  : Chôn cất, Đốt Lễ"
        End If
        If TextBox3.Text = "15102007" Then
            'Thứ Hai ngày  15-10-2007 (05 thang 9 nam 2007)
            Label8.Text = "THỨ HAI " : Label7.Text = "Ngày 05/9/2007 ÂL    Ngày Nhâm Ngọ"
            Label9.Text = "* Giờ Tốt : Sửu, Mẹo, Tỵ, Mùi, Hợi"
            Label10.Text = "* Tuổi Xung : Bính Tý, Canh Tý"
            Label11.Text = "- Nên : Cúng Tế, Vào Đơn"
            Label12.Text = "- Kỵ  : Mai Táng, Lợp Nhà"
        End If
        If TextBox3.Text = "16102007" Then
            'Thứ Ba ngày  16-10-2007 (06 thang 9 nam 2007)
            Label8.Text = "THỨ BA " : Label7.Text = "Ngày 06/9/2007 ÂL    Ngày Quý Mùi"
            Label9.Text = "* Giờ Tốt : Dần, Mẹo, Thìn, Tỵ"
            Label10.Text = "* Tuổi Xung : Đinh Sửu, Tân Sửu"
            Label11.Text = "- Nên : Chôn Cất, Dời Chỗ, Thâu Người"
            Label12.Text = "- Kỵ  : Kiện Thưa, Mở Cửa Hàng"
        End If
        ' Giáp Thân puts Thân, ninth, against Dần, third, the branch of both ages in Label10.
        If TextBox3.Text = "17102007" Then
            'Thứ Tư ngày  17-10-2007 (07 thang 9 nam 2007)
            Label8.Text = "THỨ TƯ " : Label7.Text = "Ngày 07/9/2007 ÂL    Ngày Giáp Thân"
            Label9.Text = "* Giờ Tốt : Sửu, Thìn, Tỵ, Mùi, Tuất"
            Label10.Text = "* Tuổi Xung : Mậu Dần, Bính Dần"
            Label11.Text = "- Nên : Vào Trường, Giải Trừ, Chữa Bệnh"
            Label12.Text = "- Kỵ  : Ra Hàng, Nhóm Bạn, Chôn Cất"
        End If
        If TextBox3.Text = "18102007" Then
            'Thứ Năm ngày  18-10-2007 (08 thang 9 nam 2007)
            Label8.Text = "THỨ NĂM " : Label7.Text = "Ngày 08/9/2007 ÂL    Ngày Ất Dậu"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Thân, Dậu"
            Label10.Text = "* Tuổi Xung : Kỷ Mẹo, Đinh Mẹo"
            Label11.Text = "- Nên : Cúng Tế"
            Label12.Text = "- Kỵ  : Gieo trồng, Nhóm Bạn"
        End If
        If TextBox3.Text = "19102007" Then
            'Thứ Sáu ngày  19-10-2007 (09 thang 9 nam 2007)
            Label8.Text = "THỨ SÁU " : Label7.Text = "Ngày 09/9/2007 ÂL    Ngày Bính Tuất"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Thân, Dậu, Hợi"
            Label10.Text = "* Tuổi Xung : Canh Thìn, Nhâm Thìn"
            Label11.Text = "- Nên : Cầu Phước, Cầu Tự, Vào Đơn"
            Label12.Text = "- Kỵ  : Chôn Cất, Sữa Bếp, Động Đất"
        End If
        ' Đinh Hợi follows Bính Tuất one step on. Hợi, twelfth, minus six is Tỵ, sixth, hence the
        ' Tỵ ages in Label10.
        If TextBox3.Text = "20102007" Then
            'Thứ Bày ngày 20-10-2007 (10 thang 9 nam 2007)
            Label8.Text = "THỨ BẢY " : Label7.Text = "Ngày 10/9/2007 ÂL    Ngày Đinh Hợi"
            Label9.Text = "* Giờ Tốt : Sửu, Thìn, Mẹo, Dậu, Tuất, Hợi"
            Label10.Text = "* Tuổi Xung : Tân Tỵ, Quý Tỵ"
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ"
            Label12.Text = "- Kỵ  : Chôn Cất, Động Đất"
        End If
        If TextBox3.Text = "21102007" Then
            'Chủ Nhật ngày  21-10-2007 (11 thang 9 nam 2007)
            Label8.Text = "CHỦ NHẬT " : Label7.Text = "Ngày 11/9/2007 ÂL    Ngày Mậu Tý"
            Label9.Text = "* Giờ Tốt : Tý, Mùi, Thân, Dậu"
            Label10.Text = "* Tuổi Xung : Nhâm Ngọ, Giáp Ngọ"
            Label11.Text = "- Nên : Cúng Tế, Cầu Phước"
            Label12.Text = "- Kỵ  : Lãnh Ruộng, Chôn Cất, Ở Xa Về"
        End If
        If TextBox3.Text = "22102007" Then
            'Thứ Hai ngày  22-10-2007 (12 thang 9 nam 2007)
            Label8.Text = "THỨ HAI " : Label7.Text = "Ngày 12/9/2007 ÂL    Ngày Kỷ Sửu"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Mẹo, Tỵ, Thân"
            Label10.Text = "* Tuổi Xung : Quý Mùi, Ất Mùi"
            Label11.Text = "- Nên : Cúng Tế, Cầu Phước"
            Label12.Text = "- Kỵ  : Lậo Khoáng, Ra Hàng"
        End If
        If TextBox3.Text = "23102007" Then
            'Thứ Ba ngày  23-10-2007 (13 thang 9 nam 2007)
            Label8.Text = "THỨ BA " : Label7.Text = "Ngày 13/9/2007 ÂL    Ngày Canh Dần"
            Label9.Text = "* Giờ Tốt : Sửu, Thìn, Ngọ"
            Label10.Text = "* Tuổi Xung : Giáp Thân, Mậu Thân"
            Label11.Text = "- Nên : Gác Dông, Sữa Đường"
            Label12.Text = "- Kỵ  : Cúng Tế, Kết Hôn, Gả Cưới"
        End If
        If TextBox3.Text = "24102007" Then
            'Thứ Tư ngày  24-10-2007 (14 thang 9 nam 2007)
            Label8.Text = "THỨ TƯ " : Label7.Text = "Ngày 14/9/2007 ÂL    Ngày Tân Mẹo"
            Label9.Text = "* Giờ Tốt : Dần, Mẹo, Tỵ, Hợi"
            Label10.Text = "* Tuổi Xung : Ất Dậu, Kỷ Dậu"
            Label11.Text = "- Nên : Nhóm Bạn, Lập Khoáng, Dời Chỗ"
            Label12.Text = "- Kỵ  : Mở Cử Hàng, Đào Giếng"
        End If
        ' The October offset places the fifteenth of lunar month 9 here: 25 - 10 = 15.
        If TextBox3.Text = "25102007" Then
            ' Thứ Năm ngày  25-10-2007 (15 thang 9 nam 2007)
            Label8.Text = "THỨ NĂM " : Label7.Text = "Ngày 15/9/2007 ÂL    Ngày Nhâm Thìn"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Mẹo, Thìn, Tỵ, Dậu, Hợi"
            Label10.Text = "* Tuổi Xung : Bính Tuất, Giáp Tuất"
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ, Chữa Bệnh"
            Label12.Text = "- Kỵ  : Vào Đơn, Gả Cưới, Đi xa, Nhóm Bạn"
        End If
        If TextBox3.Text = "26102007" Then
            'Thứ Sáu ngày  26-10-2007 (16 thang 9 nam 2007)
            Label8.Text = "THỨ SÁU " : Label7.Text = "Ngày 16/9/2007 ÂL    Ngày Quí Tỵ"
            Label9.Text = "* Giờ Tốt : Mẹo, Thìn, Tỵ"
            Label10.Text = "* Tuổi Xung : Đinh Hợi, Ất Hợi"
            Label11.Text = "- Nên : Cúng Tế, Vào Đơn"
            Label12.Text = "- Kỵ  : Kết Hôn, Mai Táng, Kiện Thưa"
        End If
        If TextBox3.Text = "27102007" Then
            'Thứ Bày ngày  27-10-2007 (17 thang 9 nam 2007)
            Label8.Text = "THỨ BẢY " : Label7.Text = "Ngày 17/9/2007 ÂL    Ngày Giáp Ngọ"
            Label9.Text = "* Giờ Tốt : Sửu, Dần, Mẹo, Mùi, Dậu"
            Label10.Text = "* Tuổi Xung : Mậu Tý, Nhâm Tý"
            Label11.Text = "- Nên : Cúng Tế"
            Label12.Text = "- Kỵ  : Chôn Cất"
        End If
        If TextBox3.Text = "28102007" Then
            'Chủ Nhật ngày  28-10-2007 (18 thang 9 nam 2007)
            Label8.Text = "CHỦ NHẬT " : Label7.Text = "Ngày 18/9/2007 ÂL    Ngày Ất Mùi"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Mẹo, Thân, Tuất, Hợi"
            Label10.Text = "* Tuổi Xung : Ký Sửu, Quý Sửu"
            Label11.Text = "- Nên : Cúng Tế, Cầu Phước"
            Label12.Text = "- Kỵ  : Chôn Cất, Mở Kho, Gieo Trồng"
        End If
        If TextBox3.Text = "29102007" Then
            'Thứ Hai ngày  29-10-2007 (19 thang 9 nam 2007)
            Label8.Text = "THỨ HAI " : Label7.Text = "Ngày 19/9/2007 ÂL    Ngày Bính Thân"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Mùi, Dậu, Tuất, Hợi"
            Label10.Text = "* Tuổi Xung : Canh Dần, Nhâm Dần"
            Label11.Text = "- Nên : Khai Trương, Kết Hôn, Động Dất, Xây Cất"
            Label12.Text = "- Kỵ  : Nhóm Bạn, Sữa Bếp"
        End If
        If TextBox3.Text = "30102007" Then
            'Thứ Ba ngày  30-10-2007 (20 thang 9 nam 2007)
            Label8.Text = "THỨ BA " : Label7.Text = "Ngày 20/9/2007 ÂL    Ngày Đinh Dậu"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Ngọ, Mùi, Dậu, Hợi"
            Label10.Text = "* Tuổi Xung : Tân Mẹo, Quý Mẹo"
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ, Nhóm Bạn"
            Label12.Text = "- Kỵ  : Lập Khoáng, Động Đất"
        End If
        ' This is the last October key, with lunar day 21 = 31 - 10. In November the offset
        ' becomes plus 21 because the lunar month continues across the Gregorian month end, so the
        ' next key gives 1 + 21 = 22.
        If TextBox3.Text = "31102007" Then
            'Thứ Tư ngày  31-10-2007 (21 thang 9 nam 2007)
            Label8.Text = "THỨ TƯ " : Label7.Text = "Ngày 21/9/2007 ÂL    Ngày Mậu Tuất"
            Label9.Text = "* Giờ Tốt : Sửu, Mẹo, Ngọ, Mùi, Thân"
            Label10.Text = "* Tuổi Xung : Nhâm Thìn, Bính Thìn"
            Label11.Text = "- Nên : Lập Khoáng, Mua Bán"
            Label12.Text = "- Kỵ  : Lãnh Ruộng, Động Đất"
        End If
        ' Kỷ Hợi clashes with Tỵ ages because Hợi, twelfth, minus six is Tỵ, sixth.
        If TextBox3.Text = "01112007" Then
            'Thứ Năm ngày  01-11-2007 (22 thang 9 nam 2007)
            Label8.Text = "THỨ NĂM " : Label7.Text = "Ngày 22/9/2007 ÂL    Ngày Kỷ Hợi"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Mẹo, Ngọ, Mùi, Thân, Tuất"
            Label10.Text = "* Tuổi Xung : Quý Tỵ, Định Tỵ"
            Label11.Text = "- Nên : Cầu Phước, Cầu Nguyện"
            Label12.Text = "- Kỵ  : Đi Xa, Nhóm Bạn, Chôn Cất"
        End If
        If TextBox3.Text = "02112007" Then
            'Thứ Sáu ngày  02-11-2007 (23 thang 9 nam 2007)
            Label8.Text = "THỨ SÁU " : Label7.Text = "Ngày 23/9/2007 ÂL    Ngày Canh Tý"
            Label9.Text = "* Giờ Tốt : Sửu, Mùi, Thân, Dậu"
            Label10.Text = "* Tuổi Xung : Giáp Ngọ, Bính Ngọ"
            Label11.Text = "- Nên : Vào Đơn, Dời Chỗ, Chăn Nuôi"
            Label12.Text = "- Kỵ  : Khởi Công, Ở Xa Về"
        End If
        If TextBox3.Text = "03112007" Then
            'Thứ Bày ngày  03-11-2007 (24 thang 9 nam 2007)
            Label8.Text = "THỨ BẢY " : Label7.Text = "Ngày 24/9/2007 ÂL    Ngày Tân Sửu"
            Label9.Text = "* Giờ Tốt : Sửu, Dần, Mẹo, Tỵ, Ngọ"
            Label10.Text = "* Tuổi Xung : Ất Mùi, Đinh Mùi"
            Label11.Text = "- Nên : Cầu Phước, Cúng Tế"
            Label12.Text = "- Kỵ  : Nhóm Bạn, Vào Trường"
        End If
        If TextBox3.Text = "04112007" Then
            'Chủ Nhật ngày  04-11-2007 (25 thang 9 nam 2007)
            Label8.Text = "CHỦ NHẬT " : Label7.Text = "Ngày 25/9/2007 ÂL    Ngày Nhâm Dần"
            Label9.Text = "* Giờ Tốt : Sửu, Mẹo, Thìn, Tỵ, Ngọ, Mùi"
            Label10.Text = "* Tuổi Xung : Bính Thân, Canh Thân"
            Label11.Text = "- Nên : Gác Dông, Động Đất, Xây Cất"
            Label12.Text = "- Kỵ  : Cúng Tế, Vét Đường, Gieo Trồng"
        End If
        If TextBox3.Text = "05112007" Then
            'Thứ Hai ngày  05-11-2007 (26 thang 9 nam 2007)
            Label8.Text = "THỨ HAI " : Label7.Text = "Ngày 26/9/2007 ÂL    Ngày Quý Mẹo"
            Label9.Text = "* Giờ Tốt : Dần, Mẹo, Tỵ, Ngọ"
            Label10.Text = "* Tuổi Xung : Đinh Dậu, Tân Dậu"
            Label11.Text = "- Nên : Nhóm Bạn, Gác Dông, Gả Cưới"
            Label12.Text = "- Kỵ  : Kiện Thưa, Đào Giếng"
        End If
        If TextBox3.Text = "06112007" Then
            'Thứ Ba ngày  06-11-2007 (27 thang 9 nam 2007)
            Label8.Text = "THỨ BA " : Label7.Text = "Ngày 27/9/2007 ÂL    Ngày Giáp Thìn"
            Label9.Text = "* Giờ Tốt : Tỷ, Sửu, Mùi, Dậu, Hợi"
            Label10.Text = "* Tuổi Xung : Mậu Tuất, Canh Tuất"
            Label11.Text = "- Nên : Cúng Tế, Cầu Nguyện"
            Label12.Text = "- Kỵ  : Xây Cất, Gả Cưới"
        End If
        If TextBox3.Text = "07112007" Then
            'Thứ Tư ngày  07-11-2007 (28 thang 9 nam 2007)
            Label8.Text = "THỨ TƯ " : Label7.Text = "Ngày 28/9/2007 ÂL    Ngày Ất Tỵ"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Thìn, Tuất"
            Label10.Text = "* Tuổi Xung : Kỷ Hợi, Tân Hợi"
            Label11.Text = "- Nên : Cúng Tế, Dỡ Nhà, Giải Trừ"
            Label12.Text = "- Kỵ  : Chôn Cất, Gả Cưới"
        End If
        If TextBox3.Text = "08112007" Then
            'Thứ Năm ngày  08-11-2007 (29 thang 9 nam 2007)
            Label8.Text = "THỨ NĂM " : Label7.Text = "Ngày 29/9/2007 ÂL    Ngày Bính Ngọ"
            Label9.Text = "* Giờ Tốt : Thân, Dậu, Hợi"
            Label10.Text = "* Tuổi Xung : Canh Tý, Mậu Tý"
            Label11.Text = "- Nên : Nhóm Bạn, Giải Trừ, Động Đất, Chăn Nuôi"
            Label12.Text = "- Kỵ  : "
        End If
        ' Đinh Mùi returns 60 days after 10092007: 20 remaining September days, 31 in October and
        ' 9 in November. Label10 repeats Tân Sửu, Kỷ Sửu exactly, while Label9, Label11 and
        ' Label12 differ from that block, so only the clash ages follow the day name.
        If TextBox3.Text = "09112007" Then
            'Thứ Sáu ngày  09-11-2007 (30 thang 9 nam 2007)
            Label8.Text = "THỨ SÁU " : Label7.Text = "Ngày 30/9/2007 ÂL    Ngày Đinh Mùi"
            Label9.Text = "* Giờ Tốt : Tý, Ngọ, Thân, Dậu, Tuất, Hợi"
            Label10.Text = "* Tuổi Xung : Tân Sửu, Kỷ Sửu"
            Label11.Text = "- Nên : Cầu Phước, Cầu Tự, Trồng Trọt"
            Label12.Text = "- Kỵ  : Mở Kho, Đốt Lễ"
        End If
        ' Lunar month 9 ended at 30 in the block above, and month 10 begins here. Label7 now
        ' carries a two-digit lunar month, making the literal one character longer than before.
        If TextBox3.Text = "10112007" Then
            'Thứ Bày ngày  10-11-2007 (01 thang 10 nam 2007)
            Label8.Text = "THỨ BẢY " : Label7.Text = "Ngày 01/10/2007 ÂL    Ngày Mậu Thân"
            Label9.Text = "* Giờ Tốt : Sửu, Mẹo, Thìn, Tỵ, Mùi"
            Label10.Text = "* Tuổi Xung : Nhâm Dần, Giáp Dần"
            Label11.Text = "- Nên : Thâu Người, Mở Cửa Hàng"
            Label12.Text = "- Kỵ  : Xây Cất, Gả Cưới, Đi Xa"
        End If
        ' Kỷ Dậu returns sixty days after 12092007 and lists the same Quý Mẹo, Ất Mẹo pair in
        ' Label10 as that block.
        If TextBox3.Text = "11112007" Then
            'Chủ Nhật ngày 11-11-2007 (02 thang 10 nam 2007 )
            Label8.Text = "CHỦ NHẬT " : Label7.Text = "Ngày 02/10/2007 ÂL    Ngày Kỷ Dậu"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Mẹo, Ngọ, Mùi, Thân"
            Label10.Text = "* Tuổi Xung : Quý Mẹo, Ất Mẹo"
            Label11.Text = "- Nên : Cúng Tế, Vào trường"
            Label12.Text = "- Kỵ  : Bãi Giai Kèo, Nhóm Bạn"
        End If
        If TextBox3.Text = "12112007" Then
            'Thứ Hai ngày  12-11-2007 (03 thang 10 nam 2007)
            Label8.Text = "THỨ HAI " : Label7.Text = "Ngày 03/10/2007 ÂL    Ngày Canh Tuất"
            Label9.Text = "* Giờ Tốt : Sửu, Tỵ, Mùi, Ngọ, Thân, Hợi"
            Label10.Text = "* Tuổi Xung : Giáp Thìn, Mậu Thìn"
            Label11.Text = "- Nên : Chữa Bệnh, Nhóm Bạn, Vào Đơn"
            Label12.Text = "- Kỵ  : Đi Xa, Mở Cửa Hàng, Chôn Cất"
        End If
        If TextBox3.Text = "13112007" Then
            'Thứ Ba ngày  13-11-2007 (04 thang 10 nam 2007)
            Label8.Text = "THỨ BA " : Label7.Text = "Ngày 04/10/2007 ÂL    Ngày Tân Hợi"
            Label9.Text = "* Giờ Tốt : Sửu, Ngọ, Mùi"
            Label10.Text = "* Tuổi Xung : Ất Tỵ, Kỷ Tỵ"
            Label11.Text = "- Nên : Lập Khoáng, Gác Dông, Dựng Cột"
            Label12.Text = "- Kỵ  : Gả Cưới, Mai Táng"
        End If
        If TextBox3.Text = "14112007" Then
            'Thứ Tư ngày  14-11-2007 (05 thang 10 nam 2007)
            Label8.Text = "THỨ TƯ " : Label7.Text = "Ngày 05/10/2007 ÂL    Ngày Nhâm Tý"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Mẹo, Tỵ, Dậu, Hợi"
            Label10.Text = "* Tuổi Xung : Bính Ngọ, Canh Ngọ"
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ, Dời Chỗ"
            Label12.Text = "- Kỵ  : Vét Đường, Chôn Cất"
        End If
        ' This block continues directly from the Nhâm Tý block above. Lunar day 05 becomes 06, the
        ' name steps to Quý Sửu, and Label8 moves from THỨ TƯ to THỨ NĂM.
        If TextBox3.Text = "15112007" Then
            Label8.Text = "THỨ NĂM " : Label7.Text = "Ngày 06/10/2007 ÂL    Ngày Quý Sửu"
            Label9.Text = "* Giờ Tốt : Tý, Mẹo, Thìn, Tỵ, Thân"
            Label10.Text = "* Tuổi Xung : Đinh Mùi, Tân Mùi"
            Label11.Text = "- Nên : Cúng Tế, Cầu Nguyện"
            Label12.Text = "- Kỵ  : Mở Kho, Ra Hàng"
        End If
        ' Giáp Dần follows Quý Sửu one step on in both cycles. It falls sixty days after 17092007,
        ' whose Giáp Dần block lists the same Mậu Thân, Bính Thân pair in Label10.
        If TextBox3.Text = "16112007" Then
            Label8.Text = "THỨ SÁU " : Label7.Text = "Ngày 07/10/2007 ÂL    Ngày Giáp Dần"
            Label9.Text = "* Giờ Tốt : Sửu, Dần, Thìn, Mùi, Tuất"
            Label10.Text = "* Tuổi Xung : Mậu Thân, Bính Thân"
            Label11.Text = "- Nên : Cầu Phước, Cầu Tự"
            Label12.Text = "- Kỵ  : Cúng Tế, Chôn Cất, Kiện Thưa"
        End If
        ' Lunar month 10 began on 10112007, so November lunar days equal the Gregorian day minus
        ' 9. Here that gives 17 - 9 = 8.
        If TextBox3.Text = "17112007" Then
            'Thứ Bày ngày  17-11-2007 (08 thang 10 nam 2007)
            Label8.Text = "THỨ BẢY " : Label7.Text = "Ngày 08/10/2007 ÂL    Ngày Ất Mẹo"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Mẹo, Thân"
            Label10.Text = "* Tuổi Xung : Kỷ Dậu, Đinh Dậu"
            Label11.Text = "- Nên : Xây Dựng, Mở Cửa Hàng, Kết Hôn"
            Label12.Text = "- Kỵ  : Gieo Trồng, Chăn Nuôi"
        End If
        If TextBox3.Text = "18112007" Then
            'Chủ Nhật ngày 18-11-2007 (09 thang 10 nam 2007)
            Label8.Text = "CHỦ NHẬT " : Label7.Text = "Ngày 09/10/2007 ÂL    Ngày Bính Thìn"
            Label9.Text = "* Giờ Tốt : Dần, Tỵ, Thân, Dậu, Hợi"
            Label10.Text = "* Tuổi Xung : Canh Tuất, Nhâm Tuất"
            Label11.Text = "- Nên : Cúng Tế, Cầu Nguyện"
            Label12.Text = "- Kỵ  : Sữa Bếp, Động Đất"
        End If
        If TextBox3.Text = "19112007" Then
            'Thứ Hai ngày  19-11-2007 (10 thang 10 nam 2007)
            Label8.Text = "THỨ HAI " : Label7.Text = "Ngày 10/10/2007 ÂL    Ngày Đinh Tỵ"
            Label9.Text = "* Giờ Tốt : Thìn, Ngọ, Mùi, Dậu"
            Label10.Text = "* Tuổi Xung : Tân Hợi, Quý Hợi"
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ"
            Label12.Text = "- Kỵ  : Gả Cưới, Chôn Cất"
        End If
        If TextBox3.Text = "20112007" Then
            'Thứ Ba ngày  20-11-2007 (11 thang 10 nam 2007)
            Label8.Text = "THỨ BA " : Label7.Text = "Ngày 11/10/2007 ÂL    Ngày Mậu Ngọ"
            Label9.Text = "* Giờ Tốt : Sửu, Mẹo, Tỵ, Mùi, Thân, Dậu"
            Label10.Text = "* Tuổi Xung : Nhâm Tý, Giáp Tý"
            Label11.Text = "- Nên : Cúng Tế, Cầu Phước, Vào Đơn"
            Label12.Text = "- Kỵ  : Đặt Máy, Nhóm Bạn"
        End If
        If TextBox3.Text = "21112007" Then
            'Thứ Tư ngày  21-11-2007 (12 thang 10 nam 2007)
            Label8.Text = "THỨ TƯ " : Label7.Text = "Ngày 12/10/2007 ÂL    Ngày Kỷ Mùi"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Mẹo, Tỵ, Ngọ, Mùi, Tuất"
            Label10.Text = "* Tuổi Xung : Quý Sửu, Ất Sửu"
            Label11.Text = "- Nên : Dời Chỗ, Vào Đơn, Giải Trừ, Chữa Bệnh"
            Label12.Text = "- Kỵ  : Xây Dựng, Kết Hôn, Nhóm Bạn"
        End If
        If TextBox3.Text = "22112007" Then
            'Thứ Năm ngày  22-11-2007 (13 thang 10 nam 2007)
            Label8.Text = "THỨ NĂM " : Label7.Text = "Ngày 13/10/2007 ÂL    Ngày Canh Thân"
            Label9.Text = "* Giờ Tốt : Sửu, Mẹo, Thìn, Tỵ, Mùi, Thân"
            Label10.Text = "* Tuổi Xung : Giáp Dần, Mậu Dần"
            Label11.Text = "- Nên : Cúng Tế, Cầu Nguyện"
            Label12.Text = "- Kỵ  : Lãnh Ruộng, Lợp Nhà, Mai Táng"
        End If
        If TextBox3.Text = "23112007" Then
            'Thứ Sáu ngày  23-11-2007 (14 thang 10 nam 2007)
            Label8.Text = "THỨ SÁU " : Label7.Text = "Ngày 14/10/2007 ÂL    Ngày Tân Dậu"
            Label9.Text = "* Giờ Tốt : Dần, Tỵ, Ngọ, Mùi"
            Label10.Text = "* Tuổi Xung : Ất Mẹo, Kỷ Mẹo"
            Label11.Text = "- Nên : Vào Trường, Giải Trừ, Vào Đơn"
            Label12.Text = "- Kỵ  : Mai Táng, Nhóm Bạn, Xây Dựng"
        End If
        ' With the November offset, the fifteenth of lunar month 10 lands here: 24 - 9 = 15.
        If TextBox3.Text = "24112007" Then
            'Thứ Bày ngày  24-11-2007 (15 thang 10 nam 2007)
            Label8.Text = "THỨ BẢY " : Label7.Text = "Ngày 15/10/2007 ÂL    Ngày Nhâm Tuất"
            Label9.Text = "* Giờ Tốt : Sửu, Tỵ, Ngọ, Hợi"
            Label10.Text = "* Tuổi Xung : Bính Thìn, Giáp Thìn"
            Label11.Text = "- Nên : Cúng Tế"
            Label12.Text = "- Kỵ  : Vét Đường, Chôn Cất"
        End If
        If TextBox3.Text = "25112007" Then
            'Chủ Nhật ngày  25-11-2007 (16 thang 10 nam 2007)
            Label8.Text = "CHỦ NHẬT " : Label7.Text = "Ngày 16/10/2007 ÂL    Ngày Quý Hợi"
            Label9.Text = "* Giờ Tốt : Mẹo, Thìn, Ngọ"
            Label10.Text = "* Tuổi Xung : Đinh Tỵ, Ất Tỵ"
            Label11.Text = "- Nên : Cúng Tế, Cầu Phước"
            Label12.Text = "- Kỵ  : Chôn Cất, Kết Hôn"
        End If
        If TextBox3.Text = "26112007" Then
            'Thứ Hai ngày  26-11-2007 (17 thang 10 nam 2007)
            Label8.Text = "THỨ HAI " : Label7.Text = "Ngày 17/10/2007 ÂL    Ngày Giáp Tý"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Dần, Thìn, Thân"
            Label10.Text = "* Tuổi Xung : Mậu Ngọ, Nhâm Ngọ"
            Label11.Text = "- Nên : Lập Khoáng, Gả Cưới, Chôn Cất"
            Label12.Text = "- Kỵ  : Mở Kho, Ra Hàng"
        End If
        If TextBox3.Text = "27112007" Then
            'Thứ Ba ngày  27-11-2007 (18 thang 10 nam 2007)
            Label8.Text = "THỨ BA " : Label7.Text = "Ngày 18/10/2007 ÂL    Ngày Ất Sửu"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Dần, Mẹo, Thân "
            Label10.Text = "* Tuổi Xung : Kỷ Mùi, Quý Mùi"
            Label11.Text = "- Nên : Vào Đơn, Nhóm Bạn"
            Label12.Text = "- Kỵ  : Ở Xa Về, Chôn Cất"
        End If
        If TextBox3.Text = "28112007" Then
            'Thứ Tư ngày  28-11-2007 (19 thang 10 nam 2007)
            Label8.Text = "THỨ TƯ " : Label7.Text = "Ngày 19/10/2007 ÂL    Ngày Bính Dần"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Ngọ, Mùi, Dậu, Hợi"
            Label10.Text = "* Tuổi Xung : Canh Thân, Nhâm Thân"
            Label11.Text = "- Nên : Sữa Đường"
            Label12.Text = "- Kỵ  : Cúng Tế, Sữa Bếp"
        End If
        If TextBox3.Text = "29112007" Then
            'Thứ Năm ngày  29-11-2007 (20 thang 10 nam 2007)
            Label8.Text = "THỨ NĂM " : Label7.Text = "Ngày 20/10/2007 ÂL    Ngày Đinh Mẹo"
            Label9.Text = "* Giờ Tốt : Ngọ, Mùi, Hợi"
            Label10.Text = "* Tuổi Xung : Tân Dậu, Quý Dậu"
            Label11.Text = "- Nên : Kết Hôn, Mở Cửa Hàng, Dời Chỗ, Lập Khoáng"
            Label12.Text = "- Kỵ  : Gieo Trồng, Đào Giếng"
        End If
        If TextBox3.Text = "30112007" Then
            'Thứ Sáu ngày  30-11-2007 (21 thang 10 nam 2007)
            Label8.Text = "THỨ SÁU " : Label7.Text = "Ngày 21/10/2007 ÂL    Ngày Mậu Thìn"
            Label9.Text = "* Giờ Tốt : Sửu, Thìn, Tỵ, Mùi, Thân"
            Label10.Text = "* Tuổi Xung : Nhâm Tuất, Bính Tuất"
            Label11.Text = "- Nên : Lập Kế Ước, Dời Chỗ, Giải Trừ"
            Label12.Text = "- Kỵ  : Lãnh Ruộng, Động Đất"
        End If
        ' The lunar day carries on from 21 to 22 while the key's day restarts at 01. Until month
        ' 10 ends, the December lunar day is therefore the Gregorian day plus 21.
        If TextBox3.Text = "01122007" Then
            'Thứ Bày ngày  01-12-2007 (22 thang 10 nam 2007)
            Label8.Text = "THỨ BẢY " : Label7.Text = "Ngày 22/10/2007 ÂL    Ngày Kỷ Tỵ"
            Label9.Text = "* Giờ Tốt : Tý, Thìn, Ngọ, Mùi"
            Label10.Text = "* Tuổi Xung : Quý Hợi, Đinh Hợi"
            Label11.Text = "- Nên : Cúng Tế, Dỡ Nhà, Phá Tường"
            Label12.Text = "- Kỵ  : Gả Cưới, Chôn Cất"
        End If
        If TextBox3.Text = "02122007" Then
            'Chủ Nhật ngày  02-12-2007 (23 thang 10 nam 2007)
            Label8.Text = "CHỦ NHẬT " : Label7.Text = "Ngày 23/10/2007 ÂL    Ngày Canh Ngọ"
            Label9.Text = "* Giờ Tốt : Sửu, Dần, Mẹo, Ngọ, Thân"
            Label10.Text = "* Tuổi Xung : Giáp Tý, Bính Tý"
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ, Cầu Nguyện"
            Label12.Text = "- Kỵ  : Lợp Nhà, Cấp Giàn"
        End If
        If TextBox3.Text = "03122007" Then
            'Thứ Hai ngày  03-12-2007 (24 thang 10 nam 2007)
            Label8.Text = "THỨ HAI " : Label7.Text = "Ngày 24/10/2007 ÂL    Ngày Tân Mùi"
            Label9.Text = "* Giờ Tốt : Dần, Mẹo, Tỵ, Ngọ, Thân"
            Label10.Text = "* Tuổi Xung : Ất Sửu, Đinh Sửu"
            Label11.Text = "- Nên : Giải Trừ, Chữa Bệnh"
            Label12.Text = "- Kỵ  : Xây Cất, Gả Cưới, Đi Xa Nhóm Bạn"
        End If
        If TextBox3.Text = "04122007" Then
            'Thứ Ba ngày  04-12-2007 (25 thang 10 nam 2007)
            Label8.Text = "THỨ BA " : Label7.Text = "Ngày 25/10/2007 ÂL    Ngày Nhâm Thân"
            Label9.Text = "* Giờ Tốt : Tỷ, Sửu, Mẹo, Thìn, Tỵ, Mùi"
            Label10.Text = "* Tuổi Xung : Bính Dần, Canh Dần"
            Label11.Text = "- Nên : Dựng Cột, Gác Dông, Lập Khoáng"
            Label12.Text = "- Kỵ  : Vét Đường, Nhóm Bạn, Động Đất"
        End If
        If TextBox3.Text = "05122007" Then
            'Thứ Tư ngày  05-12-2007 (26 thang 10 nam 2007)
            Label8.Text = "THỨ TƯ " : Label7.Text = "Ngày 26/10/2007 ÂL    Ngày Quý Dậu"
            Label9.Text = "* Giờ Tốt : Dần, Thìn, Tỵ, Ngọ"
            Label10.Text = "* Tuổi Xung : Đinh Mẹo, Tân Mẹo"
            Label11.Text = "- Nên : Cúng Tế, Cầu Phước"
            Label12.Text = "- Kỵ  : Kiện Thưa, Nhóm Bạn, Chôn Cất, Gả Cưới"
        End If
        If TextBox3.Text = "06122007" Then
            'Thứ Năm ngày  06-12-2007 (27 thang 10 nam 2007)
            Label8.Text = "THỨ NĂM " : Label7.Text = "Ngày 27/10/2007 ÂL    Ngày Giấp Tuất"
            Label9.Text = "* Giờ Tốt : Sửu, Dần, Tỵ, Mùi, Hợi"
            Label10.Text = "* Tuổi Xung : Mậu Thìn, Canh Thìn"
            Label11.Text = "- Nên : Cúng Tế, Cầu Nguyện, Nhóm Bạn, Vào Trường"
            Label12.Text = "- Kỵ  : Kiện Thưa, Đi Xa, Chôn Cất"
        End If
        If TextBox3.Text = "07122007" Then
            'Thứ Sáu ngày  07-12-2007 (28 thang 10 nam 2007)
            Label8.Text = "THỨ SÁU " : Label7.Text = "Ngày 28/10/2007 ÂL    Ngày Ất Hợi"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Mẹo, Thìn, Thân"
            Label10.Text = "* Tuổi Xung : Kỷ Tỵ, Tân Tỵ"
            Label11.Text = "- Nên : Cúng Tế, Cầu Phước"
            Label12.Text = "- Kỵ  : Gả Cưới, Chôn Cất, Gieo Trồng"
        End If
        If TextBox3.Text = "08122007" Then
            'Thứ Bày ngày  08-12-2007 (29 thang 10 nam 2007)
            Label8.Text = "THỨ BẢY " : Label7.Text = "Ngày 29/10/2007 ÂL    Ngày Bính Tý"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Dậu, Hợi"
            Label10.Text = "* Tuổi Xung : Canh Ngọ, Mậu Ngọ"
            Label11.Text = "- Nên : Chôn Cất, Lập Khoáng, Dời Chỗ, Thâu Người"
            Label12.Text = "- Kỵ  : Động Đất, Sữa Bếp"
        End If
        ' Lunar month 10 ends at 30 here, since 9 + 21 = 30.
        If TextBox3.Text = "09122007" Then
            'Chủ Nhật ngày  09-12-2007 (30 thang 10 nam 2007)
            Label8.Text = "CHỦ NHẬT " : Label7.Text = "Ngày 30/10/2007 ÂL    Ngày Đinh Sửu"
            Label9.Text = "* Giờ Tốt : Tý, Dậu, Hợi"
            Label10.Text = "* Tuổi Xung : Tân Mùi, Kỷ Mùi"
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ"
            Label12.Text = "- Kỵ  : Gả Cưới, Mai Táng"
        End If
        ' Month 11 opens 30 days after month 10 opened on 10112007. From here December lunar days
        ' equal the Gregorian day minus 9, giving 31 - 9 = 22 on the last December key.
        If TextBox3.Text = "10122007" Then
            'Thứ Hai ngày  10-12-2007 (01 thang 11 nam 2007)
            Label8.Text = "THỨ HAI " : Label7.Text = "Ngày 01/11/2007 ÂL    Ngày Mậu Dần"
            Label9.Text = "* Giờ Tốt : Sửu, Mẹo, Thìn, Ngọ, Mùi"
            Label10.Text = "* Tuổi Xung : Nhâm Thân, Giáp Thân"
            Label11.Text = "- Nên : Dựng Cột, Gác Dông"
            Label12.Text = "- Kỵ  : Bãi Giao Kèo, Đào Giếng, Mai Táng, Cúng Tế"
        End If
        If TextBox3.Text = "11122007" Then
            'Thứ Ba ngày 11-12-2007 (02 thang 11 nam 2007)
            Label8.Text = "THỨ BA " : Label7.Text = "Ngày 02/11/2007 ÂL    Ngày Kỷ Mẹo"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Mẹo, Ngọ, Mùi, Thân"
            Label10.Text = "* Tuổi Xung : Quý Dậu, Ất Dậu"
            Label11.Text = "- Nên : Kết Hôn, Xây Dựng"
            Label12.Text = "- Kỵ  : Lập Khoáng, Động Đất"
        End If
        If TextBox3.Text = "12122007" Then
            'Thứ Tư ngày  12-12-2007 (03 thang 11 nam 2007)
            Label8.Text = "THỨ TƯ " : Label7.Text = "Ngày 03/11/2007 ÂL    Ngày Canh Thìn"
            Label9.Text = "* Giờ Tốt : Sửu, Dần, Tỵ, Mùi, Hợi"
            Label10.Text = "* Tuổi Xung : Giáp Tuất, Mậu Tuất"
            Label11.Text = "- Nên : Dời Chỗ, Nhóm Bạn"
            Label12.Text = "- Kỵ  : Chôn Cất"
        End If
        If TextBox3.Text = "13122007" Then
            'Thứ Năm ngày  13-12-2007 (04 thang 11 nam 2007)
            Label8.Text = "THỨ NĂM " : Label7.Text = "Ngày 04/11/2007 ÂL    Ngày Tân Tỵ"
            Label9.Text = "* Giờ Tốt : Sửu, Dần, Tỵ, Ngọ, Mùi, Tuất"
            Label10.Text = "* Tuổi Xung : Ất Hợi, Kỷ Hợi"
            Label11.Text = "- Nên : Cúng Tế, Cầu Nguyện"
            Label12.Text = "- Kỵ  : Mai Táng, Đi xa, Chôn Cất, Gả Cưới"
        End If
        If TextBox3.Text = "14122007" Then
            'Thứ Sáu ngày  14-12-2007 (05 thang 11 nam 2007)
            Label8.Text = "THỨ SÁU " : Label7.Text = "Ngày 05/11/2007 ÂL    Ngày Nhâm Ngọ"
            Label9.Text = "* Giờ Tốt : Sửu, Mẹo, Tỵ, Mùi, Hợi"
            Label10.Text = "* Tuổi Xung : Bính Tý, Canh Tý"
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ"
            Label12.Text = "- Kỵ  : Vét Đường, Lợp Nhà, Cất Giàn"
        End If
        If TextBox3.Text = "15122007" Then
            'Thứ Bày ngày  15-12-2007 (06 thang 11 nam 2007)
            Label8.Text = "THỨ BẢY " : Label7.Text = "Ngày 06/11/2007 ÂL    Ngày Quy Mùi"
            Label9.Text = "* Giờ Tốt : Dần, Mẹo, Thìn, Tỵ"
            Label10.Text = "* Tuổi Xung : Đinh Sửu, Tân Sửu"
            Label11.Text = "- Nên : Lập Khoáng, Kết Hôn, Dời Chỗ"
            Label12.Text = "- Kỵ  : Kiên Thưa, Chôn Cất"
        End If
        If TextBox3.Text = "16122007" Then
            'Chủ Nhật ngày  16-12-2007 (07 thang 11 nam 2007)
            Label8.Text = "CHỦ NHẬT " : Label7.Text = "Ngày 07/11/2007 ÂL    Ngày Giáp Thân"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Thìn, Tỵ, Mùi, Tuất"
            Label10.Text = "* Tuổi Xung : Mậu Dần, Bính Dần"
            Label11.Text = "- Nên : Cúng Tế, Cầu Phước"
            Label12.Text = "- Kỵ  : Mở Cửa, Ra Hàng"
        End If
        If TextBox3.Text = "17122007" Then
            'Thứ Hai ngày  17-12-2007 (08 thang 11 nam 2007)
            Label8.Text = "THỨ HAI " : Label7.Text = "Ngày 08/11/2007 ÂL    Ngày Ất Dậu"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Thìn, Dậu"
            Label10.Text = "* Tuổi Xung : Kỷ Mẹo, Định Mẹo"
            Label11.Text = "- Nên : Mở Cửa Hàng, Thâu Người, Mua Bán, Chôn Cất"
            Label12.Text = "- Kỵ  : Gieo Trồng, Nhóm Bạn"
        End If
        If TextBox3.Text = "18122007" Then
            'Thứ Ba ngày  18-12-2007 (09 thang 11 nam 2007)
            Label8.Text = "THỨ BA " : Label7.Text = "Ngày 09/11/2007 ÂL    Ngày Bính Tuất"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Thân, Dậu, Hợi"
            Label10.Text = "* Tuổi Xung : Canh Thìn, Nhâm Thìn"
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ, Chữa Bệnh"
            Label12.Text = "- Kỵ  : Vào Đời, Gả Cưới, Nhóm Bạn, Chôn Cất"
        End If
        If TextBox3.Text = "19122007" Then
            'Thứ Tư ngày  19-12-2007 (10 thang 11 nam 2007)
            Label8.Text = "THỨ TƯ " : Label7.Text = "Ngày 10/11/2007 ÂL    Ngày Đinh Hợi"
            Label9.Text = "* Giờ Tốt : Sửu, Thìn, Dậu, Tuất, Hợi"
            Label10.Text = "* Tuổi Xung : Tân Tỵ, Quý Tỵ"
            Label11.Text = "- Nên : Cúng Tế, Sữa Đường"
            Label12.Text = "- Kỵ  : Chôn Cất, Gả Cưới"
        End If
        ' Mậu Tý puts Tý, first, against Ngọ, seventh, so Label10 names Nhâm Ngọ and Giáp Ngọ.
        If TextBox3.Text = "20122007" Then
            'Thứ Năm ngày  20-12-2007 (11 thang 11 nam 2007)
            Label8.Text = "THỨ NĂM " : Label7.Text = "Ngày 11/11/2007 ÂL    Ngày Mậu Tý"
            Label9.Text = "* Giờ Tốt : Tý, Mùi, Thân, Dậu"
            Label10.Text = "* Tuổi Xung : Nhâm Ngọ, Giáp Ngọ"
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ"
            Label12.Text = "- Kỵ  : Lãnh Ruộng, Động Đất"
        End If
        If TextBox3.Text = "21122007" Then
            'Thứ Sáu ngày  21-12-2007 (12 thang 11 nam 2007)
            Label8.Text = "THỨ SÁU " : Label7.Text = "Ngày 12/11/2007 ÂL    Ngày Kỷ Sửu"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Mẹo, Tỵ, Thân"
            Label10.Text = "* Tuổi Xung : Quý Mùi, Ất Mùi"
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ"
            Label12.Text = "- Kỵ  : Chôn Cất, Bãi Giao Kèo, Gả Cưới"
        End If
        If TextBox3.Text = "22122007" Then
            'Thứ Bày ngày  22-12-2007 (13 thang 11 nam 2007)
            Label8.Text = "THỨ BẢY " : Label7.Text = "Ngày 13/11/2007 ÂL    Ngày Canh Dần"
            Label9.Text = "* Giờ Tốt : Sửu, Thìn, Ngọ"
            Label10.Text = "* Tuổi Xung : Giáp Thân, Mậu Thân"
            Label11.Text = "- Nên : Cầu Phước"
            Label12.Text = "- Kỵ  : Cúng Tế, Chôn Cấp, Khởi Công"
        End If
        If TextBox3.Text = "23122007" Then
            'Chủ Nhật ngày  23-12-2007 (14 thang 11 nam 2007)
            Label8.Text = "CHỦ NHẬT " : Label7.Text = "Ngày 14/11/2007 ÂL    Ngày Tân Mẹo"
            Label9.Text = "* Giờ Tốt : Dần, Mẹo, Tỵ, Hợi"
            Label10.Text = "* Tuổi Xung : Ất Dậu, Kỷ Dậu"
            Label11.Text = "- Nên : Cúng Tế, Cầu Nguyện"
            Label12.Text = "- Kỵ  : Xây Cất, Gả Cưới, Đi Xa"
        End If
        If TextBox3.Text = "24122007" Then
            'Thứ Hai ngày  24-12-2007 (15 thang 11 nam 2007)
            Label8.Text = "THỨ HAI " : Label7.Text = "Ngày 15/11/2007 ÂL    Ngày Nhâm Thìn"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Mẹo, Thìn, Tỵ, Dậu, Hợi"
            Label10.Text = "* Tuổi Xung : Bính Tuất, Giáp Tuất"
            Label11.Text = "- Nên : Mở Cửa Hàng, Gả Cưới, Chôn Cất, Nhóm Bạn"
            Label12.Text = "- Kỵ  : Gieo Trồng, Vét Đường"
        End If
        If TextBox3.Text = "25122007" Then
            'Thứ Ba ngày  25-12-2007 (16 thang 11 nam 2007)
            Label8.Text = "THỨ BA " : Label7.Text = "Ngày 16/11/2007 ÂL    Ngày Quý Tỵ"
            Label9.Text = "* Giờ Tốt : Mẹo, Thìn, Tỵ"
            Label10.Text = "* Tuổi Xung : Đinh Hợi, Ất Hợi"
            Label11.Text = "- Nên : Cầu Phước, Cầu Tự"
            Label12.Text = "- Kỵ  : Gả Cưới, Mai Táng, Kiện Thưa, Chôn Cất"
        End If
        If TextBox3.Text = "26122007" Then
            'Thứ Tư ngày  26-12-2007 (17 thang 11 nam 2007)
            Label8.Text = "THỨ TƯ " : Label7.Text = "Ngày 17/11/2007 ÂL    Ngày Giáp Ngọ"
            Label9.Text = "* Giờ Tốt : Sửu, Dần, Mẹo, Mùi, Dậu"
            Label10.Text = "* Tuổi Xung :Mậu Tý, Nhâm Tý "
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ"
            Label12.Text = "- Kỵ  : Lãnh Ruộng, Động Đất"
        End If
        If TextBox3.Text = "27122007" Then
            'Thứ Năm ngày  27-12-2007 (18 thang 11 nam 2007)
            Label8.Text = "THỨ NĂM " : Label7.Text = "Ngày 18/11/2007 ÂL    Ngày Ất Mùi"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Mẹo, Thân, Tuất, Hợi"
            Label10.Text = "* Tuổi Xung : Kỷ Sửu, Quý Sửu"
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ"
            Label12.Text = "- Kỵ  : Mở Của Hàng, Gieo Trồng, Chôn Cất"
        End If
        If TextBox3.Text = "28122007" Then
            'thứ Sáu ngày  28-12-2007 (19 thang 11 nam 2007)
            Label8.Text = "THỨ SÁU " : Label7.Text = "Ngày 19/11/2007 ÂL    Ngày Bính Thân"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Mùi, Dậu, Tuất, Hợi"
            Label10.Text = "* Tuổi Xung : Canh Dần, Nhâm Dần"
            Label11.Text = "- Nên : Lập Khoáng, Vào Đơn, Chôn Cất"
            Label12.Text = "- Kỵ  : Động Đất, Sữa Bếp"
        End If
        If TextBox3.Text = "29122007" Then
            'Thứ Bày ngày  29-12-2007 (20 thang 11 nam 2007)
            Label8.Text = "THỨ BẢY " : Label7.Text = "Ngày 20/11/2007 ÂL    Ngày Đinh Dậu"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Ngọ, Mùi, Dậu, Hợi"
            Label10.Text = "* Tuổi Xung : Tân Mẹo, Quý Mẹo"
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ, Dời Chỗ, Động Đất"
            Label12.Text = "- Kỵ  : Gả Cưới, Chôn Cất"
        End If
        If TextBox3.Text = "30122007" Then
            'Chủ Nhật ngày  30-12-2007 (21 thang 11 nam 2007)
            Label8.Text = "CHỦ NHẬT " : Label7.Text = "Ngày 21/11/2007 ÂL    Ngày Mậu Tuất"
            Label9.Text = "* Giờ Tốt : Sửu, Mẹo, Ngọ, Mùi, Thân"
            Label10.Text = "* Tuổi Xung : Nhâm Thìn, Bính Thìn"
            Label11.Text = "- Nên : Cúng Tế, Cầu Nguyện"
            Label12.Text = "- Kỵ  : Gả Cưới, Đi Xa, Vào Đơn, Nhóm Bạn"
        End If
        If TextBox3.Text = "31122007" Then
            'Thứ Hai ngày  31-12-2007 (22 thang 11 nam 2007)
            Label8.Text = "THỨ HAI " : Label7.Text = "Ngày 22/11/2007 ÂL    Ngày Kỷ Hợi"
            Label9.Text = "* Giờ Tốt : Dần, Tý, Mẹo, Ngọ, Mùi, Thân, Tuất"
            Label10.Text = "* Tuổi Xung : Quý Tỵ, Đinh Tỵ"
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ"
            Label12.Text = "- Kỵ  : Chôn Cất, Gả Cưới, Mở Cửa Hàng"
        End If
        ' The key's year changes to 2008 here, but Label7 still reads 2007 ÂL because the lunar
        ' year continues. That year is typed separately and not taken from the key. Canh Tý
        ' returns sixty days after 02112007.
        If TextBox3.Text = "01012008" Then
            'Thứ Ba ngày  01-01-2008 (23 thang 11 nam 2007)
            Label8.Text = "THỨ BA " : Label7.Text = "Ngày 23/11/2007 ÂL    Ngày Canh Tý"
            Label9.Text = "* Giờ Tốt : Sửu, Mùi, Thân, Dậu"
            Label10.Text = "* Tuổi Xung : Giáp Ngọ, Bính Ngọ"
            Label11.Text = "- Nên : Cầu Nguyện, Giải Trừ"
            Label12.Text = "- Kỵ  : Đặt Máy Dệt, Xây Cất"
        End If
        ' Until lunar month 11 ends, January lunar days equal the Gregorian day plus 22. Here that
        ' gives 2 + 22 = 24.
        If TextBox3.Text = "02012008" Then
            'Thứ Tư Ngày 02-01-2008 (24 thang 11 nam 2007)
            Label8.Text = "THỨ TƯ " : Label7.Text = "Ngày 24/11/2007 ÂL    Ngày Tân Sửu"
            Label9.Text = "* Giờ Tốt : Sửu, Dần, Mẹo, Tỵ, Ngọc, Thân, Hợi"
            Label10.Text = "* Tuổi Xung : Ất Mùi, Đinh Mùi"
            Label11.Text = "- Nên : Vào Trường, Giải Trừ, Chữa Bệnh"
            Label12.Text = "- Kỵ  : Gieo Trồng, Mở Kho, Động"
        End If
        If TextBox3.Text = "03012008" Then
            'Thứ Năm ngày  03-01-2008 (25 thang 11 nam 2007)
            Label8.Text = "THỨ NĂM " : Label7.Text = "Ngày 25/11/2007 ÂL    Ngày Nhâm Dần"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Mẹo, Thìn, Tỵ, Ngọ, Mùi"
            Label10.Text = "* Tuổi Xung : Bính Thân, Canh Thân"
            Label11.Text = "- Nên : Chôn Cất, Lập Khoáng, Gả Cưới"
            Label12.Text = "- Kỵ  : Động Đất, Kiện Thưa, Đào Giếng"
        End If
        If TextBox3.Text = "04012008" Then
            'Thứ Sáu ngày 04-01-2008 (26 thang 11 nam 2007)
            Label8.Text = "THỨ SÁU " : Label7.Text = "Ngày 26/11/2007 ÂL    Ngày Quý Mẹo"
            Label9.Text = "* Giờ Tốt : Dần, Mẹo, Tỵ, Ngọ"
            Label10.Text = "* Tuổi Xung : Đinh Dậu, Tân Dậu"
            Label11.Text = "- Nên : Chôn Cất, Lập Khoáng, Nhóm Bạn, Gả Cưới"
            Label12.Text = "- Kỵ  : Động Đất, Kiện Thưa, Đào Giếng"
        End If
        If TextBox3.Text = "05012008" Then
            'Thứ Bày Ngày 05-01-2008 (27 thang 11 nam 2007)
            Label8.Text = "THỨ BẢY " : Label7.Text = "Ngày 27/11/2007 ÂL    Ngày Giáp Thìn"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Mùi, Dậu, Hợi"
            Label10.Text = "* Tuổi Xung : Mậu Tuất, Canh Tuất"
            Label11.Text = "- Nên : Cúng Tế, Cầu Phước"
            Label12.Text = "- Kỵ  : Chôn Cất, Mở Kho, Ra Hàng"
        End If
        If TextBox3.Text = "06012008" Then
            'Chủ Nhật ngày  06-01-2008 (28 thang 11 nam 2007)
            Label8.Text = "CHỦ NHẬT " : Label7.Text = "Ngày 28/11/2007 ÂL    Ngày Ất Tỵ"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Thìn, Tuất"
            Label10.Text = "* Tuổi Xung : Kỷ Hợi, Tân Hợi"
            Label11.Text = "- Nên : Dựng Cột, Gác Dông, Lập Khoáng"
            Label12.Text = "- Kỵ  : Gả Cưới, Mai Táng"
        End If
        ' Lunar month 11 ends at 29 here (7 + 22), one day shorter than months 8, 9 and 10 in this
        ' table.
        If TextBox3.Text = "07012008" Then
            'Thứ Hai ngày  07-01-2008 (29 thang 11 nam 2007)
            Label8.Text = "THỨ HAI " : Label7.Text = "Ngày 29/11/2007 ÂL    Ngày Bính Ngọ"
            Label9.Text = "* Giờ Tốt : Thân, Dậu, Hợi"
            Label10.Text = "* Tuổi Xung : Mậu Tý, Canh Tý"
            Label11.Text = "- Nên : Cúng Tế, Cầu Nguyện"
            Label12.Text = "- Kỵ  : Sữa Bếp, Lợp Nhà, Cất Giàn"
        End If
        ' Month 12 starts 29 days after month 11 began on 10122007. January lunar days now equal
        ' the Gregorian day minus 7, reaching 31 - 7 = 24 on 31012008.
        If TextBox3.Text = "08012008" Then
            'Thứ Ba ngày  08-01-2008 (01 thang 12 nam 2007)
            Label8.Text = "THỨ BA " : Label7.Text = "Ngày 01/12/2007 ÂL    Ngày Đinh Mùi"
            Label9.Text = "* Giờ Tốt : Tý, Ngọ, Thân, Dậu, Tuất, Hợi"
            Label10.Text = "* Tuổi Xung : Tân Sửu, Kỷ Sửu"
            Label11.Text = "- Nên : Cầu Phước, Cầu Tự, Chữa Bệnh"
            Label12.Text = "- Kỵ  : Bãi Giao Kèo, Nhóm Bạn"
        End If
        If TextBox3.Text = "09012008" Then
            'Thứ Tư ngày  09-01-2008 (02 thang 12 nam 2007)
            Label8.Text = "THỨ TƯ " : Label7.Text = "Ngày 02/12/2007 ÂL    Ngày Mậu Thân"
            Label9.Text = "* Giờ Tốt : Sửu, Mẹo, Thìn, Tỵ Mùi"
            Label10.Text = "* Tuổi Xung : Nhâm Dần, Giáp Dần"
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ"
            Label12.Text = "- Kỵ  : Lãnh Ruộng, Nhóm Bạn"
        End If
        If TextBox3.Text = "10012008" Then
            'Thứ Năm ngày  10-01-2008 (03 thang 12 nam 2007)
            Label8.Text = "THỨ NĂM " : Label7.Text = "Ngày 03/12/2007 ÂL    Ngày Kỷ Dậu"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Tỵ, Ngọ, Mùi, Thân"
            Label10.Text = "* Tuổi Xung : Quý Mẹo, Ất Mẹo"
            Label11.Text = "- Nên : Lập Khoáng, Mua Bán, Nhóm Bạn"
            Label12.Text = "- Kỵ  : Đốt Lễ, Gieo Trồng, Chôn Cất"
        End If
        If TextBox3.Text = "11012008" Then
            'Thứ Sáu ngày  11-01-2008 (04 thang 12 nam 2007)
            Label8.Text = "THỨ SÁU " : Label7.Text = "Ngày 04/12/2007 ÂL    Ngày Canh Tuất"
            Label9.Text = "* Giờ Tốt : Sửu, Tỵ, Ngọ, Mùi, Thân, Hợi"
            Label10.Text = "* Tuổi Xung : Giáp Thìn, Mậu Thìn"
            Label11.Text = "- Nên : Lập Khoáng, Nhóm Bạn, Dời Chỗ"
            Label12.Text = "- Kỵ  : Mở Kho, Mở Cửa Hàng"
        End If
        If TextBox3.Text = "12012008" Then
            'Thứ Bày ngày  12-01-2008 (05 thang 12 nam 2007)
            Label8.Text = "THỨ BẢY " : Label7.Text = "Ngày 05/12/2007 ÂL    Ngày Tân Hợi"
            Label9.Text = "* Giờ Tốt : Sửu, Ngọ, Mùi"
            Label10.Text = "* Tuổi Xung : Ất Tỵ, Kỷ Tỵ"
            Label11.Text = "- Nên : Nhóm Bạn, Vào Đơn, Thâu Người"
            Label12.Text = "- Kỵ  : Chôn Cất, Gả Cưới"
        End If
        ' Nhâm Tý falls sixty days after the Nhâm Tý block for 14112007 and keeps its Bính Ngọ,
        ' Canh Ngọ pair in Label10.
        If TextBox3.Text = "13012008" Then
            'Chủ Nhật ngày  13-01-2008 (06 thang 12 nam 2007)
            Label8.Text = "CHỦ NHẬT " : Label7.Text = "Ngày 06/12/2007 ÂL    Ngày Nhâm Tý"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Mẹo, Dậu, Hợi"
            Label10.Text = "* Tuổi Xung : Bính Ngọ, Canh Ngọ"
            Label11.Text = "- Nên : Cúng Tế, Cầu Phước, Vào Đơn"
            Label12.Text = "- Kỵ  : Mở Cửa Hàng, Vét Đường"
        End If
        If TextBox3.Text = "14012008" Then
            'Thứ Hai ngày  14-01-2008 (07 thang 12 nam 2007)
            Label8.Text = "THỨ HAI " : Label7.Text = "Ngày 07/12/2007 ÂL    Ngày Quý Sửu"
            Label9.Text = "* Giờ Tốt : Tý, Mẹo, Thìn, Tỵ, Thân"
            Label10.Text = "* Tuổi Xung : Đinh Mùi, Tân Mùi"
            Label11.Text = "- Nên : Giải Trừ, Chữa Bệnh"
            Label12.Text = "- Kỵ  : Nhóm Bạn, Chôn Cất, Gả Cưới"
        End If
        If TextBox3.Text = "15012008" Then
            'Thứ Ba ngày  15-01-2008 (08 thang 12 nam 2007)
            Label8.Text = "THỨ BA " : Label7.Text = "Ngày 08/12/2007 ÂL    Ngày Giáp Dần"
            Label9.Text = "* Giờ Tốt : Sửu, Dần, Thìn, Mùi, Tuất"
            Label10.Text = "* Tuổi Xung : Mậu Thân, Bính Thân"
            Label11.Text = "- Nên : Chôn Cất"
            Label12.Text = "- Kỵ  : Cúng Tế, Ra Hàng, Ở Xa Về"
        End If
        If TextBox3.Text = "16012008" Then
            'Thứ Tư ngày  16-01-2008 (09 thang 12 nam 2007)
            Label8.Text = "THỨ TƯ " : Label7.Text = "Ngày 09/12/2007 ÂL    Ngày Ất Mẹo"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Mẹo, Thân"
            Label10.Text = "* Tuổi Xung : Kỷ Dậu, Đinh Dậu"
            Label11.Text = "- Nên : Cúng Tế, Cầu Phước"
            Label12.Text = "- Kỵ  : Chôn Cấp, Động Đất, Gieo Trồng"
        End If
        If TextBox3.Text = "17012008" Then
            'Thứ Năm ngày  17-01-2008 (10 thang 12 nam 2007)
            Label8.Text = "THỨ NĂM " : Label7.Text = "Ngày 10/12/2007 ÂL    Ngày Bính Thìn"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Tỵ, Thân, Dậu, Hợi"
            Label10.Text = "* Tuổi Xung : Canh Tuất,  Nhâm Tuất"
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ"
            Label12.Text = "- Kỵ  : Mai Táng, Sữa Bếp"
        End If
        If TextBox3.Text = "18012008" Then
            'Thứ Sáu ngày  18-01-2008 (11 thang 12 nam 2007)
            Label8.Text = "THỨ SÁU " : Label7.Text = "Ngày 11/12/2007 ÂL    Ngày Đinh Tỵ"
            Label9.Text = "* Giờ Tốt : Thìn, Ngọ, Mùi, Dậu"
            Label10.Text = "* Tuổi Xung : Tân Hợi, Quý Hợi"
            Label11.Text = "- Nên : Cầu Phước, Cầu Tự"
            Label12.Text = "- Kỵ  : Đi Xa, Gả Cưới, Chôn Cất"
        End If
        If TextBox3.Text = "19012008" Then
            'Thứ Bày ngày  19-01-2008 (12 thang 12 nam 2007)
            Label8.Text = "THỨ BẢY " : Label7.Text = "Ngày 12/12/2007 ÂL    Ngày Mậu Ngọ"
            Label9.Text = "* Giờ Tốt : Sửu, Mẹo, Tỵ, Mùi, Thân, Dậu"
            Label10.Text = "* Tuổi Xung : Nhâm Tý, Giáp Tý"
            Label11.Text = "- Nên : Cúng Tế, Cầu Tự"
            Label12.Text = "- Kỵ  : Lợp Nhà, Cất Giàn, Lãnh Ruộng"
        End If
        ' Kỷ Mùi returns sixty days after 21112007 and lists the same Quý Sửu, Ất Sửu pair in
        ' Label10 as that block.
        If TextBox3.Text = "20012008" Then
            'Chủ Nhật ngày  20-01-2008 (13 thang 12 nam 2007)
            Label8.Text = "CHỦ NHẬT " : Label7.Text = "Ngày 13/12/2007 ÂL    Ngày Kỷ Mùi"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Mẹo, Tỵ, Ngọ, Mùi, Tuất"
            Label10.Text = "* Tuổi Xung : Quý Sửu, Ất Sửu"
            Label11.Text = "- Nên : Nhóm Bạn, Chữa Bệnh"
            Label12.Text = "- Kỵ  : Mở Kho, Chôn Cất"
        End If
        If TextBox3.Text = "21012008" Then
            'Thứ Hai Ngày 21-01-2008 (14 thang 12 nam 2007)
            Label8.Text = "THỨ HAI " : Label7.Text = "Ngày 14/12/2007 ÂL    Ngày Canh Thân"
            Label9.Text = "* Giờ Tốt : Sửu, Mẹo, Thìn, Tỵ, Mùi, Thân"
            Label10.Text = "* Tuổi Xung : Giáp Dần, Mậu Dần"
            Label11.Text = "- Nên : Cúng Tế, Gải Từ"
            Label12.Text = "- Kỵ  : Khởi Công, Nhóm Bạn"
        End If
        If TextBox3.Text = "22012008" Then
            'Thứ Ba ngày  22-01-2008 (15 thang 12 nam 2007)
            Label8.Text = "THỨ BA " : Label7.Text = "Ngày 15/12/2007 ÂL    Ngày Tân dậu"
            Label9.Text = "* Giờ Tốt : Dần, Tỵ, Ngọ, Mùi"
            Label10.Text = "* Tuổi Xung : Ất Mẹo, Kỷ Mẹo"
            Label11.Text = "- Nên : Cúng Tế"
            Label12.Text = "- Kỵ  : Gả Cưới, Chôn Cất"
        End If
        If TextBox3.Text = "23012008" Then
            'Thứ Tư ngày  23-01-2008 (16 thang 12 nam 2007)
            Label8.Text = "THỨ TƯ " : Label7.Text = "Ngày 16/12/2007 ÂL    Ngày Nhâm Tuất"
            Label9.Text = "* Giờ Tốt : Sửu, Tỵ, Ngọ, Hợi"
            Label10.Text = "* Tuổi Xung : Bính Thìn, Giáp Thìn"
            Label11.Text = "- Nên : Dời Chỗ, Thâu Người, Chôn Cất, Gã Cưới, Trồng Trọt"
            Label12.Text = "- Kỵ  : Bãi Gia Kèo, Đốt Lễ"
        End If
        If TextBox3.Text = "24012008" Then
            'Thứ Năm ngày  24-01-2008 (17 thang 12 nam 2007)
            Label8.Text = "THỨ NĂM " : Label7.Text = "Ngày 17/12/2007 ÂL    Ngày Quý Hợi"
            Label9.Text = "* Giờ Tốt : Mẹo, Thìn, Ngọ"
            Label10.Text = "* Tuổi Xung : Đinh Tỵ, Ất Tỵ"
            Label11.Text = "- Nên : Lập Khoáng, Vào Đơn, Nhóm Bạn"
            Label12.Text = "- Kỵ  : Kiện Thưa, Gả Cưới, Chôn Cất"
        End If
        ' Giáp Tý names the same Mậu Ngọ, Nhâm Ngọ pair in Label10 as the Giáp Tý block for
        ' 26112007, sixty days earlier.
        If TextBox3.Text = "25012008" Then
            'Thứ Sáu ngày  25-01-2008 (18 thang 12 nam 2007 )
            Label8.Text = "THỨ SÁU " : Label7.Text = "Ngày 18/12/2007 ÂL    Ngày Giáp Tý"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Dần, Thìn, Thân"
            Label10.Text = "* Tuổi Xung : Mậu Ngọ, Nhâm Ngọ"
            Label11.Text = "- Nên : Vào Trường, Nhóm Bạn"
            Label12.Text = "- Kỵ  : Chôn Cất, Đốt Lễ, Sữa Bếp"
        End If
        If TextBox3.Text = "26012008" Then
            'Thứ Bày ngày  26-01-2008 (19 thang 12 nam 2007)
            Label8.Text = "THỨ BẢY " : Label7.Text = "Ngày 19/12/2007 ÂL    Ngày Ất Sửu"
            Label9.Text = "* Giờ Tốt : Tý, Dần, Sửu, Mẹo, Thân"
            Label10.Text = "* Tuổi Xung : Kỷ Mùi, Quí Mùi"
            Label11.Text = "- Nên : Cúng Tế, Vào Trường"
            Label12.Text = "- Kỵ  : Gả Cưới, Xây Dựng, Đi Xa"
        End If
        If TextBox3.Text = "27012008" Then
            'Chủ Nhật ngày  27-01-2008 (20 thang 12 nam 2007)
            Label8.Text = "CHỦ NHẬT " : Label7.Text = "Ngày 20/12/2007 ÂL    Ngày Bính Dần"
            Label9.Text = "* Giờ Tốt : Tý Sửu, Ngọ, Mùi, Dậu, Hợi"
            Label10.Text = "* Tuổi Xung : Canh Thân, Nhâm Thân"
            Label11.Text = "- Nên : Cầu Phước, Vào Đơn"
            Label12.Text = "- Kỵ  : Mở Kho, Cúng Tế"
        End If
        If TextBox3.Text = "28012008" Then
            'Thứ Hai ngày  28-01-2008 (21 thang 12 nam 2007)
            Label8.Text = "THỨ HAI " : Label7.Text = "Ngày 21/12/2007 ÂL    Ngày Đinh Mẹo"
            Label9.Text = "* Giờ Tốt : Ngọ, Mùi, Hợi"
            Label10.Text = "* Tuổi Xung : Tân Dậu, Quý Dậu"
            Label11.Text = "- Nên : Cúng Tế, Cầu Nguyện"
            Label12.Text = "- Kỵ  : Đào Giếng, Đốt Lễ"
        End If
        If TextBox3.Text = "29012008" Then
            'Thứ Ba ngày  29-01-2008 (22 thang 12 nam 2007)
            Label8.Text = "THỨ BA " : Label7.Text = "Ngày 22/12/2007 ÂL    Ngày Mậu Thìn"
            Label9.Text = "* Giờ Tốt : Sửu, Thìn, Tỵ, Mùi, Thân"
            Label10.Text = "* Tuổi Xung : Nhâm Tuất, Bính Tuất"
            Label11.Text = "- Nên : Cúng Tế, Cầu Phước"
            Label12.Text = "- Kỵ  : Mai Táng, Lãnh Ruộng"
        End If
        ' Kỷ Tỵ falls sixty days after the Kỷ Tỵ block for 01122007 and names the same Hợi ages in
        ' Label10.
        If TextBox3.Text = "30012008" Then
            'Thứ Tư ngày  30-01-2008 (23 thang 12 nam 2007)
            Label8.Text = "THỨ TƯ " : Label7.Text = "Ngày 23/12/2007 ÂL    Ngày Kỷ Tỵ"
            Label9.Text = "* Giờ Tốt : Tý, Thìn, Ngọ, Mùi"
            Label10.Text = "* Tuổi Xung : Quí Hợi, Đinh Hợi"
            Label11.Text = "- Nên : Cúng Tế, Cầu Phước"
            Label12.Text = "- Kỵ  : Lợp Nhà, Cất Giàn"
        End If
        If TextBox3.Text = "31012008" Then
            'Thứ Năm ngày  31-01-2008 (24 thang 12 nam 2007)
            Label8.Text = "THỨ NĂM " : Label7.Text = "Ngày 24/12/2007 ÂL    Ngày Canh Ngọ"
            Label9.Text = "* Giờ Tốt : Sửu, Dần, Mẹo, Ngọ, Thân"
            Label10.Text = "* Tuổi Xung : Giáp Tý, Bính Tý"
            Label11.Text = "- Nên : Cung Tế"
            Label12.Text = "- Kỵ  : Lợp Nhà, Cất Giàn"
        End If
        ' In February, lunar day 25 = 1 + 24, continuing month 12 across the Gregorian month end.
        If TextBox3.Text = "01022008" Then
            'Thứ Sáu ngày  01-02-2008 (25 thang 12 nam 2007)
            Label8.Text = "THỨ SÁU " : Label7.Text = "Ngày 25/12/2007 ÂL    Ngày Tân Mùi"
            Label9.Text = "* Giờ Tốt : Dần, Mẹo, Tỵ, Ngọ, Thân"
            Label10.Text = "* Tuổi Xung : Ất Sửu, Đinh Sửu"
            Label11.Text = "- Nên : Cúng Tế"
            Label12.Text = "- Kỵ  : Gả Cưới, Chôn Cất"
        End If
        If TextBox3.Text = "02022008" Then
            'Thứ Bày ngày  02-02-2008 (26 thang 12 nam 2007)
            Label8.Text = "THỨ BẢY " : Label7.Text = "Ngày 26/12/2007 ÂL    Ngày Nhâm Thân"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Mẹo, Thìn, Tỵ, Mùi"
            Label10.Text = "* Tuổi Xung : Bính Dần, Canh Dần"
            Label11.Text = "- Nên : Dời Chỗ, Kết Hôn, Động Đất, Lập Khoáng"
            Label12.Text = "- Kỵ  : Vét Đường, Nhóm Bạn, Đi Xa"
        End If
        If TextBox3.Text = "03022008" Then
            'Chủ Nhật ngày  03-02-2008 (27 thang 12 nam 2007)
            Label8.Text = "CHỦ NHẬT " : Label7.Text = "Ngày 27/12/2007 ÂL    Ngày Quý Dậu"
            Label9.Text = "* Giờ Tốt : Dần, Thìn, Tỵ, Ngọ"
            Label10.Text = "* Tuổi Xung : Đinh Mẹo, Tân Mẹo"
            Label11.Text = "- Nên : Cúng Tế, Giải Trừ"
            Label12.Text = "- Kỵ  : Kiện Thưa, Chôn Cất, Đi Xa"
        End If
        If TextBox3.Text = "04022008" Then
            'Thứ Hai ngày  04-02-2008 (28 thang 12 nam 2007)
            Label8.Text = "THỨ HAI " : Label7.Text = "Ngày 28/12/2007 ÂL    Ngày Giáp Tuất"
            Label9.Text = "* Giờ Tốt : Sửu, Dần, Tỵ, Mùi, Hợi"
            Label10.Text = "* Tuổi Xung : Mậu Thìn, Canh Thìn"
            Label11.Text = "- Nên : Giải Trừ, Chữa Bệnh"
            Label12.Text = "- Kỵ  : Mở Kho, Ra Hàng"
        End If
        If TextBox3.Text = "05022008" Then
            'Thứ Ba ngày  05-02-2008 (29 thang 12 nam 2007)
            Label8.Text = "THỨ BA " : Label7.Text = "Ngày 29/12/2007 ÂL    Ngày Ất Hợi"
            Label9.Text = "* Giờ Tốt : Tý, Sửu, Mẹo, Thìn, Thân"
            Label10.Text = "* Tuổi Xung : Kỷ Tỵ, Tân Tỵ"
            Label11.Text = "- Nên : Cúng Tế, Cầu Nguyện"
            Label12.Text = "- Kỵ  : Vào Đơn, Nhóm Bạn, Gả Cưới, Đi Xa"
        End If
        ' This is the last key in the method, and lunar day 30 closes month 12 (6 + 24). Any later
        ' date, such as 07022008, matches no block and leaves the labels showing their previous
        ' text.
        If TextBox3.Text = "06022008" Then
            'Thứ Tư ngày 06-02-2008 (30 thang 12 nam 2007)
            Label8.Text = "THỨ TƯ " : Label7.Text = "Ngày 30/12/2007 ÂL    Ngày Bính Tý"
            Label9.Text = "* Giờ Tốt : Tỷ, Sửu, Dậu, Hợi"
            ' Bính Tý clashes with Ngọ ages because Tý, first, plus six gives Ngọ, seventh.
            Label10.Text = "* Tuổi Xung : Canh Ngọ, Mậu Ngọ"
            Label11.Text = "- Nên : Kết Hôn, Ở Xa Về, Dời Chỗ"
            ' This is the last statement in Xem1 that can change a label. Once it runs, the
            ' matched block's six values are what the form shows when the method returns.
            Label12.Text = "- Kỵ  : Sữa Bếp"
        End If


    End Sub
End Class
