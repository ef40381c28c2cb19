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

End Class
