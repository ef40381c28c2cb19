''' <summary>
''' Adds, changes and deletes the cities of Province.xml that the prayer times are computed for;
''' after a change the prayer-times view lists the cities again.
''' </summary>
Public Class FrmCity
    Private Cities As New province

    Private Sub FrmCity_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbProvince.Items.Clear()
        cmbProvince.Items.AddRange(FrmMain.Cmbprovince.Items.Cast(Of Object).ToArray())
        cmbProvince.SelectedIndex = Math.Max(0, FrmMain.Cmbprovince.SelectedIndex)
    End Sub

    Private Sub cmbProvince_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbProvince.SelectedIndexChanged
        ShowCities()
    End Sub

    ''' <summary>The cities of the chosen province, read again from Province.xml.</summary>
    Public Sub ShowCities()
        Cities = New province
        Cities.Load()
        lstCities.Items.Clear()
        Dim list As IList = ProvinceCities(Cities, cmbProvince.SelectedIndex)
        If list Is Nothing Then Exit Sub
        For Each c As CityInfo In list
            lstCities.Items.Add(c.Name)
        Next
    End Sub

    Private Sub lstCities_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstCities.SelectedIndexChanged
        If lstCities.SelectedIndex < 0 Then Exit Sub
        Dim c As CityInfo = ProvinceCities(Cities, cmbProvince.SelectedIndex)(lstCities.SelectedIndex)
        txtName.Text = c.Name
        txtLatitude.Text = c.Latitude
        txtLongitude.Text = c.Longitude
    End Sub

    ''' <summary>
    ''' Puts the fields into city index of the chosen province (-1 adds a city) and saves; an empty
    ''' name, a coordinate that is not a number, or no province is refused with a message.
    ''' </summary>
    Public Function SaveCity(ByVal index As Integer) As Boolean
        Dim list As IList = ProvinceCities(Cities, cmbProvince.SelectedIndex)
        If list Is Nothing Then
            MsgBox("لطفا استان را انتخاب کنید!", MsgBoxStyle.Exclamation, "Error")
            Return False
        End If
        If Trim(txtName.Text) = "" Then
            MsgBox("لطفا نام شهر را وارد کنید!", MsgBoxStyle.Exclamation, "Error")
            Return False
        End If
        If Not IsNumeric(txtLatitude.Text) Or Not IsNumeric(txtLongitude.Text) Then
            MsgBox("طول و عرض جغرافیایی باید عدد باشند!", MsgBoxStyle.Exclamation, "Error")
            Return False
        End If
        Dim c As CityInfo = If(index < 0, Activator.CreateInstance(list.GetType().GetGenericArguments(0)), list(index))
        c.Name = Trim(txtName.Text)
        c.Latitude = Trim(txtLatitude.Text)
        c.Longitude = Trim(txtLongitude.Text)
        If index < 0 Then list.Add(c)
        Saved()
        Return True
    End Function

    Public Sub DeleteCity(ByVal index As Integer)
        ProvinceCities(Cities, cmbProvince.SelectedIndex).RemoveAt(index)
        Saved()
    End Sub

    ''' <summary>Writes Province.xml and shows the cities here and in the prayer-times view again.</summary>
    Private Sub Saved()
        Cities.Save()
        ShowCities()
        Dim city As Integer = FrmMain.Cmbcitys.SelectedIndex
        Read_City(FrmMain.Cmbprovince)
        If city < FrmMain.Cmbcitys.Items.Count Then FrmMain.Cmbcitys.SelectedIndex = city
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        SaveCity(-1)
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If lstCities.SelectedIndex >= 0 Then SaveCity(lstCities.SelectedIndex)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If lstCities.SelectedIndex < 0 Then Exit Sub
        If MessageBox.Show("حذف؟" & vbNewLine & lstCities.Text, Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
            MessageBoxDefaultButton.Button2, MessageBoxOptions.RightAlign) = Windows.Forms.DialogResult.Yes Then DeleteCity(lstCities.SelectedIndex)
    End Sub
End Class
