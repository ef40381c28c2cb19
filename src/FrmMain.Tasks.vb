Imports System
Imports System.Management
Imports System.Security.Cryptography

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form




#Region "Alerts"
    ''' <summary>The alerts, in the order of lsvTasks' rows; Nothing when there are none.</summary>
    Public Tasks() As TaskItem

    Private Shared ReadOnly TasksFile As String = AppDomain.CurrentDomain.BaseDirectory & "tasks.dat"

    ''' <summary>Reads tasks.dat; a missing file leaves no tasks.</summary>
    Public Sub ReadTasks()
        Tasks = Nothing
        If Not File.Exists(TasksFile) Then Exit Sub
        Using reader As New BinaryReader(File.OpenRead(TasksFile))
            Dim count As Integer = reader.ReadInt32()
            If count = 0 Then Exit Sub
            ReDim Tasks(count - 1)
            For i As Integer = 0 To count - 1
                Tasks(i) = New TaskItem With {.Name = reader.ReadString(), .Type = reader.ReadInt32(), .Enabled = reader.ReadBoolean(), _
                    .WhenDate = Date.FromBinary(reader.ReadInt64()), .Kind = reader.ReadInt32(), .Message = reader.ReadString()}
            Next
        End Using
    End Sub

    ''' <summary>Writes the tasks to tasks.dat.</summary>
    Public Sub UpdateTasks()
        Using writer As New BinaryWriter(File.Create(TasksFile))
            writer.Write(If(Tasks Is Nothing, 0, Tasks.Length))
            If Tasks Is Nothing Then Exit Sub
            For Each t As TaskItem In Tasks
                writer.Write(t.Name)
                writer.Write(t.Type)
                writer.Write(t.Enabled)
                writer.Write(t.WhenDate.ToBinary())
                writer.Write(t.Kind)
                writer.Write(t.Message)
            Next
        End Using
    End Sub

    ''' <summary>Adds a task at the end, or puts it in place of task index.</summary>
    Public Sub SetTask(ByVal task As TaskItem, Optional ByVal index As Integer = -1)
        If index < 0 Then
            index = If(Tasks Is Nothing, 0, Tasks.Length)
            ReDim Preserve Tasks(index)
        End If
        Tasks(index) = task
    End Sub

    Public Sub RemoveTask(ByVal index As Integer)
        Dim rest As List(Of TaskItem) = Tasks.ToList()
        rest.RemoveAt(index)
        Tasks = If(rest.Count = 0, Nothing, rest.ToArray())
    End Sub

    ''' <summary>One row of lsvTasks a task, in order: name, time, alert kind and status.</summary>
    Public Sub LoadTasks()
        lsvTasks.Items.Clear()
        If Tasks Is Nothing Then Exit Sub
        For i As Integer = 0 To Tasks.Length - 1
            Dim t As TaskItem = Tasks(i)
            Dim row As New ListViewItem(t.Name)
            row.SubItems.Add(t.WhenText())
            row.SubItems.Add(If(t.Kind = 0, "بالون", "پیغام"))
            row.SubItems.Add("انتظار")
            row.Tag = i
            row.Checked = t.Enabled
            lsvTasks.Items.Add(row)
        Next
    End Sub

    ''' <summary>Shows task index to the user, as a tray balloon or a message as its kind says.</summary>
    Public Sub RunTask(ByVal index As Integer, ByVal notify As Boolean)
        If Not notify Then Exit Sub
        Dim t As TaskItem = Tasks(index)
        If t.Kind = 0 Then
            NotifyIcon1.ShowBalloonTip(10000, t.Name, If(t.Message = "", t.Name, t.Message), ToolTipIcon.Info)
        Else
            MessageBox.Show(If(t.Message = "", t.Name, t.Message), t.Name, MessageBoxButtons.OK, MessageBoxIcon.Information, _
                MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
        End If
    End Sub
#End Region

#Region "Password"
    Private Shared Function Hash(ByVal password As String) As String
        Using sha As SHA256 = SHA256.Create()
            Return Convert.ToBase64String(sha.ComputeHash(System.Text.Encoding.UTF8.GetBytes(password)))
        End Using
    End Function

    ''' <summary>Keeps the password's hash in the settings; an empty text removes the password.</summary>
    Public Sub SetPassword(ByVal password As String)
        My.Settings.Password = If(password = "", "", Hash(password))
        My.Settings.Save()
    End Sub

    ''' <summary>The stored password's text passes; while none is stored, the lock lets any entry in.</summary>
    Public Function PasswordVerification(ByVal password As String) As Boolean
        Return My.Settings.Password = "" OrElse (password <> "" AndAlso Hash(password) = My.Settings.Password)
    End Function

    ''' <summary>Brings the password controls in line with My.Settings.PasswordType.</summary>
    Public Sub UpdateSettingsGroup()
        Dim withPassword As Boolean = (My.Settings.PasswordType = 1)
        rdbPasswordAnything.Checked = withPassword
        rdbPasswordNo.Checked = Not withPassword
        txtPassword.Enabled = withPassword
        txtPasswordAgain.Enabled = withPassword
        lblPasswordNote.Visible = withPassword And My.Settings.Password = ""
    End Sub
#End Region

End Class

''' <summary>
''' An alert: Type 0 once at WhenDate's date and minute, 1 when the program starts with
''' -startup on WhenDate's date, 2 daily at WhenDate's time, 3 whenever the program starts with
''' -startup. Kind 0 shows it as a tray balloon, 1 as a message.
''' </summary>
Public Class TaskItem
    Public Property Name As String = ""
    Public Property Type As Integer
    Public Property Enabled As Boolean = True
    Public Property WhenDate As Date
    Public Property Kind As Integer
    Public Property Message As String = ""

    ''' <summary>The time column of lsvTasks.</summary>
    Public Function WhenText() As String
        Select Case Type
            Case 0
                Return M2S(WhenDate) & " " & Format(WhenDate, "HH:mm")
            Case 1
                Return M2S(WhenDate)
            Case 2
                Return "هر روز " & Format(WhenDate, "HH:mm")
            Case Else
                Return "هنگام اجرای برنامه"
        End Select
    End Function
End Class
