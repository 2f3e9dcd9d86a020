Imports System.Text
Imports System.Xml
Imports System.Reflection

''' <summary>
''' Stores key/value pairs as add elements under /configuration/appSettings in one file per UI
''' culture.
''' </summary>
Public Class settingsCore '''' This class contains code for retrieving and writing settings to the configuration file

    ' location of users configuration store
    Private _configFileName As String
    ' for specifying file type
    Private _configFileType As Config
    ''' <summary>
    ''' Shared, so it holds the path of the most recently constructed instance.
    ''' </summary>
    Public Shared filePath As String

    Public Enum Config
        SharedFile
        PrivateFile
    End Enum

    ' constructor tries to create a configuration file
    Public Sub New(ByVal ConfigFileType As Config)
        _configFileType = ConfigFileType
        InitializeConfigFile()
    End Sub

    ' Creates a configuration file (AppDirectory\Culture\AssemblyName.cfg)
    Private Sub InitializeConfigFile()
        Dim sb As New StringBuilder

        sb.Append(My.Application.Info.DirectoryPath)
        sb.Append("\")
        sb.Append(System.Globalization.CultureInfo.CurrentUICulture.Name)

        If Not System.IO.Directory.Exists(sb.ToString) Then
            System.IO.Directory.CreateDirectory(sb.ToString)
        End If

        ' add a file name
        sb.Append("\")
        sb.Append(My.Application.Info.AssemblyName)
        sb.Append(".cfg")
        _configFileName = sb.ToString
        filePath = _configFileName

        ' if the config file doesn't exist, create it
        If Not IO.File.Exists(_configFileName) Then
            ' The new file holds an empty appSettings node, so GetSetting returns Nothing for
            ' every key until values are saved.
            Dim sw As New IO.StreamWriter(IO.File.Open(_configFileName, IO.FileMode.Create))
            sw.WriteLine("<?xml version=""1.0"" encoding=""utf-8""?>")
            sw.WriteLine("<configuration>")
            sw.WriteLine("  <appSettings>")
            sw.WriteLine("    <!--   This is configuration file for Mathelper.NET application   -->")
            sw.WriteLine("    <!--   Manual editing of this file is not strongly recommended  -->")
            sw.WriteLine("  </appSettings>")
            sw.WriteLine("</configuration>")
            sw.Close()
        End If
    End Sub

    ' writes a setting
    Public Sub SaveSetting(ByVal key As String, ByVal value As String)
        ' load config document for current assembly
        Dim doc As New XmlDocument
        ' External DTDs and entities referenced in the file are not fetched.
        doc.XmlResolver = Nothing

        ' The key is placed inside a double-quoted XPath literal, so it must not contain a double
        ' quote. When keys are duplicated, SelectSingleNode returns the first match for both
        ' reading and writing.
        doc.Load(_configFileName)

        ' retrieve appSettings node
        Dim node As XmlElement = CType(doc.DocumentElement.SelectSingleNode(String.Concat("/configuration/appSettings/add[@key=""", key, """]")), XmlElement)

        If Not node Is Nothing Then
            ' select the 'add' element that contains the key
            ' add value for key
            node.Attributes.GetNamedItem("value").Value = value
        Else
            ' key was not found so create the 'add' element 
            ' and set it's key/value attributes 
            node = doc.CreateElement("add")
            node.SetAttribute("key", key)
            node.SetAttribute("value", value)

            Dim settingsNode As XmlNode = doc.DocumentElement.SelectSingleNode("/configuration/appSettings")

            If Not settingsNode Is Nothing Then
                ' the appSettings node exists, now add the new 'add' element
                settingsNode.AppendChild(node)
            Else
                ' the appSettings node doesn't exist
                ' create the appSettings node,
                ' then add the new 'add' element
                Try

                    ' This needs the root element to be configuration. Otherwise AppendChild is
                    ' called on Nothing, and the error is rethrown as "Could not set value" with
                    ' the original as inner exception.
                    settingsNode = doc.DocumentElement.SelectSingleNode("/configuration")
                    settingsNode.AppendChild(doc.CreateElement("appSettings"))

                    settingsNode = doc.DocumentElement.SelectSingleNode("/configuration/appSettings")
                    settingsNode.AppendChild(node)

                Catch ex As Exception
                    Throw New Exception("Could not set value", ex)
                End Try
            End If
        End If

        ' save doc as current assembly's configuration file (AssemblyName.cfg)
        doc.Save(_configFileName)
    End Sub

    ' retrieves a setting
    Public Function GetSetting(ByVal key As String) As String
        ' load config document for current assembly
        Dim doc As New XmlDocument
        doc.XmlResolver = Nothing

        doc.Load(_configFileName)
        ' retrieve appSettings node
        Dim node As XmlNode = doc.DocumentElement.SelectSingleNode(String.Concat("/configuration/appSettings/add[@key=""", key, """]"))

        ' A missing key returns Nothing rather than throwing.
        If Not node Is Nothing Then
            ' select the 'add' element that contains the key
            Return node.Attributes.GetNamedItem("value").Value
        End If

        ' key was not found
        Return Nothing
    End Function

End Class
