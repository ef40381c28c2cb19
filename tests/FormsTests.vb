''' <summary>
''' Builds the main, month and event-editor forms through their designers. It checks that key views
''' are parented directly to the form and that images and texts are loaded. It then runs the main
''' form's view-switching methods and checks that labels and tab contents lie within their windows.
''' </summary>
Public Class FormsTests

    <Fact>
    Public Sub Designers_build_the_forms_with_their_views_and_resources()
        Using main As New FrmMain
            For Each view As Control In {main.GroupBox_Calendar, main.GroupBox_Search, main.GroupBox_About, main.GroupBox_Help, main.BubbleBarDown, main.PanelTop}
                Assert.Same(main, view.Parent)
            Next
            Assert.NotNull(main.PicAnimal1.Image)
            Assert.False(String.IsNullOrEmpty(main.LblInfo_Ghamari.Text))
            Assert.Same(main.RibbonPanel4, main.RibbonTabItem1.Panel)
        End Using
        Using month As New FrmMonthCal
            Assert.NotNull(month.BtnToday.Image)
        End Using
        Using editor As New FrmEventEditor
            Assert.NotNull(editor.PicEvent.Image)
        End Using
    End Sub

    <Fact>
    Public Sub The_today_view_the_converter_tabs_and_the_way_back_to_today_lie_inside_their_windows()
        Dim f As FrmMain = StartTests.Started()
        f.M_Calendar()
        For Each label As Control In {f.LblToday_Tol, f.LblFullSH_Tom, f.LblMiladi_Tom, f.LblEvent_Tom}
            ' The label's rectangle is mapped to the screen and back into the form's client space,
            ' so nesting in panels does not matter. The label name is the failure message.
            Assert.True(f.ClientRectangle.Contains(f.RectangleToClient(label.RectangleToScreen(label.ClientRectangle))), label.Name)
        Next
        f.M_Convert()
        For i As Integer = 0 To f.SuperTabConverter.Tabs.Count - 1
            f.SuperTabConverter.SelectedTabIndex = i
            ' Each tab's attached panel holds its controls. Their Bounds are relative to that
            ' panel, so they are compared with its client area directly.
            Dim panel As Control = CType(f.SuperTabConverter.Tabs(i), DevComponents.DotNetBar.SuperTabItem).AttachedControl
            For Each content As Control In panel.Controls
                Assert.True(panel.ClientRectangle.Contains(content.Bounds), content.Name)
            Next
        Next
        Using month As New FrmMonthCal
            month.Show()
            Assert.True(month.ClientRectangle.Contains(month.Button1.Bounds))
        End Using
    End Sub

End Class
