Namespace Global.SFDL.Core

    Public Class Tools

        ''' <summary>
        ''' Writes the object to the file as XML. Failures reach the caller.
        ''' </summary>
        Public Sub XMLSerialize(ByVal obj As Object, ByVal filename As String)
            Dim serializer As New Xml.Serialization.XmlSerializer(obj.GetType)
            Using writer As New IO.StreamWriter(filename)
                serializer.Serialize(writer, obj)
            End Using
        End Sub

        ''' <summary>
        ''' Reads an object of the given object's type back from the XML file.
        ''' </summary>
        Public Function XMLDeserialize(ByVal obj As Object, ByVal filename As String) As Object
            Dim serializer As New Xml.Serialization.XmlSerializer(obj.GetType)
            Using reader As New IO.StreamReader(filename)
                Return serializer.Deserialize(reader)
            End Using
        End Function

    End Class

End Namespace
