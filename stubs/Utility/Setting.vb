' Stand-in for the outside Utility library (Utility.Setting): a JSON settings file of named
' sections, read and written through Newtonsoft.Json.
Imports System.IO
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Namespace Utility.Setting

    Public Class SettingManager

        Private ReadOnly m_sFilePath As String
        Private ReadOnly m_bFileRequired As Boolean
        Private m_oRoot As New JObject

        Public Sub New(ByVal filePath As String, ByVal fileRequired As Boolean)
            m_sFilePath = filePath
            m_bFileRequired = fileRequired
        End Sub

        ''' <summary>
        ''' Reads the file into memory; a missing file throws when it is required and is empty otherwise.
        ''' </summary>
        Public Sub Load()
            If Not File.Exists(m_sFilePath) AndAlso Not m_bFileRequired Then
                m_oRoot = New JObject
            Else
                m_oRoot = JObject.Parse(File.ReadAllText(m_sFilePath))
            End If
        End Sub

        ''' <summary>
        ''' A missing section throws when it is required and gives Nothing otherwise.
        ''' </summary>
        Public Function GetSection(Of T)(ByVal sectionName As String, ByVal sectionRequired As Boolean, ByVal serializerSettings As JsonSerializerSettings) As T
            Dim section As JToken = m_oRoot(sectionName)
            If section Is Nothing Then
                If sectionRequired Then Throw New KeyNotFoundException("Section '" & sectionName & "' is missing from " & m_sFilePath)
                Return Nothing
            End If
            Return section.ToObject(Of T)(JsonSerializer.Create(serializerSettings))
        End Function

        Public Sub SetSection(Of T)(ByVal value As T, ByVal sectionName As String, ByVal serializerSettings As JsonSerializerSettings)
            m_oRoot(sectionName) = JToken.FromObject(value, JsonSerializer.Create(serializerSettings))
        End Sub

        Public Sub Save(ByVal indented As Boolean)
            File.WriteAllText(m_sFilePath, m_oRoot.ToString(If(indented, Formatting.Indented, Formatting.None)))
        End Sub

    End Class

End Namespace
