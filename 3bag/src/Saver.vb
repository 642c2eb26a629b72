Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

''' <summary>
''' Writes and reads the settings file. A file that does not exist yet reads as new settings.
''' </summary>
Public Class Saver

    Public Shared Sub Save(ByVal obj As Object, ByVal FileName As String)
        Using stream As New FileStream(FileName, FileMode.Create)
            Dim formatter As New BinaryFormatter()
            formatter.Serialize(stream, obj)
        End Using
    End Sub

    Public Shared Function Read(ByVal FileName As String) As Object
        If Not File.Exists(FileName) Then Return New Settings()
        Using stream As New FileStream(FileName, FileMode.Open, FileAccess.Read)
            Dim formatter As New BinaryFormatter()
            Return formatter.Deserialize(stream)
        End Using
    End Function

End Class
