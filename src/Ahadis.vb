''' <summary>
''' Keeps a list of Hadis entries and stores it as XML in Hadis.xml in the application's startup
''' folder. Load fills the list from that file, and Save writes the whole object back. Only the
''' public Hadis property ends up in the XML, so the file path is never stored in it.
''' </summary>
<Serializable()> _
Public Class Ahadis
    Private X_FilePath As String = System.IO.Path.Combine(Application.StartupPath, "Hadis.xml")
    Private X_Hadis As List(Of Hadis)
    ''' <summary>
    ''' XmlSerializer needs a public parameterless constructor so that Load can create an Ahadis.
    ''' </summary>
    Public Sub New()
    End Sub
    Public Property Hadis() As List(Of Hadis)
        Get
            Return X_Hadis
        End Get
        Set(ByVal value As List(Of Hadis))
            X_Hadis = value
        End Set
    End Property

    Public Sub Load()
        ' If the file is missing, the list keeps its current value, which is Nothing on a new
        ' instance.
        If System.IO.File.Exists(X_FilePath) = False Then Exit Sub
        Dim xmlSerializer As New System.Xml.Serialization.XmlSerializer(GetType(Ahadis))
        Using readFileStream As New System.IO.StreamReader(X_FilePath)
            Dim AHadisIo As Ahadis = TryCast(xmlSerializer.Deserialize(readFileStream), Ahadis)
            ' Only the deserialized list is copied; if the cast gives Nothing, the current list
            ' stays as it is.
            If AHadisIo IsNot Nothing Then
                Me.Hadis = AHadisIo.Hadis
            End If
        End Using
    End Sub

    Public Sub Save()
        Dim xmlSerializer As New System.Xml.Serialization.XmlSerializer(GetType(Ahadis))
        ' StreamWriter creates the file or truncates it, so Save replaces any earlier contents.
        Using writeFileStream As New System.IO.StreamWriter(X_FilePath)
            xmlSerializer.Serialize(writeFileStream, Me)
        End Using
    End Sub

End Class
''' <summary>
''' One hadith of Hadis.xml: its text and who said it.
''' </summary>
<Serializable()> _
Public Class Hadis
    Public Property Text As String
    Public Property Narrator As String
End Class
