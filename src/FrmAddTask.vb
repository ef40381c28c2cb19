''' <summary>
''' Adds an alert, or with Edit changes one, in FrmMain's task list; on OK the list is saved to
''' tasks.dat and shown again in lsvTasks.
''' </summary>
Public Class FrmAddTask
    Private EditIndex As Integer = -1

    Private Sub FrmAddTask_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If cmbType.SelectedIndex < 0 Then cmbType.SelectedIndex = 0
        If cmbKind.SelectedIndex < 0 Then cmbKind.SelectedIndex = 0
    End Sub

    ''' <summary>Loads task index into the fields; OK then changes that task.</summary>
    Public Sub Edit(ByVal index As Integer)
        EditIndex = index
        Dim t As TaskItem = FrmMain.Tasks(index)
        txtName.Text = t.Name
        dtpDate.Text = M2S(t.WhenDate)
        dtpTime.Value = t.WhenDate
        cmbType.SelectedIndex = t.Type
        cmbKind.SelectedIndex = t.Kind
        txtMessage.Text = t.Message
        chkEnabled.Checked = t.Enabled
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Trim(txtName.Text) = "" Then
            MsgBox("لطفا نام هشدار را وارد کنید!", MsgBoxStyle.Exclamation, "هشدار")
            Exit Sub
        End If
        Dim day As Date
        Try
            day = S2M(dtpDate.Text)
        Catch ex As Exception
            MsgBox("لطفا تاریخ را به شیوه درست درج کنید", MsgBoxStyle.Exclamation, "هشدار")
            Exit Sub
        End Try
        FrmMain.SetTask(New TaskItem With {.Name = Trim(txtName.Text), .Type = Math.Max(0, cmbType.SelectedIndex), _
            .Kind = Math.Max(0, cmbKind.SelectedIndex), .Message = txtMessage.Text, .Enabled = chkEnabled.Checked, _
            .WhenDate = day.Add(dtpTime.Value.TimeOfDay - TimeSpan.FromSeconds(dtpTime.Value.Second))}, EditIndex)
        FrmMain.UpdateTasks()
        FrmMain.LoadTasks()
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub
End Class
