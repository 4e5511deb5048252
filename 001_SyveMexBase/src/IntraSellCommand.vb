Imports System.IO
Imports System.Xml.Serialization

''' <summary>
''' A command for the client that carries it out. Serialize gives the text kept in tasks.Parameter;
''' CommandSerializer.Deserialize gives back the same subclass with its values.
''' </summary>
<XmlInclude(GetType(IntraSellVorgangCommand)), XmlInclude(GetType(IntraSellVorgangInfoCommand)), XmlInclude(GetType(IntraSellVorgangStatusCommand))>
Public Class IntraSellCommand
    Public Function Serialize() As String
        Using writer As New StringWriter
            CommandSerializer.Serializer.Serialize(writer, Me)
            Return writer.ToString
        End Using
    End Function
End Class

''' <summary>
''' A command for one document (Typ-Nummer).
''' </summary>
Public Class IntraSellVorgangCommand
    Inherits IntraSellCommand
    Public command As IntraSellCommands
    Public Typ As String
    Public Nummer As Integer
End Class

Public Class IntraSellVorgangInfoCommand
    Inherits IntraSellVorgangCommand
    Public Info As String
End Class

Public Class IntraSellVorgangStatusCommand
    Inherits IntraSellVorgangCommand
    Public Status As String
End Class

Public Module CommandSerializer
    Friend Serializer As New XmlSerializer(GetType(IntraSellCommand))

    Public Function Deserialize(ByVal text As String) As IntraSellCommand
        Using reader As New StringReader(text)
            Return CType(Serializer.Deserialize(reader), IntraSellCommand)
        End Using
    End Function
End Module
