''' <summary>Shows which azan it is and its time, with the clock that Timer1 of FrmMain keeps.</summary>
Public Class FrmPlayAzan

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Hide()
    End Sub
End Class
