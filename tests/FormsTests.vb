Public Class FormsTests

    Private Class StartProbe
        Inherits Global.aType.My.MyApplication

        ''' <summary>
        ''' Calls the protected startup hooks directly, splash first, so MainForm and SplashScreen
        ''' can be checked without running the application.
        ''' </summary>
        Function CreateForms() As System.Windows.Forms.Form
            OnCreateSplashScreen()
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Sub StartShowsSplashThenNameWindowAndSavesOnExit()
        Dim app As New StartProbe()
        Assert.IsType(Of Global.aType.Name1)(app.CreateForms())
        Assert.IsType(Of Global.aType.SplashScreen1)(app.SplashScreen)
        Assert.True(app.SaveMySettingsOnExit)
    End Sub

    <Fact>
    Sub SplashShowsTitleVersionCopyrightOverPicture()
        Using splash As New Global.aType.SplashScreen1()
            splash.Show()
            Assert.Equal("aType", splash.ApplicationTitle.Text)
            Assert.Equal("Version 1.00", splash.Version.Text)
            Assert.Equal("Copyright © 2026", splash.Copyright.Text)
            Assert.NotNull(splash.MainLayoutPanel.BackgroundImage)
        End Using
    End Sub

    <Fact>
    Sub SaveKeepsTypedNameInUserSettings()
        Using form As New Global.aType.Name1()
            form.Show()
            form.TextBox1.Text = "Ada Lovelace"
            ' The test relies on this click to store TextBox1's text in the Name setting.
            form.Button1.PerformClick()
        End Using
        Global.aType.My.Settings.Save()
        ' A fresh MySettings instance reads the saved value rather than the in-memory default
        ' instance.
        Assert.Equal("Ada Lovelace", New Global.aType.My.MySettings().Name)
    End Sub

End Class
