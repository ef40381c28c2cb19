Imports System.Runtime.InteropServices

Namespace Global.PrineRa.Win32

    ''' <summary>
    ''' Sets the desktop wallpaper: the picture is saved as a bitmap beside the executable, its path
    ''' and style are written under HKEY_CURRENT_USER\Control Panel\Desktop, and the desktop is told
    ''' to reload them. Where there is no user32 (Mono on Linux), the registry values stand in for
    ''' the desktop.
    ''' </summary>
    Public Class Wallpaper
        Public Enum WallpaperStyle
            Centered
            Tiled
            Stretched
        End Enum

        Public Sub Change(ByVal path As String, ByVal style As WallpaperStyle)
            Dim bitmapPath As String = IO.Path.Combine(Application.StartupPath, "PrineRa_Wallpaper.bmp")
            Using picture As Image = Image.FromFile(path)
                picture.Save(bitmapPath, Imaging.ImageFormat.Bmp)
            End Using
            Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Control Panel\Desktop")
                key.SetValue("WallpaperStyle", If(style = WallpaperStyle.Stretched, "2", "0"))
                key.SetValue("TileWallpaper", If(style = WallpaperStyle.Tiled, "1", "0"))
                key.SetValue("Wallpaper", bitmapPath)
            End Using
            Try
                PrineRa.Calendar_5.Win32.Messages.SystemParametersInfo(PrineRa.Calendar_5.Win32.Messages.SPI_SETDESKWALLPAPER, 0, bitmapPath, _
                    PrineRa.Calendar_5.Win32.Messages.SPIF_UPDATEINIFILE Or PrineRa.Calendar_5.Win32.Messages.SPIF_SENDWININICHANGE)
            Catch ex As DllNotFoundException
            Catch ex As EntryPointNotFoundException
                ' Mono maps user32.dll to a library that has no SystemParametersInfo.
            End Try
        End Sub
    End Class

End Namespace

Namespace Win32

    ''' <summary>The user32 message that tells the desktop to reload its wallpaper.</summary>
    Public Module Messages
        Public Const SPI_SETDESKWALLPAPER As Integer = 20
        Public Const SPIF_UPDATEINIFILE As Integer = 1
        Public Const SPIF_SENDWININICHANGE As Integer = 2

        <DllImport("user32.dll", CharSet:=CharSet.Auto)> _
        Public Function SystemParametersInfo(ByVal uAction As Integer, ByVal uParam As Integer, ByVal lpvParam As String, ByVal fuWinIni As Integer) As Integer
        End Function
    End Module

End Namespace
