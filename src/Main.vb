''' <summary>
''' Loads a mood XML file picked by environment and mood, lets the user turn numbers in it into
''' parameters with start and end values, and rewrites the file once per frame during a render.
''' Opening stores the combo box choices in Environment and Mood before LoadFile reads them, and
''' rendering is enabled only when the load succeeds. RenderTimer drives the render while the modal
''' progress window is open, sharing RenderCurrentFrame and RenderFramesCount.
''' </summary>
Public Class Main
    Public Environment As String
    Public Mood As String
    Public OldFileContent As String
    Public RenderCurrentFrame As Integer
    Public RenderFramesCount As Integer

    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        EnvironmentComboBox.SelectedIndex = 0
        MoodComboBox.SelectedIndex = 0
        ' The game's user folder is asked for while none is set.
        If My.Settings.MPResourcesFolderAddress = "" Then
            ' Clicking the menu item opens the folder dialog; if the user cancels, the setting
            ' stays empty, so the next start asks again.
            ChooseFolderToolStripMenuItem.PerformClick()
        End If
    End Sub

    Private Sub ChooseFolderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChooseFolderToolStripMenuItem.Click
        FolderBrowserDialog1.SelectedPath = My.Settings.MPResourcesFolderAddress
        ' The setting changes only on OK, so cancelling keeps the previous folder.
        If FolderBrowserDialog1.ShowDialog(Me) = DialogResult.OK Then
            My.Settings.MPResourcesFolderAddress = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        About.ShowDialog(Me)
    End Sub

    Private Sub OpenButton_Click(sender As Object, e As EventArgs) Handles OpenButton.Click
        Environment = EnvironmentComboBox.Text
        Mood = MoodComboBox.Text
        RenderButton.Enabled = LoadFile()
    End Sub

    ''' <summary>
    ''' Turns the selected value of the editor into a parameter, written {Name} in its place.
    ''' </summary>
    Private Sub AddParameterButton_Click(sender As Object, e As EventArgs) Handles AddParameterButton.Click
        Dim param As Parameter
        Try
            ' The constructor throws FormatException when the selection is not a number, as with
            ' "abc", and the editor text is then left as it was.
            param = New Parameter(ParameterNameTextBox.Text, XMLMoodTextBox.SelectedText)
        Catch ex As FormatException
            MessageBox.Show("La sélection « " & XMLMoodTextBox.SelectedText & " » n'est pas un nombre.", "Paramètre", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End Try
        XMLMoodTextBox.SelectedText = param.Text
        ParametersComboBox.Items.Add(param)
        ' Selecting the new item raises SelectedIndexChanged, which fills the value boxes with its
        ' start and end text.
        ParametersComboBox.SelectedItem = param
    End Sub

    Private Sub ParametersComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ParametersComboBox.SelectedIndexChanged
        Dim param As Parameter = ParametersComboBox.SelectedItem
        StartValueTextBox.Text = param.StartValueText
        EndValueTextBox.Text = param.EndValueText
    End Sub

    ''' <summary>
    ''' Reads the typed value the way Parameter does, a dot being the decimal separator.
    ''' </summary>
    Private Sub ValueTextBox_TextChanged(sender As Object, e As EventArgs) Handles StartValueTextBox.TextChanged, EndValueTextBox.TextChanged
        Dim param As Parameter = ParametersComboBox.SelectedItem
        Dim value As Decimal
        ' The dot becomes a comma for the fr-FR parse, so "0.2" is read as 0.2; text that does not
        ' parse leaves the stored value unchanged.
        If param Is Nothing OrElse Not Decimal.TryParse(sender.Text.Replace(".", ","), Globalization.NumberStyles.Number, Globalization.CultureInfo.GetCultureInfo("fr-FR"), value) Then
            Return
        End If
        If sender Is StartValueTextBox Then
            param.StartValue = value
        Else
            param.EndValue = value
        End If
    End Sub

    Private Sub RenderButton_Click(sender As Object, e As EventArgs) Handles RenderButton.Click
        RenderFramesCount = FramesNumericUpDown.Value
        RenderCurrentFrame = 0
        ' The timer starts before ShowDialog because ShowDialog blocks until the last tick closes
        ' the progress window, and the ticks run in its modal loop.
        RenderTimer.Start()
        RenderingForm.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Writes one frame a tick, on the forms' own thread, and closes the progress window after
    ''' the last one.
    ''' </summary>
    Private Sub RenderTimer_Tick(sender As Object, e As EventArgs) Handles RenderTimer.Tick
        ' RefreshFileInRender runs before the increment, so it sees frame indexes from 0 up to
        ' RenderFramesCount minus 1.
        RefreshFileInRender()
        RenderCurrentFrame += 1
        If RenderCurrentFrame = RenderFramesCount Then
            RenderTimer.Stop()
            RenderingForm.Close()
        End If
    End Sub
End Class
