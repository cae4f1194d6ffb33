Imports Xunit

Public Class StartTests

    <Fact>
    Public Sub TheProgramStartsWithTheSplashScreenThenTheDailyLog()
        ' The splash screen is created first, as the application framework does at start, before
        ' the main form is built.
        ProgramStart.Create("OnCreateSplashScreen")
        Dim form As Global.DailyLog.Form1 = ProgramStart.MainForm()
        Try
            Assert.IsType(Of Global.DailyLog.SplashScreen1)(ProgramStart.Application.SplashScreen)
            Assert.Equal("Daily Log", form.Text)
        Finally
            form.Close()
            ' The splash screen was only created and never closed by the main form's path, so it
            ' is closed here as well.
            ProgramStart.Application.SplashScreen.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TheSplashScreenShowsTitleVersionAndCopyrightFromTheAssembly()
        ProgramStart.Create("OnCreateSplashScreen")
        Dim splash As Global.DailyLog.SplashScreen1 = CType(ProgramStart.Application.SplashScreen, Global.DailyLog.SplashScreen1)
        splash.Show()
        Try
            Dim program As Reflection.Assembly = GetType(Global.DailyLog.SplashScreen1).Assembly
            Dim version As Version = program.GetName().Version
            Dim copyright As Reflection.AssemblyCopyrightAttribute = CType(Attribute.GetCustomAttribute(program, GetType(Reflection.AssemblyCopyrightAttribute)), Reflection.AssemblyCopyrightAttribute)
            Assert.Equal("Daily Log", splash.ApplicationTitle.Text)
            Assert.Equal("Version " & version.Major & "." & version.Minor, splash.Version.Text)
            Assert.Equal(copyright.Copyright, splash.Copyright.Text)
            Assert.NotEqual("", splash.Copyright.Text)
        Finally
            splash.Close()
        End Try
    End Sub

End Class
