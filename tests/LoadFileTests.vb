''' <summary>
''' Checks that LoadFile writes the StormLand Day template to the mood file and the editor only when
''' that file is missing, and otherwise shows the existing content unchanged.
''' </summary>
Public Class LoadFileTests
    <Fact>
    Public Sub WritesTheTemplateOnlyWhenTheMoodFileIsMissing()
        Dim file As String = StormLandDayFile(NewGameFolder())
        Dim main = Global.RenderMoodifier.My.MyProject.Forms.Main
        main.Environment = "StormLand"
        main.Mood = "Day"

        Functions.LoadFile()
        Assert.Equal(Global.RenderMoodifier.My.Resources.StormLandDay, IO.File.ReadAllText(file))
        Assert.Equal(Global.RenderMoodifier.My.Resources.StormLandDay, main.XMLMoodTextBox.Text)
        Assert.Equal("StormLand Day template", main.TemplateTab.Text)

        ' The second load must keep this content rather than write the template again.
        IO.File.WriteAllText(file, "<MoodSetting />")
        Functions.LoadFile()
        Assert.Equal("<MoodSetting />", IO.File.ReadAllText(file))
        Assert.Equal("<MoodSetting />", main.XMLMoodTextBox.Text)
    End Sub
End Class
