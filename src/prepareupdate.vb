''' <summary>
''' Says that the update is being prepared, then opens UpdateDL, which downloads it, and closes.
''' </summary>
Public Class prepareupdate

    Private Sub tStart_Tick(sender As Object, e As EventArgs) Handles tStart.Tick

        tStart.Stop()
        UpdateDL.Show()
        Me.Close()

    End Sub

End Class
