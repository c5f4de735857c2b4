Imports System.IO
Imports System.Xml.Serialization

''' <summary>
''' Per-form settings of the signed-in Windows user, kept as one XML file a form name in the
''' user's application-data folder (VelveZo\Ustawienia). A form derives its own class from
''' Ustawienie; it is stored and read back with its run-time type.
''' </summary>
Public Class Ustawienia

    Public Class Ustawienie
        Public pFormWindowState As FormWindowState = FormWindowState.Normal
    End Class

    Private ReadOnly Property Katalog() As String
        Get
            Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "VelveZo", "Ustawienia")
        End Get
    End Property

    ''' <summary>
    ''' Reads the settings saved under nazwa as the type of wzorzec (Ustawienie when none is given).
    ''' Nothing saved, or a file of another layout, gives wzorzec back.
    ''' </summary>
    Public Function Odczytaj(ByVal nazwa As String, Optional ByVal wzorzec As Ustawienie = Nothing) As Ustawienie
        Dim plik As String = Path.Combine(Katalog, nazwa + ".xml")
        If Not File.Exists(plik) Then Return wzorzec
        Try
            Dim typ As Type = IIf(wzorzec Is Nothing, GetType(Ustawienie), wzorzec.GetType())
            Using strumien As New FileStream(plik, FileMode.Open, FileAccess.Read)
                Return CType(New XmlSerializer(typ).Deserialize(strumien), Ustawienie)
            End Using
        Catch ex As Exception
            Return wzorzec
        End Try
    End Function

    Public Sub Zapisz(ByVal nazwa As String, ByVal ustawienie As Ustawienie)
        Directory.CreateDirectory(Katalog)
        Using strumien As New FileStream(Path.Combine(Katalog, nazwa + ".xml"), FileMode.Create, FileAccess.Write)
            Call New XmlSerializer(ustawienie.GetType()).Serialize(strumien, ustawienie)
        End Using
    End Sub
End Class
