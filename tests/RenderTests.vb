''' <summary>
''' Tests a full render with one parameter, the save flag after a failed write, and Parameter's
''' interpolation and number check.
''' </summary>
Public Class RenderTests
    <Fact>
    Public Sub WritesEachFrameWithTheParameterAtThatPointOfTheWay()
        Dim file As String = StormLandDayFile(NewGameFolder())
        Dim main = Global.RenderMoodifier.My.MyProject.Forms.Main
        main.Show()
        main.EnvironmentComboBox.SelectedItem = "StormLand"
        main.MoodComboBox.SelectedItem = "Day"
        main.OpenButton.PerformClick()
        Dim template As String = main.XMLMoodTextBox.Text
        ' Selects the four characters of the first "0.85", the value that becomes the parameter.
        main.XMLMoodTextBox.Select(template.IndexOf("0.85"), 4)
        main.ParameterNameTextBox.Text = "hauteur"
        ' A culture that reads a comma as group separator reads the dot values the same way.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.GetCultureInfo("en-US")
        main.AddParameterButton.PerformClick()
        Assert.Equal("0.85", main.StartValueTextBox.Text)
        main.StartValueTextBox.Text = "0.2"
        main.EndValueTextBox.Text = "1.0"
        ' Restoring the culture keeps later tests unaffected.
        Threading.Thread.CurrentThread.CurrentCulture = culture
        main.FramesNumericUpDown.Value = 5
        main.RenderTimer.Interval = 1

        Dim written As New List(Of String)
        ' This handler is added after the form's own Tick handler, so each read sees the frame
        ' that tick just wrote.
        AddHandler main.RenderTimer.Tick, Sub() written.Add(IO.File.ReadAllText(file))
        ' Returns only after the last tick closes the progress window.
        main.RenderButton.PerformClick()
        main.Close()

        ' With 0.2 to 1.0 over 5 frames, frame k gets 0.2 + 0.8 × (k + 1) / 5, so the first is
        ' 0.36 and the last reaches the end value.
        Assert.Equal({"0.36", "0.52", "0.68", "0.84", "1.0"}.Select(Function(value) template.Replace("""0.85""", """" & value & """")), written)
    End Sub

    <Fact>
    Public Sub SaveLetsTheNextSaveRunWhenTheWriteFails()
        ' A folder in place of the mood file makes the write fail with access denied.
        Directory.CreateDirectory(StormLandDayFile(NewGameFolder()))
        Dim main = Global.RenderMoodifier.My.MyProject.Forms.Main
        main.Environment = "StormLand"
        main.Mood = "Day"
        Assert.Throws(Of UnauthorizedAccessException)(Sub() SaveFile("<MoodSetting />"))
        Assert.False(Saving)
    End Sub

    <Fact>
    Public Sub ParameterGivesTheValueAtAFractionAndRefusesANonNumber()
        Dim param As New Parameter("p", "2")
        param.EndValue = 4
        ' A quarter of the way from 2 to 4 is 2 + 0.25 × 2 = 2.5.
        Assert.Equal("2.50", param.GetValueAt(0.25D))
        Assert.Throws(Of FormatException)(Function() New Parameter("p", "abc"))
    End Sub
End Class
