Public Class RenderingForm

    ''' <summary>
    ''' Shows the progress of the render, a fraction from 0 to 1.
    ''' </summary>
    Sub UpdateProgress(Progress As Decimal)
        ProgressBar1.Value = Convert.ToInt32(Progress * ProgressBar1.Maximum)
    End Sub

    Sub UpdateFrameLabel(Text As String)
        FrameLabel.Text = Text
    End Sub

End Class
