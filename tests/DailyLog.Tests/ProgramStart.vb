Imports Xunit
Imports Microsoft.VisualBasic.ApplicationServices

' Forms share one X display; run the tests one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Builds the program's forms the way it does at start: through its own My.Application.
''' </summary>
Friend Module ProgramStart

    Friend ReadOnly Property Application As WindowsFormsApplicationBase
        Get
            Return Global.DailyLog.My.MyProject.Application
        End Get
    End Property

    Friend Sub Create(ByVal method As String)
        GetType(WindowsFormsApplicationBase).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Application, Nothing)
    End Sub

    Friend Function MainForm() As Global.DailyLog.Form1
        Create("OnCreateMainForm")
        Dim form As Global.DailyLog.Form1 = CType(Application.ApplicationContext.MainForm, Global.DailyLog.Form1)
        form.Show()
        Return form
    End Function

End Module
