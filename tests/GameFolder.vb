<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module GameFolder
    ''' <summary>
    ''' Points the program's game folder at a new empty temporary folder and returns it.
    ''' </summary>
    Function NewGameFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Global.RenderMoodifier.My.MySettings.Default.MPResourcesFolderAddress = folder
        Return folder
    End Function

    Function StormLandDayFile(folder As String) As String
        Return Path.Combine(folder, "Skins", "Storm", "ModWork", "MoodsLand", "Day", "Mood.MoodSetting.xml")
    End Function
End Module
