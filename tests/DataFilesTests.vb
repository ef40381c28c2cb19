<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test loads a shipped XML file and checks a known entry. It then appends an item, saves and
''' reloads inside KeepFile, so the shipped file is restored however the test ends.
''' </summary>
Public Class DataFilesTests

    <Fact>
    Public Sub Hadis_xml_loads_and_round_trips()
        Dim book As New Ahadis
        book.Load()
        ' Three or more entries, each with text, shows that the file was parsed into real items.
        Assert.True(book.Hadis.Count >= 3)
        Assert.All(book.Hadis, Sub(h) Assert.False(String.IsNullOrEmpty(h.Text)))
        KeepFile("Hadis.xml", Sub()
                                  book.Hadis.Add(New Hadis With {.Text = "متن آزمایشی", .Narrator = "راوی"})
                                  book.Save()
                                  Dim again As New Ahadis
                                  again.Load()
                                  Assert.Equal("متن آزمایشی", again.Hadis.Last.Text)
                              End Sub)
    End Sub

    <Fact>
    Public Sub Province_xml_has_every_province_and_round_trips()
        Dim p As New province
        p.Load()
        Assert.Equal("تهران", p.Tehran(0).Name)
        ' Coordinates are stored as strings; Val parses this one, and both values are compared
        ' after rounding to two decimal places.
        Assert.Equal(35.69, Val(p.Tehran(0).Latitude), 2)
        ' Every public property of province is read as a collection of cities, and each must hold
        ' two or more. A property that is not an ICollection fails the CType here.
        For Each prop In GetType(province).GetProperties()
            Assert.True(CType(prop.GetValue(p), ICollection).Count >= 2, prop.Name)
        Next
        KeepFile("Province.xml", Sub()
                                     p.Yazd.Add(New Yazd With {.Name = "میبد", .Longitude = "54.01", .Latitude = "32.25"})
                                     p.Save()
                                     Dim again As New province
                                     again.Load()
                                     Assert.Equal("میبد", again.Yazd.Last.Name)
                                     ' Longitude is checked beside the name, so a new entry must
                                     ' keep its fields apart through save and load.
                                     Assert.Equal("54.01", again.Yazd.Last.Longitude)
                                 End Sub)
    End Sub

    <Fact>
    Public Sub Province_Code_xml_loads_and_round_trips()
        Dim codes As New Province_Code
        codes.Load()
        ' First finds the Tehran entry by city name; the code is a string, so its leading zero is
        ' part of the match.
        Assert.Equal("021", codes.CityCode.First(Function(c) c.City = "تهران").Code)
        KeepFile("Province_Code.xml", Sub()
                                          codes.CityCode.Add(New CityCode With {.Code = "035", .City = "میبد", .Province = "یزد"})
                                          codes.Save()
                                          Dim again As New Province_Code
                                          again.Load()
                                          Assert.Equal("میبد", again.CityCode.Last.City)
                                      End Sub)
    End Sub

End Class
