' Loads and saves the mood setting XML for Main.Environment and Main.Mood under the resources
' folder's Skins ModWork path, and also writes one file per frame while rendering. An environment
' whose name starts with "Storm" maps to the Storm skin folder and to a Moods folder suffixed with
' the rest of its name. LoadFile creates the folders and a default file, then fills the editor.
' RefreshFileInRender fills in the parameter values for the current frame and saves through
' SaveFile, which uses the shared Saving flag so only one write runs at a time.
Imports System.IO
Imports System.Windows.Forms
Imports System.Threading

Module Functions
    Public Saving As Boolean
    Function LoadFile() As Boolean
        Dim moodsFolder As String = "Moods"
        Dim skinFolder As String = Main.Environment
        If (Main.Environment.StartsWith("Storm")) Then
            ' Substring(5) drops "Storm". For example, "StormNight" gives skin folder "Storm" and
            ' moods folder "MoodsNight".
            moodsFolder += Main.Environment.Substring(5)
            skinFolder = "Storm"
        End If

        CreateDirectoryIfNotExists(My.Settings.MPResourcesFolderAddress + "\Skins\" + skinFolder + "\ModWork")
        CreateDirectoryIfNotExists(My.Settings.MPResourcesFolderAddress + "\Skins\" + skinFolder + "\ModWork\" + moodsFolder)
        CreateDirectoryIfNotExists(My.Settings.MPResourcesFolderAddress + "\Skins\" + skinFolder + "\ModWork\" + moodsFolder + "\" + Main.Mood)
        ' Must follow the directory creation above, because StreamWriter does not create missing
        ' folders.
        CreateMoodFileIfNotExists(Main.Environment, Main.Mood)

        Main.XMLMoodTextBox.Text = File.ReadAllText(My.Settings.MPResourcesFolderAddress + "\Skins\" + skinFolder + "\ModWork\" + moodsFolder + "\" + Main.Mood + "\Mood.MoodSetting.xml")
        ' Keeps a copy of the text as it was loaded.
        Main.OldFileContent = Main.XMLMoodTextBox.Text

        Main.TemplateTab.Text = Main.Environment + " " + Main.Mood + " template"

        Return True
    End Function

    Sub CreateDirectoryIfNotExists(Address As String)
        If Not (Directory.Exists(Address)) Then
            Directory.CreateDirectory(Address)
        End If
    End Sub

    Sub CreateMoodFileIfNotExists(Environment As String, Mood As String)
        Dim moodsFolder As String = "Moods"
        Dim skinFolder As String = Environment
        If (Main.Environment.StartsWith("Storm")) Then
            moodsFolder += Environment.Substring(5)
            skinFolder = "Storm"
        End If

        Dim path As String = My.Settings.MPResourcesFolderAddress + "\Skins\" + skinFolder + "\ModWork\" + moodsFolder + "\" + Mood + "\Mood.MoodSetting.xml"

        If Not (File.Exists(path)) Then
            Dim xmlfile As New StreamWriter(path)
            ' The default content is the resource named by environment plus mood. If there is no
            ' such resource, GetString returns Nothing and the new file is left empty.
            xmlfile.Write(My.Resources.ResourceManager.GetString(Main.Environment + Main.Mood))
            xmlfile.Close()
        End If
    End Sub

    Sub SaveFile(Content As String)
        ' Polls every 5 ms until any save already in progress clears the flag.
        While Volatile.Read(Saving)
            Thread.Sleep(5)
        End While

        Volatile.Write(Saving, True)
        Dim moodsFolder As String = "Moods"
        Dim skinFolder As String = Main.Environment
        If (Main.Environment.StartsWith("Storm")) Then
            moodsFolder += Main.Environment.Substring(5)
            skinFolder = "Storm"
        End If

        Try
            File.WriteAllText(My.Settings.MPResourcesFolderAddress + "\Skins\" + skinFolder + "\ModWork\" + moodsFolder + "\" + Main.Mood + "\Mood.MoodSetting.xml", Content)
        Catch ioe As IOException
        Finally
            ' Cleared even when the write failed, whether IOException is swallowed or another
            ' error is thrown, so later saves are not blocked.
            Volatile.Write(Saving, False)
        End Try
    End Sub

    Sub RefreshFileInRender()
        Dim newFileContent As String = Main.XMLMoodTextBox.Text
        ' Counts the current frame as done. For example, with 4 frames, frame 0 gives 0.25 and
        ' frame 3 gives 1.
        Dim progress As Decimal = CDec((Main.RenderCurrentFrame + 1) / Main.RenderFramesCount)
        RenderingForm.UpdateProgress(progress)
        RenderingForm.UpdateFrameLabel(Main.RenderCurrentFrame.ToString + "/" + Main.RenderFramesCount.ToString)

        For Each param As Parameter In Main.ParametersComboBox.Items
            ' Each parameter's Text placeholder is replaced by its value at this progress. Only
            ' the copy is changed; the editor's template text stays untouched for the next frame.
            newFileContent = newFileContent.Replace(param.Text, param.GetValueAt(progress))
        Next

        ' Moves the track bar in step with the render. For example, progress 0.25 with Maximum 100
        ' gives 25.
        Main.TrackBar1.Value = Convert.ToInt32(progress * Main.TrackBar1.Maximum)

        SaveFile(newFileContent)
    End Sub
End Module
