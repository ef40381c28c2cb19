''' <summary>
''' The progress of the wallpaper thumbnails (ExpandablePanel1): the thumbnail thread sets Value,
''' and the window closes once Value reaches Maximum.
''' </summary>
Public Class FrmProgress
    Inherits Form
    Private ReadOnly Bar As New ProgressBar With {.Dock = DockStyle.Fill}

    Public Sub New()
        Text = "مدیریت کاغذدیواری"
        ClientSize = New Size(300, 30)
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        StartPosition = FormStartPosition.CenterScreen
        ShowInTaskbar = False
        Controls.Add(Bar)
    End Sub

    Public Property Maximum As Integer
        Get
            Return Bar.Maximum
        End Get
        Set(ByVal value As Integer)
            Bar.Maximum = value
        End Set
    End Property

    Public Property Value As Integer
        Get
            Return Bar.Value
        End Get
        Set(ByVal value As Integer)
            ' The value is clamped because ProgressBar throws when Value exceeds Maximum.
            Bar.Value = Math.Min(value, Bar.Maximum)
            ' BeginInvoke posts Close to the form's own thread, since this setter runs on the
            ' thumbnail thread. It needs a window handle to exist.
            If value >= Bar.Maximum And IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Close))
        End Set
    End Property

    Protected Overrides Sub OnShown(ByVal e As EventArgs)
        MyBase.OnShown(e)
        ' If Value reached Maximum before the handle existed, the setter could not close the
        ' window, so the close happens here.
        If Bar.Value >= Bar.Maximum Then Close()
    End Sub
End Class
