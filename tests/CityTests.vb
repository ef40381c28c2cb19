''' <summary>
''' Runs the city form's save and delete methods and checks the result in Province.xml and in the
''' main form's city lists. Opened raises the form's load handler before choosing province index 30,
''' the province the first test reads back as Yazd. The first test changes the file only inside
''' KeepFile, so the file is put back afterwards. The second test compares the file's bytes before
''' and after to prove that a refused save writes nothing.
''' </summary>
Public Class CityTests

    Private Shared Function Opened() As FrmCity
        Dim form As New FrmCity
        Raise(form, "FrmCity_Load")
        form.cmbProvince.SelectedIndex = 30
        Return form
    End Function

    <Fact>
    Public Sub A_city_added_in_FrmCity_is_saved_and_offered_by_Read_City()
        KeepFile("Province.xml",
            Sub()
                Dim form As FrmCity = Opened()
                form.txtName.Text = "میبد"
                form.txtLatitude.Text = "32.25"
                form.txtLongitude.Text = "54.01"
                ' With -1 the city is appended, so the reload below finds it as the last city of
                ' that province.
                Assert.True(form.SaveCity(-1))
                Dim p As New province
                p.Load()
                Assert.Equal("میبد", p.Yazd.Last.Name)
                ' Read_City fills the shared X_ lists from the main form's province box, so that
                ' box is set to the same index 30. The city's index in X_Name_City then finds its
                ' coordinates, which are kept as the typed strings.
                OwghatTests.Main.Cmbprovince.SelectedIndex = 30
                Read_City(OwghatTests.Main.Cmbprovince)
                Dim i As Integer = X_Name_City.IndexOf("میبد")
                Assert.Equal("32.25", X_latitude(i))
                Assert.Equal("54.01", X_longitude(i))
                Assert.Contains("میبد", OwghatTests.Main.Cmbcitys.Items.Cast(Of String))
                form.lstCities.SelectedIndex = form.lstCities.Items.IndexOf("میبد")
                form.DeleteCity(form.lstCities.SelectedIndex)
                Assert.DoesNotContain("میبد", form.lstCities.Items.Cast(Of String))
            End Sub)
    End Sub

    <Fact>
    Public Sub A_latitude_that_is_not_a_number_is_refused_and_nothing_saved()
        Dim file As String = Path.Combine(Application.StartupPath, "Province.xml")
        Dim before As Byte() = IO.File.ReadAllBytes(file)
        Dim form As FrmCity = Opened()
        form.txtName.Text = "میبد"
        form.txtLatitude.Text = "سی و دو"
        form.txtLongitude.Text = "54.01"
        ' Answering closes the validation message with OK and returns its text, which must mention
        ' a number.
        Dim messages = Answering(DialogResult.OK, Sub() Assert.False(form.SaveCity(-1)))
        Assert.Contains(messages, Function(m) m.Contains("عدد"))
        Assert.Equal(before, IO.File.ReadAllBytes(file))
    End Sub

End Class
