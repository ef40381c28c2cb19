''' <summary>
''' Checks that the tray menu items copy dates to the clipboard, open views of FrmMain, toggle the
''' month calendar together with its saved setting, and show a hadith. Each item is run by raising
''' its click handler by name.
''' </summary>
Public Class TrayTests

    <Fact>
    Public Sub The_tray_menu_copies_dates_opens_views_and_the_month_calendar()
        Dim f As FrmMain = StartTests.Started()
        Raise(f, "ToolStripMenuItem2_Click")
        Assert.Equal(SHamsiDate, Clipboard.GetText())
        Raise(f, "ToolStripMenuItem11_Click")
        Assert.Contains(f.LblGHDate.Text, Clipboard.GetText())

        Raise(f, "آیکونکنارساعتToolStripMenuItem_Click")
        Assert.True(f.GroupBox_Diffrent.Visible)
        Assert.True(f.GroupP_NotifyIcon.Visible)
        Raise(f, "جستجوToolStripMenuItem_Click")
        Assert.True(f.GroupBox_Search.Visible)

        ' Unchecking first makes the next click the one that turns the calendar on, whatever
        ' earlier tests left.
        f.تقویمماهانهToolStripMenuItem.Checked = False
        Raise(f, "تقویمماهانهToolStripMenuItem_Click")
        Assert.True(Global.PrineRa.Calendar_5.My.MyProject.Forms.FrmMonthCal.Visible)
        Assert.True(Global.PrineRa.Calendar_5.My.MySettings.Default.ShowMonthCAl)
        Raise(f, "تقویمماهانهToolStripMenuItem_Click")
        Assert.False(Global.PrineRa.Calendar_5.My.MySettings.Default.ShowMonthCAl)
        Assert.False(f.تقویمماهانهToolStripMenuItem.Checked)
    End Sub

    <Fact>
    Public Sub A_hadith_of_Hadis_xml_is_shown()
        Dim f As FrmMain = StartTests.Started()
        Dim book As New Ahadis
        book.Load()
        ' The label is cleared so only text written by this click can pass. Any hadith of the
        ' separately loaded book is accepted.
        f.LblHadis.Text = ""
        Raise(f, "BtnHadis_Click")
        Assert.Contains(book.Hadis, Function(h) f.LblHadis.Text.Contains(h.Text))
        f.LblHadis.Text = ""
        Raise(f, "حدیثیازحضرتمحمدصToolStripMenuItem_Click")
        Assert.Contains(book.Hadis, Function(h) f.LblHadis.Text.Contains(h.Text))
    End Sub

End Class
