' Converts typed quantities using factor tables that are keyed by the selected indexes of two
' combo boxes, and writes the rounded results back to the form. It also saves and reloads the
' wallpaper list view to a binary file in the startup folder, and applies a wallpaper through one
' shared Wallpaper instance. SaveList and GetList must use the same four-string record order,
' since GetList reads the file back in the order SaveList wrote it.
Imports System.IO

Partial Module Functions_Sub
    ''' <summary>
    ''' SetWallpaper uses this one module-level instance for every call.
    ''' </summary>
    Public myWallPaper As New Wallpaper

    Public Sub convertCapacity()
        Dim ConvertStrMult As String
        Dim sngToConvertMult, sngMultSelect As Single

        On Error GoTo ErrorHandler

        ' Assigning the text to a Single converts it implicitly, so empty or non-numeric input
        ' raises an error and jumps to ErrorHandler.
        sngToConvertMult = frmMain.txtConvertCapacity.Text
        ' Str puts a leading space before non-negative numbers, which Trim removes, so "from"
        ' index 1 and "to" index 0 give the key "10". With no selection, Str(-1) yields "-1", and
        ' that key matches no case.
        ConvertStrMult = Trim(Str(frmMain.cboCapacityFrom.SelectedIndex)) & Trim(Str(frmMain.cboCapacityTo.SelectedIndex))

        ' A key with no case leaves the multiplier at its default of 0, so the answer becomes 0
        ' without any error. Example: key "10" selects 8, so an input of 2.5 shows 20.
        Select Case ConvertStrMult
            Case "00", "11", "22", "33"
                sngMultSelect = 1
            Case "01"
                sngMultSelect = 0.125
            Case "02"
                sngMultSelect = 568.2612
            Case "03"
                sngMultSelect = 0.56826127
            Case "10"
                sngMultSelect = 8
            Case "12"
                sngMultSelect = 4546
            Case "13"
                sngMultSelect = 4.546
            Case "20"
                sngMultSelect = 0.001759
            Case "21"
                sngMultSelect = 0.0002199
            Case "23"
                sngMultSelect = 0.001
            Case "30"
                sngMultSelect = 1.759754
            Case "31"
                sngMultSelect = 0.2199
            Case "32"
                sngMultSelect = 1000
        End Select

        frmMain.TxtAnswerCapacity.Text = calcConvert(sngToConvertMult, sngMultSelect)

        Exit Sub
ErrorHandler:
        MsgBox("مقدار معتبر وارد کنید - دوباره سعی کنید یا خارج شوید", MsgBoxStyle.Critical, "خطا")
    End Sub

    Public Sub convertVolume()
        Dim ConvertStrMult As String
        Dim sngToConvertMult, sngMultSelect As Single

        On Error GoTo ErrorHandler

        sngToConvertMult = frmMain.txtConvertVolume.Text
        ' Builds the same two-index key as in convertCapacity, but over five units, so pairs run
        ' from "00" to "44".
        ConvertStrMult = Trim(Str(frmMain.cboVolumeFrom.SelectedIndex)) & Trim(Str(frmMain.cboVolumeTo.SelectedIndex))

        Select Case ConvertStrMult
            Case "00", "11", "22", "33", "44"
                sngMultSelect = 1
            Case "01"
                sngMultSelect = 0.0005787037
            Case "02"
                sngMultSelect = 2.143347 * 10 ^ -5
            Case "03"
                sngMultSelect = 16.387064
            Case "04"
                sngMultSelect = 1.6387065 * 10 ^ -5
            Case "10"
                sngMultSelect = 1728
            Case "12"
                sngMultSelect = 0.037037037
            Case "13"
                sngMultSelect = 28316.846
            Case "14"
                sngMultSelect = 28316846 * 10 ^ -9
            Case "20"
                sngMultSelect = 46656
            Case "21"
                sngMultSelect = 27
            Case "23"
                sngMultSelect = 764554.9
            Case "24"
                sngMultSelect = 764554860 * 10 ^ -9
            Case "30"
                sngMultSelect = 0.061023746
            Case "31"
                sngMultSelect = 3.5314664 * 10 ^ -5
            Case "32"
                sngMultSelect = 1.30795 * 10 ^ -6
            Case "34"
                sngMultSelect = 1 * 10 ^ -6
            Case "40"
                sngMultSelect = 61023.742
            Case "41"
                sngMultSelect = 35.314667
            Case "42"
                sngMultSelect = 1.3079506
            Case "43"
                sngMultSelect = 1 * 10 ^ 6
        End Select

        frmMain.TxtAnswerVolume.Text = calcConvert(sngToConvertMult, sngMultSelect)

        Exit Sub
ErrorHandler:
        MsgBox("مقدار معتبر وارد کنید - دوباره سعی کنید یا خارج شوید", MsgBoxStyle.Critical, "خطا")
    End Sub

    Public Function calcConvert(ByVal sngToConvertMult As Single, ByVal sngMultSelect As Single) As Single
        ' Rounds to four decimals, so 3 × 0.56826127 shows as 1.7048.
        Return Math.Round(sngToConvertMult * sngMultSelect, 4)
    End Function
    Public Sub SaveList()
        Dim i As Integer

        ' FileMode.Create truncates any existing file, so each save replaces the whole list.
        Dim fsStream As New FileStream(AddBackSlash(Application.StartupPath) & "PrineRa_Wallpapers.dat", FileMode.Create, FileAccess.Write)
        Dim brWriter As New BinaryWriter(fsStream)

        Try
            ' Each row is written as four length-prefixed strings in column order. A row with
            ' fewer than four columns throws, which leads to the error message.
            For i = 0 To frmMain.lvWallPapers.Items.Count - 1
                With frmMain
                    brWriter.Write(.lvWallPapers.Items(i).Text)
                    brWriter.Write(.lvWallPapers.Items(i).SubItems(1).Text)
                    brWriter.Write(.lvWallPapers.Items(i).SubItems(2).Text)
                    brWriter.Write(.lvWallPapers.Items(i).SubItems(3).Text)
                End With
            Next

            brWriter.Flush()
            brWriter.Close()
        Catch ex As Exception
            MessageBox.Show("تنظیمات شما ذخیره نشد", "مدیریت کاغذدیواری", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs whether or not the writes succeeded, so the file handle is released even after
            ' a failure.
            fsStream.Close()
        End Try
    End Sub

    Public Sub GetList()
        Try
            If Not IO.File.Exists(AddBackSlash(Application.StartupPath) & "PrineRa_Wallpapers.dat") Then Exit Sub

            Dim AvailableItem As ListViewItem
            Dim fiTemp As FileInfo
            Dim FullName As String
            Dim CatName, Style, FileName As String

            Dim fsStream As New FileStream(AddBackSlash(Application.StartupPath) & "PrineRa_Wallpapers.dat", FileMode.Open, FileAccess.Read)
            Dim brReader As New BinaryReader(fsStream)
            brReader.BaseStream.Seek(0, SeekOrigin.Begin)

            ' PeekChar returns -1 at end of stream, which ends the loop after the last full
            ' record.
            Do While brReader.PeekChar <> -1
                ' The first string holds the saved item text. It is read only to keep the record
                ' aligned, and the displayed name is rebuilt from the path below.
                FileName = brReader.ReadString
                CatName = brReader.ReadString
                FullName = brReader.ReadString
                Style = brReader.ReadString

                ' Entries whose file no longer exists are skipped, so the next SaveList drops them
                ' from the file.
                If IO.File.Exists(FullName) = True Then
                    fiTemp = New FileInfo(FullName)
                    AvailableItem = New ListViewItem(fiTemp.Name)
                    AvailableItem.SubItems.Add(CatName)
                    AvailableItem.SubItems.Add(FullName)
                    AvailableItem.SubItems.Add(Style)
                    frmMain.lvWallPapers.Items.Add(AvailableItem)

                    fiTemp = Nothing
                End If
            Loop

            brReader.Close()
            fsStream.Close()
        Catch Ex As Exception
            ' Any read error abandons loading without a message, and rows already added stay in
            ' the list.
            Exit Sub
        End Try
    End Sub
    Public Function AddBackSlash(ByVal strItem As String) As String
        ' Needs a non-empty string, because Substring(-1) on an empty string throws
        ' ArgumentOutOfRangeException.
        If strItem.Substring(strItem.Length - 1) = "\" Then
            Return strItem
        Else
            Return strItem & "\"
        End If
    End Function
    Public Sub SetWallpaper(ByVal path As String, ByVal style As String)
        ' Matching ignores case, and any style other than the three listed leaves the wallpaper
        ' unchanged.
        Select Case style.ToLower
            Case "centered"
                myWallPaper.Change(path, Wallpaper.WallpaperStyle.Centered)
            Case "stretched"
                myWallPaper.Change(path, Wallpaper.WallpaperStyle.Stretched)
            Case "tiled"
                myWallPaper.Change(path, Wallpaper.WallpaperStyle.Tiled)
        End Select
    End Sub
End Module
