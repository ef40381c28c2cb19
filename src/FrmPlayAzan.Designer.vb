<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPlayAzan
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.ReflectLBLOClock2 = New DevComponents.DotNetBar.Controls.ReflectionLabel
        Me.ReflectLBLOClock = New DevComponents.DotNetBar.Controls.ReflectionLabel
        Me.BtnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(10, 8)
        Me.Label1.Size = New System.Drawing.Size(240, 25)
        Me.Label1.Text = "اذان"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'ReflectLBLOClock2
        '
        Me.ReflectLBLOClock2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.ReflectLBLOClock2.Location = New System.Drawing.Point(10, 36)
        Me.ReflectLBLOClock2.Size = New System.Drawing.Size(240, 30)
        Me.ReflectLBLOClock2.Text = "00:00:00"
        Me.ReflectLBLOClock2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReflectLBLOClock2.Name = "ReflectLBLOClock2"
        Me.ReflectLBLOClock2.TabIndex = 1
        '
        'ReflectLBLOClock
        '
        Me.ReflectLBLOClock.Location = New System.Drawing.Point(10, 70)
        Me.ReflectLBLOClock.Size = New System.Drawing.Size(240, 20)
        Me.ReflectLBLOClock.Text = "00:00:00"
        Me.ReflectLBLOClock.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReflectLBLOClock.Name = "ReflectLBLOClock"
        Me.ReflectLBLOClock.TabIndex = 2
        '
        'BtnClose
        '
        Me.BtnClose.Location = New System.Drawing.Point(90, 98)
        Me.BtnClose.Size = New System.Drawing.Size(80, 26)
        Me.BtnClose.Text = "بستن"
        Me.BtnClose.UseVisualStyleBackColor = True
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.TabIndex = 3
        '
        'FrmPlayAzan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnClose
        Me.ClientSize = New System.Drawing.Size(260, 135)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ReflectLBLOClock2)
        Me.Controls.Add(Me.ReflectLBLOClock)
        Me.Controls.Add(Me.BtnClose)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.TopMost = True
        Me.Name = "FrmPlayAzan"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "اذان"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ReflectLBLOClock2 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents ReflectLBLOClock As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents BtnClose As System.Windows.Forms.Button
End Class
