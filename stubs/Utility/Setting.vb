' Stand-in for the outside Utility library (Utility.Setting): a JSON settings file of named
' sections, read and written through Newtonsoft.Json.
Imports System.IO
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Namespace Utility.Setting

    Public Class SettingManager

        Private ReadOnly m_sFilePath As String
        Private m_oRoot As New JObject

        ''' <summary>
        ''' The callers always pass fileRequired True: Load reads the file, and a missing one throws.
        ''' </summary>
        Public Sub New(ByVal filePath As String, ByVal fileRequired As Boolean)
            m_sFilePath = filePath
        End Sub

        Public Sub Load()
            m_oRoot = JObject.Parse(File.ReadAllText(m_sFilePath))
        End Sub

        ''' <summary>
        ''' The callers always pass sectionRequired False: a missing section gives Nothing.
        ''' </summary>
        Public Function GetSection(Of T)(ByVal sectionName As String, ByVal sectionRequired As Boolean, ByVal serializerSettings As JsonSerializerSettings) As T
            Dim section As JToken = m_oRoot(sectionName)
            If section Is Nothing Then Return Nothing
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
