' Starts a Windows Forms program that loads a JSON settings section into a shared module variable,
' then shows the main form as a modal dialog. It also offers helpers that write that section back,
' read version details of the running assembly, and open mail or web links through the shell.
' LoadSettings must succeed before the form is created, and its failure message is rethrown from
' Main. SaveJsonSettings loads the file, sets the section from APP_SETTINGS and saves, so
' APP_SETTINGS is the state shared between loading, editing and saving. The link helpers show a
' wait cursor on the calling form and restore the default cursor in a Finally block.
Imports System.IO

Module CodeModule

    <System.STAThread>
    Public Sub Main()

        Call System.Windows.Forms.Application.EnableVisualStyles()

        ' Load settings from our JSON file
        Dim Status As Utility.Core.ReturnStructure = LoadSettings()

        ' Throwing here ends Main before any form is built, so the main form is never shown when
        ' the settings could not be read.
        If Status.Success = False Then
            ' -- If we failed to load our settings, report the reason why...
            Throw New Exception(Status.Message)
        End If

        ' Initialize the main form.
        Dim TheApp As frmMain = New frmMain
        ' ShowDialog blocks until the form closes and, unlike Show, does not dispose the form on
        ' close, hence the explicit Dispose afterwards.
        Call TheApp.ShowDialog()
        Call TheApp.Dispose()

    End Sub

    ''' <summary>
    ''' Turns any exception from building the path, reading or extracting the section into a
    ''' ReturnStructure with Success False and the exception message, so callers test Success
    ''' instead of catching.
    ''' </summary>
    Public Function LoadSettings() As Utility.Core.ReturnStructure
        Dim Status As New Utility.Core.ReturnStructure

        Try
            Dim settingFilePath As String = IO.Path.Combine(APP_PATH, FILE_JSON)
            Dim settingManager As New Utility.Setting.SettingManager(settingFilePath, True)

            ' Load the settings from file
            Call settingManager.Load()

            ' Extract the settings into our variable
            APP_SETTINGS = settingManager.GetSection(Of SectionOne)(SETTING_SECTION_ONE, False, Nothing)

            Status.Success = True
        Catch ex As Exception
            Status.Success = False
            Status.Message = ex.Message
        End Try

        Return Status
    End Function

    ''' <summary>
    ''' Loads the file before setting the section and saving, and reports failure the same way as
    ''' LoadSettings, with Success False and the exception message.
    ''' </summary>
    Public Function SaveJsonSettings() As Utility.Core.ReturnStructure
        Dim Status As New Utility.Core.ReturnStructure

        Try

            Dim settingFilePath As String = IO.Path.Combine(APP_PATH, FILE_JSON)
            Dim settingManager As New Utility.Setting.SettingManager(settingFilePath, True)

            ' Load the setting file into memory
            Call settingManager.Load()

            ' Set the settings in memory from our structure
            Call settingManager.SetSection(Of SectionOne)(APP_SETTINGS, SETTING_SECTION_ONE, Nothing)

            ' Save the settings from memory
            Call settingManager.Save(True)

            Status.Success = True
        Catch ex As Exception
            Status.Success = False
            Status.Message = ex.Message
        End Try

        Return Status
    End Function

#Region "Build Attributes"

    ''' <summary>
    ''' Each of these build-attribute getters reads the version resource of the executing assembly's
    ''' file on every call; nothing is cached.
    ''' </summary>
    Public Function GetCompanyName() As String
        Return FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).CompanyName
    End Function
    Public Function GetProductName() As String
        Return FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).ProductName
    End Function
    Public Function GetProductDescription() As String
        Return FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).Comments
    End Function
    Public Function GetCopyright() As String
        Return FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).LegalCopyright
    End Function
    Public Function GetVersion(Optional VersionDepth As Integer = 2) As String
        Dim sVersion As String

        sVersion = ""
        Try
            If VersionDepth <= 0 Then VersionDepth = 1
            sVersion = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileMajorPart.ToString
            If VersionDepth >= 2 Then sVersion = sVersion & "." & FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileMinorPart
            If VersionDepth >= 3 Then sVersion = sVersion & "." & FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileBuildPart
            If VersionDepth >= 4 Then sVersion = sVersion & "." & FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FilePrivatePart
        Catch ex As Exception

        End Try

        Return sVersion
    End Function
    Public Function GetComputerName() As String
        Return System.Environment.MachineName
    End Function
    Public Function GetExecutableName() As String
        Dim sExecutableName As String

        sExecutableName = ""
        Try
            ' Uses the path of the process's main module rather than the assembly location; any
            ' failure yields an empty name.
            sExecutableName = (New IO.FileInfo(System.Diagnostics.Process.GetCurrentProcess.MainModule.FileName)).Name
        Catch ex As Exception
            sExecutableName = ""
        End Try
        Return sExecutableName
    End Function
    Public Function GetPackageID() As String
        Return FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileDescription
    End Function
    ''' <summary>
    ''' Returns the value of the first AssemblyMetadata attribute whose key equals "WebsiteURL", or
    ''' an empty string when there is none.
    ''' </summary>
    Public Function GetWebsiteUrl() As String
        Dim myAssembly = System.Reflection.Assembly.GetExecutingAssembly
        Dim attributes = myAssembly.GetCustomAttributes(GetType(System.Reflection.AssemblyMetadataAttribute), False)
        For Each attr As System.Reflection.AssemblyMetadataAttribute In attributes
            If attr.Key = "WebsiteURL" Then Return attr.Value
        Next
        Return String.Empty
    End Function
#End Region

    ''' <summary>
    ''' Builds a mailto URI and hands it to the shell's default mail handler; for subject "Hi" the
    ''' URI is "mailto:" plus the address plus "?Subject=Hi". Errors go to a message box on the
    ''' calling form instead of propagating.
    ''' </summary>
    Public Sub CreateClientSideEmail(ByRef frmCalledFrom As System.Windows.Forms.Form, ByVal sEmailAddress As String, Optional ByVal sSubject As String = "")

        Try

            ' Appending an empty string turns a Nothing address into an empty one, so null and
            ' blank input both reach the empty-address check.
            sEmailAddress = Trim(sEmailAddress & "")
            If sEmailAddress.Length = 0 Then Throw New Exception("No email address was provided.")

            Call BusyProgram(frmCalledFrom, True)

            Dim sTemp As String = "mailto:" & sEmailAddress
            If sSubject.Trim.Length > 0 Then
                sTemp = sTemp & "?Subject=" & sSubject.Trim
            End If
            Call System.Diagnostics.Process.Start(New ProcessStartInfo(sTemp) With {.WindowStyle = ProcessWindowStyle.Normal, .UseShellExecute = True})
        Catch ex As Exception
            Call System.Windows.Forms.MessageBox.Show(frmCalledFrom, ex.Message, "Error (OpenWebsiteURL)", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
        Finally
            Call BusyProgram(frmCalledFrom, False)
        End Try
    End Sub

    ''' <summary>
    ''' With the default browser the shell opens the URL directly. For a named browser, its
    ''' executable name is started with the URL as the argument, and if that start fails the URL is
    ''' opened with the default handler. Errors show in a message box on the calling form.
    ''' </summary>
    Public Sub OpenWebsiteURL(ByVal sURL As String, ByRef frmCalledFrom As System.Windows.Forms.Form, Optional ByVal eBrowser As Browser = Browser.DefaultBrowser)
        Try
            If sURL.Length = 0 Then Throw New Exception("No website URL was provided.")
            Call BusyProgram(frmCalledFrom, True)

            If eBrowser = Browser.DefaultBrowser Then
                Call System.Diagnostics.Process.Start(New ProcessStartInfo(sURL) With {.WindowStyle = ProcessWindowStyle.Normal, .UseShellExecute = True})
            Else

                Dim sTemp As String

                sTemp = ""
                ' A non-default enum value not matched by these lines leaves sTemp empty, so the
                ' start below throws and the fallback opens the URL normally.
                If eBrowser = Browser.InternetExplorer Then sTemp = "iexplore"
                If eBrowser = Browser.Chrome Then sTemp = "chrome"
                If eBrowser = Browser.Firefox Then sTemp = "firefox"
                If eBrowser = Browser.Safari Then sTemp = "safari"
                Try
                    Call System.Diagnostics.Process.Start(New ProcessStartInfo(sTemp, sURL) With {.WindowStyle = ProcessWindowStyle.Normal, .UseShellExecute = True})
                Catch ex As Exception
                    Call System.Diagnostics.Process.Start(New ProcessStartInfo(sURL) With {.WindowStyle = ProcessWindowStyle.Normal, .UseShellExecute = True})
                End Try
            End If

        Catch ex As Exception
            Call System.Windows.Forms.MessageBox.Show(frmCalledFrom, ex.Message, "Error (OpenWebsiteURL)", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
        Finally
            Call BusyProgram(frmCalledFrom, False)
        End Try
    End Sub

    ''' <summary>
    ''' DoEvents after the cursor change processes pending messages, so the new cursor appears
    ''' before the caller's blocking work starts.
    ''' </summary>
    Public Sub BusyProgram(ByRef frmName As System.Windows.Forms.Form, ByVal bBusy As Boolean)

        If bBusy = True Then
            frmName.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Else
            frmName.Cursor = System.Windows.Forms.Cursors.Default
        End If

        Call DoEvents()
    End Sub
    Public Sub DoEvents()

        Call System.Windows.Forms.Application.DoEvents()
    End Sub

End Module

Module Variables

    Public Const FILE_JSON As String = "AppSettings.json"
    Public Const SETTING_SECTION_ONE As String = "Section1"

    Public Const EMAIL_ADDRESS As String = "contact@mail.example"

    ''' <summary>
    ''' Stays Nothing until LoadSettings succeeds; SaveJsonSettings writes whatever object it holds
    ''' at that time.
    ''' </summary>
    Public APP_SETTINGS As SectionOne

    Public Declare Function LockWorkStation Lib "user32" Alias "LockWorkStation" () As Integer

    Public SHOW_GUI As Boolean = True
    ''' <summary>
    ''' The executable's startup folder, so the settings file is read from beside the executable
    ''' rather than from the current working directory.
    ''' </summary>
    Public APP_PATH As String = System.Windows.Forms.Application.StartupPath

End Module

#Region "Settings"

''' <summary>
''' Shape stored under the Section1 key; General is created with defaults, so it is never Nothing on
''' a new instance.
''' </summary>
Public Class SectionOne
    Public General As New GeneralSettings
End Class
Public Class GeneralSettings

    Private c_iLockdownDelay As Integer = 10
    ''' <summary>
    ''' Clamps to the range 3 to 120 with a default of 10: setting 1 stores 3, setting 500 stores
    ''' 120, and setting 45 is kept.
    ''' </summary>
    Public Property LockdownDelay As Integer
        Get
            Return c_iLockdownDelay
        End Get
        Set(ByVal Value As Integer)
            If Value < 3 Then Value = 3
            If Value > 120 Then Value = 120
            c_iLockdownDelay = Value
        End Set
    End Property

End Class
#End Region
