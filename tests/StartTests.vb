Public Class StartTests

    ' Runs the start as My.Application does: splash screen first, then the main form.
    Private Class Start
        Inherits Global.CalsaRa.My.MyApplication

        ''' <summary>
        ''' Calls the protected start-up hooks in the order the application uses, then returns both
        ''' forms they set.
        ''' </summary>
        Public Function CreateForms() As Form()
            OnCreateSplashScreen()
            OnCreateMainForm()
            Return {SplashScreen, MainForm}
        End Function
    End Class

    <Fact>
    Public Sub SplashShowsAssemblyInformationThenForm1StartsAtOneFramePerSecond()
        Dim Forms As Form() = New Start().CreateForms()
        Dim Info As Assembly = GetType(SplashScreen1).Assembly

        Dim Splash As SplashScreen1 = Assert.IsType(Of SplashScreen1)(Forms(0))
        Splash.Show()
        Assert.Equal(Info.GetCustomAttribute(Of AssemblyTitleAttribute)().Title, Splash.ApplicationTitle.Text)
        ' Minor is padded to two digits, so version 1.2 reads Version 1.02.
        Assert.Equal(String.Format("Version {0}.{1:00}", Info.GetName().Version.Major, Info.GetName().Version.Minor), Splash.Version.Text)
        Assert.Equal(Info.GetCustomAttribute(Of AssemblyCopyrightAttribute)().Copyright, Splash.Copyright.Text)
        Splash.Close()

        Dim Main As Form1 = Assert.IsType(Of Form1)(Forms(1))
        Main.Show()
        Assert.Equal("1 Frame Per Second", Main.ComboBox1.Text)
        ' 1000 ms matches the default one-frame-per-second choice.
        Assert.Equal(1000, Main.RecScreen.Interval)
        Assert.Equal(1000, Main.PlayVideo.Interval)
        Main.Close()
    End Sub

End Class
