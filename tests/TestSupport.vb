Imports System.IO

' The forms share the program's settings and its message loop, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module TestSupport

    ''' <summary>
    ''' Points the program at a fresh folder holding AppSettings.json with the given text, then loads it.
    ''' </summary>
    Function UseSettingsFile(ByVal json As String) As Utility.Core.ReturnStructure
        Variables.APP_PATH = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Variables.APP_PATH)
        File.WriteAllText(Path.Combine(Variables.APP_PATH, FILE_JSON), json)
        Return LoadSettings()
    End Function

    Function DelayJson(ByVal delay As Integer) As String
        Return "{""Section1"":{""General"":{""LockdownDelay"":" & delay & "}}}"
    End Function

    ''' <summary>
    ''' Runs the message loop until the form is closed or the time is up; True when it closed.
    ''' </summary>
    Function PumpUntilClosed(ByVal form As Form, ByVal seconds As Double) As Boolean
        Dim deadline As Date = Date.Now.AddSeconds(seconds)
        While Not form.IsDisposed AndAlso Date.Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return form.IsDisposed
    End Function

    ''' <summary>
    ''' Raises a control's protected event method, as a user's click or key press does.
    ''' </summary>
    Sub Raise(ByVal target As Control, ByVal methodName As String, ByVal args As EventArgs)
        target.GetType().GetMethod(methodName, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {args})
    End Sub

End Module
