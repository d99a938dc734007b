''' <summary>
''' Shows the source of the theme last picked on the Themes tab, read-only.
''' </summary>
Public Class sourcecode

    Private Sub sourcecode_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        FastColoredTextBox1.Text = My.Settings.Theme

    End Sub

End Class
