''' <summary>
''' Shows the window's menu and welcome texts in one of six languages, starting with English at
''' load, and closes the window from the exit item; load and every language item pass a resource
''' manager to ShowTexts, which rereads the four texts by key.
''' </summary>
Public Class MainForm

    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = My.Application.Info.Title
        ShowTexts(My.Resources.English.ResourceManager)
    End Sub

    'Reads every text of the window again from the chosen language's resources.
    Private Sub ShowTexts(texts As System.Resources.ResourceManager)
        MainMenuItem.Text = texts.GetString("fcusb_menu_main")
        LanguageMenuItem.Text = texts.GetString("fcusb_menu_language")
        ExitMenuItem.Text = texts.GetString("fcusb_menu_exit")
        WelcomeLabel.Text = texts.GetString("fcusb_welcome")
    End Sub

    Private Sub LanguageItem_Click(sender As Object, e As EventArgs) Handles EnglishMenuItem.Click, ChineseMenuItem.Click,
            FrenchMenuItem.Click, GermanMenuItem.Click, PortugueseMenuItem.Click, SpanishMenuItem.Click
        ' The Tag of each language item must hold that language's ResourceManager, since it is
        ' passed on untyped.
        ShowTexts(sender.Tag)
    End Sub

    Private Sub ExitMenuItem_Click(sender As Object, e As EventArgs) Handles ExitMenuItem.Click
        Me.Close()
    End Sub

End Class
