''' <summary>
''' Switches the main form to its information, miscellaneous, about and help views. It checks that
''' their texts are filled and that choosing a tab or settings group shows that panel and hides its
''' neighbours.
''' </summary>
Public Class InformationTests

    <Fact>
    Public Sub The_information_view_shows_its_texts_and_the_groups_their_panels()
        Dim f As FrmMain = StartTests.Started()
        f.M_Information()
        For Each text As Control In {f.LblInfo_Messenger, f.LblInfo_Emam, f.LblInfo_Miladi, f.LblInfo_Ghamari, f.LblInfo_Shamsi,
                                      f.LblInfo_ShamsiName, f.LblInfo_DoaDays, f.LblInfo_Ahadisnoroz, f.LabelX1}
            ' The length bound separates a loaded text from an empty or short label.
            Assert.True(text.Text.Length > 40, text.Name)
        Next
        f.SuperTabControl1.SelectedTabIndex = 0
        Assert.True(f.SuperTabControlPanel9.Visible)
        Assert.False(f.SuperTabControlPanel17.Visible)

        f.M_Diffrent()
        Raise(f, "BtnItem_TimeInstall_Click")
        Assert.True(f.GroupP_InstallWindows.Visible)
        Assert.False(f.GroupP_Connections.Visible)
        Raise(f, "BtnItem_Startup_Click")
        Assert.True(f.GroupP_Startup.Visible)
        Assert.False(f.Panel_Information.Visible)
        Assert.False(f.GroupP_NotifyIcon.Visible)

        f.M_About()
        Assert.Contains("@", f.Txt_About_Email.Text)
        Assert.True(f.LbL_About_1.Visible)
        f.M_Help()
        Assert.True(f.LblHelp_1.Visible)
        Assert.True(f.LblHelp_1.Text.Length > 100)
    End Sub

End Class
