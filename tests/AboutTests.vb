''' <summary>
''' Checks that the About dialog is modal: the main window is disabled while it is open and enabled
''' again after it closes.
''' </summary>
Public Class AboutTests
    <Fact>
    Public Sub DisablesTheMainWindowUntilItCloses()
        NewGameFolder()
        Dim forms = Global.RenderMoodifier.My.MyProject.Forms
        Dim main = forms.Main
        main.Show()
        Dim enabledWhileOpen As Boolean = True
        Dim about = forms.About
        ' Closing from Shown lets PerformClick return.
        AddHandler about.Shown, Sub()
                                    enabledWhileOpen = main.Enabled
                                    about.Close()
                                End Sub

        main.AboutToolStripMenuItem.PerformClick()
        Assert.False(enabledWhileOpen)
        Assert.True(main.Enabled)
        main.Close()
    End Sub
End Class
