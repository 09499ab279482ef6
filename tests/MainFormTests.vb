''' <summary>
''' Tests the main window through its menu: started as the application starts it, it must show
''' English texts and a bitmap logo and close on exit, and each language item must switch all four
''' texts to its language.
''' </summary>
Public Class MainFormTests

    <Fact>
    Public Sub StartsWithTheMainWindowInEnglishAndClosesThroughExit()
        ' The generated My.MyApplication type is found by name and its non-public OnCreateMainForm
        ' is run, so the window is built as at start-up and then read back from MainForm.
        Dim application = GetType(MainForm).Assembly.GetType("My.MyApplication")
        Dim instance = Activator.CreateInstance(application)
        application.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(instance, Nothing)
        Dim form = Assert.IsType(Of MainForm)(application.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(instance))
        form.Show()
        Assert.Equal(My.Resources.English.fcusb_menu_main, form.MainMenuItem.Text)
        Assert.Equal(My.Resources.English.fcusb_menu_language, form.LanguageMenuItem.Text)
        Assert.Equal(My.Resources.English.fcusb_menu_exit, form.ExitMenuItem.Text)
        Assert.Equal(My.Resources.English.fcusb_welcome, form.WelcomeLabel.Text)
        Assert.IsType(Of Bitmap)(form.LogoPicture.Image)
        form.ExitMenuItem.PerformClick()
        ' Closing a shown, non-modal form disposes it, so IsDisposed shows that the exit item
        ' closed the window.
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub ChoosingALanguageShowsItsTexts()
        Using form As New MainForm()
            form.Show()
            ' English comes last, so its click is a real switch away from Spanish rather than a
            ' repeat of the texts set at load.
            For Each choice In {(form.FrenchMenuItem, My.Resources.French.ResourceManager),
                                (form.ChineseMenuItem, My.Resources.Chinese.ResourceManager),
                                (form.GermanMenuItem, My.Resources.German.ResourceManager),
                                (form.PortugueseMenuItem, My.Resources.Portuguese.ResourceManager),
                                (form.SpanishMenuItem, My.Resources.Spanish.ResourceManager),
                                (form.EnglishMenuItem, My.Resources.English.ResourceManager)}
                ' PerformClick raises the same Click event that LanguageItem_Click handles, so
                ' ShowTexts runs with the item's Tag.
                choice.Item1.PerformClick()
                Assert.Equal(choice.Item2.GetString("fcusb_menu_main"), form.MainMenuItem.Text)
                Assert.Equal(choice.Item2.GetString("fcusb_menu_language"), form.LanguageMenuItem.Text)
                Assert.Equal(choice.Item2.GetString("fcusb_menu_exit"), form.ExitMenuItem.Text)
                Assert.Equal(choice.Item2.GetString("fcusb_welcome"), form.WelcomeLabel.Text)
            Next
        End Using
    End Sub

End Class
