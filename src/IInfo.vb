' Plain data classes for calendar day entries, phone book entries, city area codes and city
' coordinates, plus three containers (PhoneBook, province, Province_Code) that store their lists
' as XML files beside the executable. Each container creates empty lists in its constructor. Load
' replaces them with the lists read from its file, and Save writes the whole object back, so the
' usual order is to construct, call Load, edit the lists and then call Save. XmlSerializer writes
' only public read/write properties, so the private file path fields never reach the XML. The
' Serializable attributes have no effect on XmlSerializer; it relies on each class's public
' parameterless constructor instead.
Imports System.Xml.Serialization
Imports System.IO
''' <summary>
''' One day entry for the Miladi list. It implements IInfo2 rather than IInfo, so it has no Holiday
''' member and cannot be passed where an IInfo is expected.
''' </summary>
<Serializable()> _
Public Class Miladi
    Implements IInfo2

    ''' <summary>
    ''' Backing field for Day. Every member here is a string, so callers must parse day and month
    ''' numbers themselves, and an unset value reads as Nothing.
    ''' </summary>
    Private X_Day As String
    Public Property Day As String Implements IInfo2.Day
        Get
            Return X_Day
        End Get
        Set(ByVal value As String)
            X_Day = value
        End Set
    End Property

    Private X_Month As String
    Public Property Month As String Implements IInfo2.Month
        Get
            Return X_Month
        End Get
        Set(ByVal value As String)
            X_Month = value
        End Set
    End Property

    Private X_Events As String
    Public Property Events As String Implements IInfo2.Events
        Get
            Return X_Events
        End Get
        Set(ByVal value As String)
            X_Events = value
        End Set
    End Property

    Private X_Dates As String
    Public Property Dates As String Implements IInfo2.Dates
        Get
            Return X_Dates
        End Get
        Set(ByVal value As String)
            X_Dates = value
        End Set
    End Property

    Private X_PicturePath As String
    ''' <summary>
    ''' Only the path text is stored. The image itself lives elsewhere, and nothing here checks that
    ''' the file exists.
    ''' </summary>
    Public Property PicturePath As String Implements IInfo2.PicturePath
        Get
            Return X_PicturePath
        End Get
        Set(ByVal value As String)
            X_PicturePath = value
        End Set
    End Property

End Class
''' <summary>
''' Has the same members as Shamsi and Ghamari and implements the full IInfo contract, including
''' Holiday, so all three can be handled through one IInfo reference.
''' </summary>
<Serializable()> _
Public Class Personal
    'this is for reading from and writing into the personal.xml file
    'public properties to handle by the serilizer and
    'the form is public cause the form should see these properties
    Implements IInfo

    Private X_Day As String
    Public Property Day As String Implements IInfo.Day
        Get
            Return X_Day
        End Get
        Set(ByVal value As String)
            X_Day = value
        End Set
    End Property

    Private X_Month As String
    Public Property Month As String Implements IInfo.Month
        Get
            Return X_Month
        End Get
        Set(ByVal value As String)
            X_Month = value
        End Set
    End Property

    Private X_Events As String
    Public Property Events As String Implements IInfo.Events
        Get
            Return X_Events
        End Get
        Set(ByVal value As String)
            X_Events = value
        End Set
    End Property

    Private X_Holiday As String
    ''' <summary>
    ''' Holiday is held as a string, not a Boolean, so whatever text the XML carries is kept as is,
    ''' and callers decide what counts as a holiday.
    ''' </summary>
    Public Property Holiday As String Implements IInfo.Holiday
        Get
            Return X_Holiday
        End Get
        Set(ByVal value As String)
            X_Holiday = value
        End Set
    End Property

    Private X_Dates As String
    Public Property Dates As String Implements IInfo.Dates
        Get
            Return X_Dates
        End Get
        Set(ByVal value As String)
            X_Dates = value
        End Set
    End Property

    Private X_PicturePath As String
    Public Property PicturePath As String Implements IInfo.PicturePath
        Get
            Return X_PicturePath
        End Get
        Set(ByVal value As String)
            X_PicturePath = value
        End Set
    End Property

End Class
''' <summary>
''' A phone book entry. It inherits PBInfo but hides PBInfo's Name with a Shadows property, so one
''' Phone object carries two separate name values.
''' </summary>
<Serializable()> _
Public Class Phone
    Inherits PBInfo

    Private X_Name As String
    ''' <summary>
    ''' Shadows, not Overrides: through a PBInfo variable the code reads and writes PBInfo.Name,
    ''' while through a Phone variable it uses X_Name. For example, CType(p, PBInfo).Name = "A"
    ''' leaves p.Name as Nothing.
    ''' </summary>
    Public Shadows Property Name() As String
        Get
            Return X_Name
        End Get
        Set(ByVal value As String)
            X_Name = value
        End Set
    End Property


    Private X_Family As String
    Public Property Family() As String
        Get
            Return X_Family
        End Get
        Set(ByVal value As String)
            X_Family = value
        End Set
    End Property
    Private X_Mobile_P As String
    Public Property Mobile_P() As String
        Get
            Return X_Mobile_P
        End Get
        Set(ByVal value As String)
            X_Mobile_P = value
        End Set
    End Property
    Private X_Mobile_B As String
    Public Property Mobile_B() As String
        Get
            Return X_Mobile_B
        End Get
        Set(ByVal value As String)
            X_Mobile_B = value
        End Set
    End Property
    Private X_Home As String
    Public Property Home() As String
        Get
            Return X_Home
        End Get
        Set(ByVal value As String)
            X_Home = value
        End Set
    End Property
    Private X_Address As String
    Public Property Address() As String
        Get
            Return X_Address
        End Get
        Set(ByVal value As String)
            X_Address = value
        End Set
    End Property
    Private X_Email As String
    Public Property Email() As String
        Get
            Return X_Email
        End Get
        Set(ByVal value As String)
            X_Email = value
        End Set
    End Property
    Private X_Fax As String
    Public Property Fax() As String
        Get
            Return X_Fax
        End Get
        Set(ByVal value As String)
            X_Fax = value
        End Set
    End Property
    ''' <summary>
    ''' Kept as a string with no date format enforced, so the value passes through the XML exactly
    ''' as entered.
    ''' </summary>
    Private X_Birthday As String
    Public Property Birthday() As String
        Get
            Return X_Birthday
        End Get
        Set(ByVal value As String)
            X_Birthday = value
        End Set
    End Property
    Private X_Group As String
    ''' <summary>
    ''' No list of allowed groups is enforced here; any text is accepted and stored as given.
    ''' </summary>
    Public Property Group() As String
        Get
            Return X_Group
        End Get
        Set(ByVal value As String)
            X_Group = value
        End Set
    End Property
    Private X_Note As String
    Public Property Note() As String
        Get
            Return X_Note
        End Get
        Set(ByVal value As String)
            X_Note = value
        End Set
    End Property
    Private X_Imagepath As String
    Public Property Imagepath() As String
        Get
            Return X_Imagepath
        End Get
        Set(ByVal value As String)
            X_Imagepath = value
        End Set
    End Property
End Class
''' <summary>
''' Container for all phone entries, stored in PhoneBook.xml in the application's startup folder.
''' The path is fixed when the object is built, and Phone is the only member that gets serialized.
''' </summary>
<Serializable()> _
Public Class PhoneBook
    'this is for reading from and writing into the Phonebook.xml file
    'public properties to handle by the serilizer and
    'the form is public cause the form should see these properties
    Private X_FilePath As String = System.IO.Path.Combine( _
    System.Windows.Forms.Application.StartupPath, "PhoneBook.xml") 'define path

    ''' <summary>
    ''' Holds the entries in file order. Load swaps in a different list object, so any reference to
    ''' this list taken before Load stops tracking the data.
    ''' </summary>
    Private X_Phone As List(Of Phone)
    Public Property Phone() As List(Of Phone)
        Get
            Return X_Phone
        End Get
        Set(ByVal value As List(Of Phone))
            X_Phone = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer calls this parameterless constructor when it builds the instance inside Load.
    ''' It also ensures Phone is never Nothing before Load or when the file is absent.
    ''' </summary>
    Public Sub New()
        Me.Phone = New List(Of Phone)

    End Sub
    ''' <summary>
    ''' Reads PhoneBook.xml into this instance. Call it before Save, because calling Save first
    ''' would overwrite the file with the empty list from the constructor.
    ''' </summary>
    Public Sub Load()
        ' A missing file is not an error: the method returns and Phone keeps its current contents,
        ' which are empty right after construction.
        If Not File.Exists(X_FilePath) Then Return

        ' The serializer expects a PhoneBook root and fills only its public Phone property. XML
        ' that does not match throws InvalidOperationException from Deserialize, and this method
        ' does not catch it.
        Dim x As New XmlSerializer(GetType(PhoneBook))
        ' The Using block closes the file even when Deserialize throws, so a later Save can still
        ' open it for writing.
        Using sr As New StreamReader(X_FilePath)
            ' Deserialize returns Object, and TryCast gives Nothing instead of throwing when the
            ' result is not a PhoneBook.
            Dim Book As PhoneBook = TryCast(x.Deserialize(sr), PhoneBook)

            If Book IsNot Nothing Then
                ' The loaded list replaces this one by reference rather than being merged, so any
                ' entries added before Load are dropped.
                Me.Phone = Book.Phone
            End If
        End Using
    End Sub
    ''' <summary>
    ''' Writes the whole object to PhoneBook.xml, replacing any earlier content. StreamWriter
    ''' creates the file if it is absent and writes UTF-8, and the startup folder must be writable
    ''' for this to succeed.
    ''' </summary>
    Public Sub Save()
        Dim x As New XmlSerializer(GetType(PhoneBook))
        Using sw As New StreamWriter(X_FilePath)
            ' X_FilePath stays out of the file because it is private, so a loaded object always
            ' keeps the path it was constructed with.
            x.Serialize(sw, Me)
        End Using
    End Sub
End Class
''' <summary>
''' Container for the city lists in Province.xml, with one List per CityInfo subclass, all read and
''' written in one pass. The subclasses add no members; their distinct types only keep the lists
''' apart.
''' </summary>
<Serializable()> _
Public Class province
    'this is for reading from and writing into the province.xml file
    'public properties to handle by the serilizer and
    'the form is public cause the form should see these properties
    Private X_FilePath As String = System.IO.Path.Combine( _
    System.Windows.Forms.Application.StartupPath, "Province.xml") 'define path

    ''' <summary>
    ''' Every list property follows this pattern. Adding a list means adding the property, creating
    ''' the list in New and copying it in Load; otherwise Load leaves it holding whatever it held
    ''' before.
    ''' </summary>
    Private X_Azarbayejan_SH As List(Of Azarbayejan_SH)
    Public Property Azarbayejan_SH() As List(Of Azarbayejan_SH)
        Get
            Return X_Azarbayejan_SH
        End Get
        Set(ByVal value As List(Of Azarbayejan_SH))
            X_Azarbayejan_SH = value
        End Set
    End Property

    Private X_Azarbayejan_GH As List(Of Azarbayejan_GH)
    Public Property Azarbayejan_GH() As List(Of Azarbayejan_GH)
        Get
            Return X_Azarbayejan_GH
        End Get
        Set(ByVal value As List(Of Azarbayejan_GH))
            X_Azarbayejan_GH = value
        End Set
    End Property

    Private X_Ardbil As List(Of Ardbil)
    Public Property Ardbil() As List(Of Ardbil)
        Get
            Return X_Ardbil
        End Get
        Set(ByVal value As List(Of Ardbil))
            X_Ardbil = value
        End Set
    End Property

    Private X_Esfahan As List(Of Esfahan)
    Public Property Esfahan() As List(Of Esfahan)
        Get
            Return X_Esfahan
        End Get
        Set(ByVal value As List(Of Esfahan))
            X_Esfahan = value
        End Set
    End Property

    Private X_Alborz As List(Of Alborz)
    Public Property Alborz() As List(Of Alborz)
        Get
            Return X_Alborz
        End Get
        Set(ByVal value As List(Of Alborz))
            X_Alborz = value
        End Set
    End Property

    Private X_Ilam As List(Of Ilam)
    Public Property Ilam() As List(Of Ilam)
        Get
            Return X_Ilam
        End Get
        Set(ByVal value As List(Of Ilam))
            X_Ilam = value
        End Set
    End Property

    Private X_Boshehr As List(Of Boshehr)
    Public Property Boshehr() As List(Of Boshehr)
        Get
            Return X_Boshehr
        End Get
        Set(ByVal value As List(Of Boshehr))
            X_Boshehr = value
        End Set
    End Property

    Private X_Tehran As List(Of Tehran)
    Public Property Tehran() As List(Of Tehran)
        Get
            Return X_Tehran
        End Get
        Set(ByVal value As List(Of Tehran))
            X_Tehran = value
        End Set
    End Property

    Private X_ChaharMahal As List(Of ChaharMahal)
    Public Property ChaharMahal() As List(Of ChaharMahal)
        Get
            Return X_ChaharMahal
        End Get
        Set(ByVal value As List(Of ChaharMahal))
            X_ChaharMahal = value
        End Set
    End Property

    Private X_Khorasan_J As List(Of Khorasan_J)
    Public Property Khorasan_J() As List(Of Khorasan_J)
        Get
            Return X_Khorasan_J
        End Get
        Set(ByVal value As List(Of Khorasan_J))
            X_Khorasan_J = value
        End Set
    End Property

    Private X_Khorasan_R As List(Of Khorasan_R)
    Public Property Khorasan_R() As List(Of Khorasan_R)
        Get
            Return X_Khorasan_R
        End Get
        Set(ByVal value As List(Of Khorasan_R))
            X_Khorasan_R = value
        End Set
    End Property

    Private X_Khorasan_SH As List(Of Khorasan_SH)
    Public Property Khorasan_SH() As List(Of Khorasan_SH)
        Get
            Return X_Khorasan_SH
        End Get
        Set(ByVal value As List(Of Khorasan_SH))
            X_Khorasan_SH = value
        End Set
    End Property

    Private X_Khozestan As List(Of Khozestan)
    Public Property Khozestan() As List(Of Khozestan)
        Get
            Return X_Khozestan
        End Get
        Set(ByVal value As List(Of Khozestan))
            X_Khozestan = value
        End Set
    End Property

    Private X_Zanjan As List(Of Zanjan)
    Public Property Zanjan() As List(Of Zanjan)
        Get
            Return X_Zanjan
        End Get
        Set(ByVal value As List(Of Zanjan))
            X_Zanjan = value
        End Set
    End Property

    Private X_Semnan As List(Of Semnan)
    Public Property Semnan() As List(Of Semnan)
        Get
            Return X_Semnan
        End Get
        Set(ByVal value As List(Of Semnan))
            X_Semnan = value
        End Set
    End Property

    Private X_Sistan As List(Of Sistan)
    Public Property Sistan() As List(Of Sistan)
        Get
            Return X_Sistan
        End Get
        Set(ByVal value As List(Of Sistan))
            X_Sistan = value
        End Set
    End Property

    Private X_Fars As List(Of Fars)
    Public Property Fars() As List(Of Fars)
        Get
            Return X_Fars
        End Get
        Set(ByVal value As List(Of Fars))
            X_Fars = value
        End Set
    End Property

    Private X_Qazvin As List(Of Qazvin)
    Public Property Qazvin() As List(Of Qazvin)
        Get
            Return X_Qazvin
        End Get
        Set(ByVal value As List(Of Qazvin))
            X_Qazvin = value
        End Set
    End Property

    Private X_Qom As List(Of Qom)
    Public Property Qom() As List(Of Qom)
        Get
            Return X_Qom
        End Get
        Set(ByVal value As List(Of Qom))
            X_Qom = value
        End Set
    End Property

    Private X_Kordestan As List(Of Kordestan)
    Public Property Kordestan() As List(Of Kordestan)
        Get
            Return X_Kordestan
        End Get
        Set(ByVal value As List(Of Kordestan))
            X_Kordestan = value
        End Set
    End Property

    Private X_Kerman As List(Of Kerman)
    Public Property Kerman() As List(Of Kerman)
        Get
            Return X_Kerman
        End Get
        Set(ByVal value As List(Of Kerman))
            X_Kerman = value
        End Set
    End Property

    Private X_Kermanshah As List(Of Kermanshah)
    Public Property Kermanshah() As List(Of Kermanshah)
        Get
            Return X_Kermanshah
        End Get
        Set(ByVal value As List(Of Kermanshah))
            X_Kermanshah = value
        End Set
    End Property

    Private X_Kohgiloye As List(Of Kohgiloye)
    Public Property Kohgiloye() As List(Of Kohgiloye)
        Get
            Return X_Kohgiloye
        End Get
        Set(ByVal value As List(Of Kohgiloye))
            X_Kohgiloye = value
        End Set
    End Property

    Private X_Golestan As List(Of Golestan)
    Public Property Golestan() As List(Of Golestan)
        Get
            Return X_Golestan
        End Get
        Set(ByVal value As List(Of Golestan))
            X_Golestan = value
        End Set
    End Property

    Private X_Guilan As List(Of Guilan)
    Public Property Guilan() As List(Of Guilan)
        Get
            Return X_Guilan
        End Get
        Set(ByVal value As List(Of Guilan))
            X_Guilan = value
        End Set
    End Property

    Private X_Lorestan As List(Of Lorestan)
    Public Property Lorestan() As List(Of Lorestan)
        Get
            Return X_Lorestan
        End Get
        Set(ByVal value As List(Of Lorestan))
            X_Lorestan = value
        End Set
    End Property

    Private X_Mazandaran As List(Of Mazandaran)
    Public Property Mazandaran() As List(Of Mazandaran)
        Get
            Return X_Mazandaran
        End Get
        Set(ByVal value As List(Of Mazandaran))
            X_Mazandaran = value
        End Set
    End Property

    Private X_Markazi As List(Of Markazi)
    Public Property Markazi() As List(Of Markazi)
        Get
            Return X_Markazi
        End Get
        Set(ByVal value As List(Of Markazi))
            X_Markazi = value
        End Set
    End Property

    Private X_Hormozgan As List(Of Hormozgan)
    Public Property Hormozgan() As List(Of Hormozgan)
        Get
            Return X_Hormozgan
        End Get
        Set(ByVal value As List(Of Hormozgan))
            X_Hormozgan = value
        End Set
    End Property

    Private X_Hamedan As List(Of Hamedan)
    Public Property Hamedan() As List(Of Hamedan)
        Get
            Return X_Hamedan
        End Get
        Set(ByVal value As List(Of Hamedan))
            X_Hamedan = value
        End Set
    End Property

    Private X_Yazd As List(Of Yazd)
    Public Property Yazd() As List(Of Yazd)
        Get
            Return X_Yazd
        End Get
        Set(ByVal value As List(Of Yazd))
            X_Yazd = value
        End Set
    End Property

    Private X_Others As List(Of Others)
    Public Property Others() As List(Of Others)
        Get
            Return X_Others
        End Get
        Set(ByVal value As List(Of Others))
            X_Others = value
        End Set
    End Property

    ''' <summary>
    ''' Creates all 32 lists so none is Nothing before Load or when Province.xml is absent.
    ''' XmlSerializer also runs this constructor when it builds the instance during Load.
    ''' </summary>
    Public Sub New()
        Me.Azarbayejan_SH = New List(Of Azarbayejan_SH)
        Me.Azarbayejan_GH = New List(Of Azarbayejan_GH)
        Me.Ardbil = New List(Of Ardbil)
        Me.Esfahan = New List(Of Esfahan)
        Me.Alborz = New List(Of Alborz)
        Me.Ilam = New List(Of Ilam)
        Me.Boshehr = New List(Of Boshehr)
        Me.Tehran = New List(Of Tehran)
        Me.ChaharMahal = New List(Of ChaharMahal)
        Me.Khorasan_J = New List(Of Khorasan_J)
        Me.Khorasan_R = New List(Of Khorasan_R)
        Me.Khorasan_SH = New List(Of Khorasan_SH)
        Me.Khozestan = New List(Of Khozestan)
        Me.Zanjan = New List(Of Zanjan)
        Me.Semnan = New List(Of Semnan)
        Me.Sistan = New List(Of Sistan)
        Me.Fars = New List(Of Fars)
        Me.Qazvin = New List(Of Qazvin)
        Me.Qom = New List(Of Qom)
        Me.Kordestan = New List(Of Kordestan)
        Me.Kerman = New List(Of Kerman)
        Me.Kermanshah = New List(Of Kermanshah)
        Me.Kohgiloye = New List(Of Kohgiloye)
        Me.Golestan = New List(Of Golestan)
        Me.Guilan = New List(Of Guilan)
        Me.Lorestan = New List(Of Lorestan)
        Me.Mazandaran = New List(Of Mazandaran)
        Me.Markazi = New List(Of Markazi)
        Me.Hormozgan = New List(Of Hormozgan)
        Me.Hamedan = New List(Of Hamedan)
        Me.Yazd = New List(Of Yazd)
        Me.Others = New List(Of Others)
    End Sub
    ''' <summary>
    ''' Reads Province.xml and swaps in each of the 32 lists. A missing file leaves the empty lists
    ''' from New in place.
    ''' </summary>
    Public Sub Load()
        If Not File.Exists(X_FilePath) Then Return

        ' The root element must match the province type. Malformed XML makes Deserialize throw,
        ' and the Using block still closes the file.
        Dim x As New XmlSerializer(GetType(province))
        Using sr As New StreamReader(X_FilePath)
            Dim prv As province = TryCast(x.Deserialize(sr), province)

            ' If the cast fails, none of the lists change. The assignments below cannot throw, so
            ' the object is never left with a mix of old and new lists.
            If prv IsNot Nothing Then
                Me.Azarbayejan_SH = prv.Azarbayejan_SH
                Me.Azarbayejan_GH = prv.Azarbayejan_GH
                Me.Ardbil = prv.Ardbil
                Me.Esfahan = prv.Esfahan
                Me.Alborz = prv.Alborz
                Me.Ilam = prv.Ilam
                Me.Boshehr = prv.Boshehr
                Me.Tehran = prv.Tehran
                Me.ChaharMahal = prv.ChaharMahal
                Me.Khorasan_J = prv.Khorasan_J
                Me.Khorasan_R = prv.Khorasan_R
                Me.Khorasan_SH = prv.Khorasan_SH
                Me.Khozestan = prv.Khozestan
                Me.Zanjan = prv.Zanjan
                Me.Semnan = prv.Semnan
                Me.Sistan = prv.Sistan
                Me.Fars = prv.Fars
                Me.Qazvin = prv.Qazvin
                Me.Qom = prv.Qom
                Me.Kordestan = prv.Kordestan
                Me.Kerman = prv.Kerman
                Me.Kermanshah = prv.Kermanshah
                Me.Kohgiloye = prv.Kohgiloye
                Me.Golestan = prv.Golestan
                Me.Guilan = prv.Guilan
                Me.Lorestan = prv.Lorestan
                Me.Mazandaran = prv.Mazandaran
                Me.Markazi = prv.Markazi
                Me.Hormozgan = prv.Hormozgan
                Me.Hamedan = prv.Hamedan
                Me.Yazd = prv.Yazd
                Me.Others = prv.Others
            End If
        End Using
    End Sub
    ''' <summary>
    ''' Overwrites Province.xml with all 32 lists at once, so saving after editing one province also
    ''' rewrites every other list from memory.
    ''' </summary>
    Public Sub Save()
        Dim x As New XmlSerializer(GetType(province))
        Using sw As New StreamWriter(X_FilePath)
            x.Serialize(sw, Me)
        End Using
    End Sub
End Class
''' <summary>
''' Container for Province_Code.xml, a flat list of CityCode entries. Load and Save follow the same
''' pattern as PhoneBook.
''' </summary>
<Serializable()> _
Public Class Province_Code
    'this is for reading from and writing into the Province_Code.xml file
    'public properties to handle by the serilizer and
    'the form is public cause the form should see these properties
    Private X_FilePath As String = System.IO.Path.Combine( _
    System.Windows.Forms.Application.StartupPath, "Province_Code.xml") 'define path

    ''' <summary>
    ''' One flat list for every province. Each entry carries its Province as text, instead of being
    ''' grouped into a list per province as in the province class.
    ''' </summary>
    Private X_CityCode As List(Of CityCode)
    Public Property CityCode() As List(Of CityCode)
        Get
            Return X_CityCode
        End Get
        Set(ByVal value As List(Of CityCode))
            X_CityCode = value
        End Set
    End Property

    ''' <summary>
    ''' Keeps CityCode non-null when the file is missing, and serves as the constructor
    ''' XmlSerializer needs during Load.
    ''' </summary>
    Public Sub New()
        Me.CityCode = New List(Of CityCode)
    End Sub
    ''' <summary>
    ''' A missing file returns early with the list unchanged. Otherwise the file's list replaces
    ''' CityCode by reference.
    ''' </summary>
    Public Sub Load()
        If Not File.Exists(X_FilePath) Then Return

        Dim x As New XmlSerializer(GetType(Province_Code))
        Using sr As New StreamReader(X_FilePath)
            Dim cyt As Province_Code = TryCast(x.Deserialize(sr), Province_Code)

            ' A deserialized result that is not a Province_Code leaves CityCode as it was.
            If cyt IsNot Nothing Then
                Me.CityCode = cyt.CityCode
            End If
        End Using
    End Sub
    ''' <summary>
    ''' Overwrites Province_Code.xml with the current CityCode list. Calling it before Load would
    ''' replace the stored codes with an empty list.
    ''' </summary>
    Public Sub Save()
        Dim x As New XmlSerializer(GetType(Province_Code))
        Using sw As New StreamWriter(X_FilePath)
            x.Serialize(sw, Me)
        End Using
    End Sub
End Class
''' <summary>
''' Day entry for the Shamsi list, with exactly the same members as Personal and Ghamari.
''' </summary>
<Serializable()> _
Public Class Shamsi
    'this is for reading from and writing into the shamsi.xml file
    'public properties to handle by the serilizer and
    'the form is public cause the form should see these properties
    Implements IInfo

    ''' <summary>
    ''' Day and Month are strings, so comparing them as text treats "1" and "01" as different.
    ''' Convert them to numbers first when matching against a calendar date.
    ''' </summary>
    Private X_Day As String
    Public Property Day As String Implements IInfo.Day
        Get
            Return X_Day
        End Get
        Set(ByVal value As String)
            X_Day = value
        End Set
    End Property

    Private X_Month As String
    Public Property Month As String Implements IInfo.Month
        Get
            Return X_Month
        End Get
        Set(ByVal value As String)
            X_Month = value
        End Set
    End Property

    Private X_Events As String
    Public Property Events As String Implements IInfo.Events
        Get
            Return X_Events
        End Get
        Set(ByVal value As String)
            X_Events = value
        End Set
    End Property

    Private X_Holiday As String
    Public Property Holiday As String Implements IInfo.Holiday
        Get
            Return X_Holiday
        End Get
        Set(ByVal value As String)
            X_Holiday = value
        End Set
    End Property

    Private X_Dates As String
    Public Property Dates As String Implements IInfo.Dates
        Get
            Return X_Dates
        End Get
        Set(ByVal value As String)
            X_Dates = value
        End Set
    End Property

    Private X_PicturePath As String
    Public Property PicturePath As String Implements IInfo.PicturePath
        Get
            Return X_PicturePath
        End Get
        Set(ByVal value As String)
            X_PicturePath = value
        End Set
    End Property

End Class
''' <summary>
''' The day, month, event text, holiday flag, date text and picture path of one day of an event
''' list (Shamsi, Ghamari, Personal).
''' </summary>
Public Interface IInfo
    Property Day As String
    Property Month As String
    Property Events As String
    ''' <summary>
    ''' Holiday is text, and the interface fixes no format for it.
    ''' </summary>
    Property Holiday As String
    Property Dates As String
    ''' <summary>
    ''' Every member is read/write, which XmlSerializer needs to round-trip an implementer; a
    ''' get-only property would be skipped on Save.
    ''' </summary>
    Property PicturePath As String
End Interface
''' <summary>
''' IInfo without the holiday flag (Miladi).
''' </summary>
Public Interface IInfo2
    ''' <summary>
    ''' The members match IInfo except for Holiday, so code written against IInfo2 can read any
    ''' IInfo object's shared members only by copying them, since the two interfaces are unrelated
    ''' types.
    ''' </summary>
    Property Day As String
    Property Month As String
    Property Events As String
    Property Dates As String
    Property PicturePath As String
End Interface
''' <summary>
''' The base of a phone book entry.
''' </summary>
<Serializable()> _
Public Class PBInfo
    ''' <summary>
    ''' A plain auto-property. Phone hides it with its own Name, so for a Phone this value is
    ''' reached only through a PBInfo-typed reference.
    ''' </summary>
    Public Property Name As String
End Class
''' <summary>
''' One city of Province_Code.xml with its telephone area code.
''' </summary>
<Serializable()> _
Public Class CityCode
    ''' <summary>
    ''' Code is kept as text, so a leading zero survives the XML round trip, for example "021" stays
    ''' "021" instead of becoming 21.
    ''' </summary>
    Public Property Code As String
    Public Property City As String
    Public Property Province As String
End Class
''' <summary>
''' One city of a province in Province.xml: its name and the longitude and latitude, in degrees,
''' that the prayer times are computed for.
''' </summary>
<Serializable()> _
Public Class CityInfo
    ''' <summary>
    ''' Longitude and Latitude are strings, so any calculation must parse them, and the current
    ''' culture's decimal separator affects how a value such as "51.4" parses.
    ''' </summary>
    Public Property Name As String
    Public Property Longitude As String
    Public Property Latitude As String
End Class
''' <summary>
''' Each subclass adds no members. XmlSerializer names list items after their type, so each province
''' list in the province class writes its entries under its own element name, such as Tehran.
''' </summary>
Public Class Azarbayejan_SH : Inherits CityInfo : End Class
Public Class Azarbayejan_GH : Inherits CityInfo : End Class
Public Class Ardbil : Inherits CityInfo : End Class
Public Class Esfahan : Inherits CityInfo : End Class
Public Class Alborz : Inherits CityInfo : End Class
Public Class Ilam : Inherits CityInfo : End Class
Public Class Boshehr : Inherits CityInfo : End Class
Public Class Tehran : Inherits CityInfo : End Class
Public Class ChaharMahal : Inherits CityInfo : End Class
Public Class Khorasan_J : Inherits CityInfo : End Class
Public Class Khorasan_R : Inherits CityInfo : End Class
Public Class Khorasan_SH : Inherits CityInfo : End Class
Public Class Khozestan : Inherits CityInfo : End Class
Public Class Zanjan : Inherits CityInfo : End Class
Public Class Semnan : Inherits CityInfo : End Class
Public Class Sistan : Inherits CityInfo : End Class
Public Class Fars : Inherits CityInfo : End Class
Public Class Qazvin : Inherits CityInfo : End Class
Public Class Qom : Inherits CityInfo : End Class
Public Class Kordestan : Inherits CityInfo : End Class
Public Class Kerman : Inherits CityInfo : End Class
Public Class Kermanshah : Inherits CityInfo : End Class
Public Class Kohgiloye : Inherits CityInfo : End Class
Public Class Golestan : Inherits CityInfo : End Class
Public Class Guilan : Inherits CityInfo : End Class
Public Class Lorestan : Inherits CityInfo : End Class
Public Class Mazandaran : Inherits CityInfo : End Class
Public Class Markazi : Inherits CityInfo : End Class
Public Class Hormozgan : Inherits CityInfo : End Class
Public Class Hamedan : Inherits CityInfo : End Class
Public Class Yazd : Inherits CityInfo : End Class
Public Class Others : Inherits CityInfo : End Class
''' <summary>
''' One day of the lunar (Hijri) year, with the same members and IInfo contract as Shamsi.
''' </summary>
<Serializable()> _
Public Class Ghamari
    'this is for reading from and writing into the ghamari.xml file
    'public properties to handle by the serilizer and
    'the form is public cause the form should see these properties
    Implements IInfo

    ''' <summary>
    ''' The members match Shamsi one for one. A change to the IInfo contract must be made in Shamsi,
    ''' Personal and Ghamari alike.
    ''' </summary>
    Private X_Day As String
    Public Property Day As String Implements IInfo.Day
        Get
            Return X_Day
        End Get
        Set(ByVal value As String)
            X_Day = value
        End Set
    End Property

    Private X_Month As String
    Public Property Month As String Implements IInfo.Month
        Get
            Return X_Month
        End Get
        Set(ByVal value As String)
            X_Month = value
        End Set
    End Property

    Private X_Events As String
    Public Property Events As String Implements IInfo.Events
        Get
            Return X_Events
        End Get
        Set(ByVal value As String)
            X_Events = value
        End Set
    End Property

    Private X_Holiday As String
    Public Property Holiday As String Implements IInfo.Holiday
        Get
            Return X_Holiday
        End Get
        Set(ByVal value As String)
            X_Holiday = value
        End Set
    End Property

    Private X_Dates As String
    Public Property Dates As String Implements IInfo.Dates
        Get
            Return X_Dates
        End Get
        Set(ByVal value As String)
            X_Dates = value
        End Set
    End Property

    Private X_PicturePath As String
    Public Property PicturePath As String Implements IInfo.PicturePath
        Get
            Return X_PicturePath
        End Get
        Set(ByVal value As String)
            X_PicturePath = value
        End Set
    End Property

End Class
