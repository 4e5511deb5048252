' Rewrites the running application's config file so that each connectionStrings child whose first
' attribute equals KeyName gets its second attribute set to KeyValue.
Imports System.Xml

''' <summary>
''' Klasse zum Laden und anpassen der Verbindungsstrings.
''' </summary>
Public Class AppConfigFileSettings
    Public Shared Sub UpdateAppSettings(ByVal KeyName As String, ByVal KeyValue As String)
        Dim doc As New XmlDocument
        doc.Load(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile)
        For Each elem As XmlElement In doc.DocumentElement
            If elem.Name = "connectionStrings" Then
                For Each node As XmlNode In elem.ChildNodes
                    ' Matching goes by attribute position, not name, and entries with fewer than
                    ' two attributes are skipped.
                    If node.Attributes IsNot Nothing AndAlso node.Attributes.Count > 1 AndAlso ((node.Attributes(0).Value = KeyName)) Then
                        node.Attributes(1).Value = KeyValue
                    End If
                Next
            End If
        Next
        ' Every matching entry is changed before the file is overwritten in place.
        doc.Save(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile)
    End Sub
End Class
