Public Class WallpaperTests

    Private Shared ReadOnly Picture As String = Path.Combine(Application.StartupPath, "Images", "Unknown.jpg")

    Private Shared Function Desktop(name As String) As String
        Return CStr(Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Desktop", name, Nothing))
    End Function

    <Fact>
    Public Sub A_row_styled_tiled_is_saved_and_set_as_the_wallpaper()
        Dim f As FrmMain = StartTests.Started()
        KeepFile("PrineRa_Wallpapers.dat",
            Sub()
                f.M_WallManage()
                Application.DoEvents()
                f.lvWallPapers.Items.Clear()
                f.lvWallPapers.Items.Add(New ListViewItem({"Unknown.jpg", "Stretched", Picture, "False"}))
                f.lvWallPapers.Items(0).Selected = True
                Raise(f, "BtnTiled_Click")
                Assert.Equal("Tiled", f.lvWallPapers.Items(0).SubItems(1).Text)
                f.lvWallPapers.Items.Clear()
                GetList()
                Assert.Equal("Tiled", f.lvWallPapers.Items(0).SubItems(1).Text)

                f.lvWallPapers.Items(0).Selected = True
                Raise(f, "BtnSet_Click")
                Assert.Equal("True", f.lvWallPapers.Items(0).SubItems(3).Text)
                Assert.Equal("1", Desktop("TileWallpaper"))
                Assert.Equal("0", Desktop("WallpaperStyle"))
                Assert.True(File.Exists(Desktop("Wallpaper")))

                f.Txt_H.Text = "0" : f.Txt_M.Text = "0" : f.Txt_S.Text = "1"
                f.LblH.Text = "0" : f.LblM.Text = "0" : f.LblS.Text = "0"
                f.ChkPicMEnable.Checked = True
                f.lvWallPapers.Items(0).SubItems(1).Text = "Stretched"
                Raise(f, "Timer1_Tick")
                f.ChkPicMEnable.Checked = False
                Assert.Equal("0", f.LblS.Text)
                Assert.Equal("2", Desktop("WallpaperStyle"))

                f.ExpandablePanel1.Expanded = True
                Assert.Equal(1, f.ListView_thumb.Items.Count)
                Assert.Equal(Picture, f.ListView_thumb.Items(0).ToolTipText)
                f.ExpandablePanel1.Expanded = False
            End Sub)
    End Sub

End Class
