''' <summary>
''' Tests the wallpaper manager. Its list rows hold a file name, a style, a full path and a True or
''' False mark for the current wallpaper. Rows are styled by buttons or by a combo placed over the
''' style column, saved and read back with GetList, set through the Control Panel Desktop registry
''' values, rotated by Timer1, and shown as thumbnails when ExpandablePanel1 opens. Both tests run
''' their steps inside KeepFile with PrineRa_Wallpapers.dat.
''' </summary>
Public Class WallpaperTests

    Private Shared ReadOnly Picture As String = Path.Combine(Application.StartupPath, "Images", "Unknown.jpg")

    Private Shared Function Desktop(name As String) As String
        ' A missing value gives Nothing, because CStr of Nothing is Nothing.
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
                ' Clearing the rows and calling GetList shows that the new style was saved, not
                ' only written into the row.
                f.lvWallPapers.Items.Clear()
                GetList()
                Assert.Equal("Tiled", f.lvWallPapers.Items(0).SubItems(1).Text)

                f.lvWallPapers.Items(0).Selected = True
                Raise(f, "BtnSet_Click")
                Assert.Equal("True", f.lvWallPapers.Items(0).SubItems(3).Text)
                ' TileWallpaper 1 with WallpaperStyle 0 is how Windows records a tiled wallpaper.
                Assert.Equal("1", Desktop("TileWallpaper"))
                Assert.Equal("0", Desktop("WallpaperStyle"))
                Assert.True(File.Exists(Desktop("Wallpaper")))

                ' An interval of one second with the countdown labels at zero makes the single
                ' raised tick the one that sets the wallpaper.
                f.Txt_H.Text = "0" : f.Txt_M.Text = "0" : f.Txt_S.Text = "1"
                f.LblH.Text = "0" : f.LblM.Text = "0" : f.LblS.Text = "0"
                f.ChkPicMEnable.Checked = True
                ' The style changes only in the row, so a WallpaperStyle of 2, the Windows value
                ' for stretched, shows the tick used the row as it is now.
                f.lvWallPapers.Items(0).SubItems(1).Text = "Stretched"
                Raise(f, "Timer1_Tick")
                f.ChkPicMEnable.Checked = False
                Assert.Equal("0", f.LblS.Text)
                Assert.Equal("2", Desktop("WallpaperStyle"))

                f.ExpandablePanel1.Expanded = True
                ' Opening the panel must build one thumbnail for the row, with the picture's full
                ' path as its tool tip.
                Assert.Equal(1, f.ListView_thumb.Items.Count)
                Assert.Equal(Picture, f.ListView_thumb.Items(0).ToolTipText)
                f.ExpandablePanel1.Expanded = False
            End Sub)
    End Sub

    ''' <summary>A picture of one colour in the test folder, with its path.</summary>
    Private Shared Function Painted(colour As Color) As String
        ' Naming the file by its colour gives three distinct files: Red, Lime and Blue.
        Dim file As String = Path.Combine(Application.StartupPath, colour.Name & ".png")
        Using picture As New Bitmap(16, 16)
            Using g As Graphics = Graphics.FromImage(picture)
                g.Clear(colour)
            End Using
            picture.Save(file, Imaging.ImageFormat.Png)
        End Using
        Return file
    End Function

    <Fact>
    Public Sub The_list_takes_dropped_files_styles_rows_in_its_columns_rotates_in_order_and_keeps_thumbnails_right()
        Dim f As FrmMain = StartTests.Started()
        Dim pictures As String() = {Painted(Color.Red), Painted(Color.Lime), Painted(Color.Blue)}
        KeepFile("PrineRa_Wallpapers.dat",
            Sub()
                f.Show()
                f.M_WallManage()
                f.lvWallPapers.Items.Clear()
                Dim drop As New DataObject(DataFormats.FileDrop, pictures.Take(2).ToArray())
                drop.SetData("FileNameW", pictures(0))
                ' A drag that enters and is not dropped adds nothing; text may not be dropped.
                Dim enter As New DragEventArgs(drop, 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
                Raise(f, "lvWallPapers_DragEnter", f.lvWallPapers, enter)
                ' File data entering the list must allow the drop and text must be refused.
                ' Neither drag may add a row.
                Assert.Equal(DragDropEffects.All, enter.Effect)
                Dim text As New DragEventArgs(New DataObject(DataFormats.Text, "متن"), 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
                Raise(f, "lvWallPapers_DragEnter", f.lvWallPapers, text)
                Assert.Equal(DragDropEffects.None, text.Effect)
                Assert.Equal(0, f.lvWallPapers.Items.Count)
                Raise(f, "lvWallPapers_DragDrop", f.lvWallPapers, New DragEventArgs(drop, 0, 0, 0, DragDropEffects.All, DragDropEffects.All))
                ' A second drop adds the third picture after the first two, so the rows keep drop
                ' order.
                Raise(f, "lvWallPapers_DragDrop", f.lvWallPapers, New DragEventArgs(New DataObject(DataFormats.FileDrop, {pictures(2)}), 0, 0, 0, DragDropEffects.All, DragDropEffects.All))
                Assert.Equal(pictures, f.lvWallPapers.Items.Cast(Of ListViewItem).Select(Function(r) r.SubItems(2).Text).ToArray())
                ' DoEvents lets the list lay out its rows, so Bounds gives real positions for the
                ' clicks that follow.
                Application.DoEvents()

                Dim row As Rectangle = f.lvWallPapers.Items(1).Bounds
                ' A click 100 pixels into the second row must open the combo over that row,
                ' holding the row's style.
                Raise(f, "lvWallPapers_MouseUp", f.lvWallPapers, New MouseEventArgs(MouseButtons.Left, 1, row.X + 100, row.Y + 2, 0))
                Assert.True(f.cbListViewCombo.Visible)
                Assert.Equal("Stretched", f.cbListViewCombo.Text)
                Assert.InRange(f.cbListViewCombo.Left, f.lvWallPapers.Left, f.lvWallPapers.Right)
                f.cbListViewCombo.Text = "Tiled"
                Raise(f, "cbListViewCombo_SelectionChangeCommitted")
                Assert.Equal("Tiled", f.lvWallPapers.Items(1).SubItems(1).Text)

                ' With random order off, four ticks must mark rows 0, 1, 2 and then 0 again, so
                ' the rotation wraps after the last row. Single fails if more than one row is
                ' marked True.
                f.ChkPicMRandom.Checked = False
                f.Txt_H.Text = "0" : f.Txt_M.Text = "0" : f.Txt_S.Text = "1"
                f.ChkPicMEnable.Checked = True
                Dim current As New List(Of Integer)
                For i As Integer = 1 To 4
                    f.LblH.Text = "0" : f.LblM.Text = "0" : f.LblS.Text = "0"
                    Raise(f, "Timer1_Tick")
                    current.Add(f.lvWallPapers.Items.Cast(Of ListViewItem).Single(Function(r) r.SubItems(3).Text = "True").Index)
                Next
                f.ChkPicMEnable.Checked = False
                f.ChkPicMRandom.Checked = True
                Assert.Equal({0, 1, 2, 0}, current.ToArray())

                f.ExpandablePanel1.Expanded = True
                f.ExpandablePanel1.Expanded = False
                f.lvWallPapers.Items(0).Remove()
                f.ExpandablePanel1.Expanded = True
                f.ExpandablePanel1.Expanded = False
                ' After the first row is removed, opening the panel again must rebuild the
                ' thumbnails. Each picture is one colour, so one pixel of each thumbnail shows
                ' which picture it came from.
                Dim thumbs = f.ListView_thumb.Items.Cast(Of ListViewItem).Select(Function(t) CType(f.ImageList1.Images(t.ImageIndex), Bitmap).GetPixel(64, 64).ToArgb())
                Assert.Equal({Color.Lime.ToArgb(), Color.Blue.ToArgb()}, thumbs.ToArray())
                f.ListView_thumb.SelectedIndices.Clear()
                ' Delete with no thumbnail selected must remove no row.
                Raise(f, "ListView_thumb_KeyDown", f.ListView_thumb, New KeyEventArgs(Keys.Delete))
                Assert.Equal(2, f.lvWallPapers.Items.Count)

                ' A row whose file is gone still gets the style combo.
                f.cbListViewCombo.Visible = False
                f.lvWallPapers.Items.Add(New ListViewItem({"gone.jpg", "Centered", Path.Combine(Application.StartupPath, "gone.jpg"), "False"}))
                Application.DoEvents()
                row = f.lvWallPapers.Items(2).Bounds
                Raise(f, "lvWallPapers_MouseUp", f.lvWallPapers, New MouseEventArgs(MouseButtons.Left, 1, row.X + 100, row.Y + 2, 0))
                Assert.True(f.cbListViewCombo.Visible)
                Assert.Equal("Centered", f.cbListViewCombo.Text)
            End Sub)
        ' Painted wrote these files outside KeepFile, so they are deleted after it returns.
        For Each picture As String In pictures
            File.Delete(picture)
        Next
    End Sub

End Class

