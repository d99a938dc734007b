Imports System.Net
Public Class UpdateDL
    ''' <summary>
    ''' WithEvents wiring moves with the field, so assigning a new WebClient on load keeps the
    ''' progress and completion handlers attached to the client that actually downloads.
    ''' </summary>
    Private WithEvents downloader As New WebClient()
    Private path As String = My.Computer.FileSystem.SpecialDirectories.Desktop + "\Theme Manager_Updated.zip"
    Private Sub UpdateDL_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TopMost = True
        Try
            downloader = New WebClient
            ' The target address comes from the url control. This call returns at once, so the
            ' Catch only sees setup errors such as a malformed URI; network failures arrive in
            ' DownloadFileCompleted.
            downloader.DownloadFileAsync(New Uri(url.Text), path)
        Catch ex As Exception
            MsgBox("Unexpected Error occurred. Please open a ticket with the following error here: https://app-site.example/support" + vbNewLine + vbNewLine + vbNewLine + ex.Message, MsgBoxStyle.Critical, "Unexpected Error - Theme Manager")
            Form1.Close()
        End Try

    End Sub

    Private Sub downloader_DownloadProgressChanged(sender As Object, e As DownloadProgressChangedEventArgs) Handles downloader.DownloadProgressChanged
        ' ProgressPercentage runs from 0 to 100, which assumes the bar's range covers that span.
        ProgressBar1.Value = e.ProgressPercentage
        status.Text = "(" + CStr(e.ProgressPercentage) + "%)"
    End Sub

    Private Sub downloader_DownloadFileCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs) Handles downloader.DownloadFileCompleted
        If e.Cancelled OrElse e.Error IsNot Nothing Then
            ' A real error message takes priority; the generic cancellation text is used only when
            ' no exception was recorded.
            Dim message As String = If(e.Error IsNot Nothing, e.Error.Message, "The download was cancelled.")
            MsgBox("Unexpected Error occurred. Please open a ticket with the following error here: https://app-site.example/support" + vbNewLine + vbNewLine + vbNewLine + message, MsgBoxStyle.Critical, "Unexpected Error - Theme Manager")
            Form1.Close()
            Return
        End If
        status.Text = "Ready To Start"
        MsgBox("Download successfully." + vbNewLine + "Press 'OK' to close the old version of the Theme Manager.", MsgBoxStyle.Information, "Information: Successfully updated")
        Me.Hide()
        ' Both windows are hidden first, so only the question dialog remains on screen.
        Form1.Hide()
        Dim result As DialogResult = MessageBox.Show("Do you want to start the updated version? (recommended)", "Question: Yes/No", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.No Then
            Form1.Close()
            Me.Close()
        End If
        If result = DialogResult.Yes Then
            ' Starts the downloaded zip file from its saved path.
            System.Diagnostics.Process.Start(path)
            Form1.Close()
            Me.Close()
        End If
    End Sub
End Class
