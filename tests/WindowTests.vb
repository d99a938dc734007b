Imports System.ComponentModel
Imports System.Drawing
Imports System.Reflection

''' <summary>The main window's tabs, the Theme Bases tab, the changelog and the support links.</summary>
Public Class WindowTests

    <Fact>
    Sub GenerateBase_ShowsThePickedBase_InAReadOnlyBox()
        Run(Sub(boxes)
                Dim site As New Site
                Dim main As Form1 = StartedForm1()
                main.XylosTabControl1.SelectedTab = main.base
                Assert.True(main.FastColoredTextBox1.ReadOnly)
                Click(main.btn_generatebase)
                ' Neither radio button is checked yet, so the button is expected to show this
                ' prompt line instead of a base.
                Assert.Equal("'Please select a Theme Base.", main.FastColoredTextBox1.Text)
                main.rbtn_oldbase.Checked = True
                Click(main.btn_generatebase)
                Assert.Equal(Theme_Manager.My.Resources.Base_153, main.FastColoredTextBox1.Text)
                Assert.Contains("MustInherit Class ThemeContainer153", main.FastColoredTextBox1.Text)
                main.rbtn_newbase.Checked = True
                Click(main.btn_generatebase)
                Assert.Equal(Theme_Manager.My.Resources.Base_154, main.FastColoredTextBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Sub ChangelogButtons_OpenTheChangelog_WithThisVersionOnTop()
        Run(Sub(boxes)
                Dim site As New Site
                Dim main As Form1 = StartedForm1()
                Click(main.btn_changelog2)
                Assert.True(Forms.changelog.Visible)
                ' Lines(0) is the first line of the changes box, where the version label's text
                ' must appear.
                Assert.Contains(main.version.Text, Forms.changelog.changes.Lines(0))
                ' Closing the default instance disposes it, and the next Forms.changelog access
                ' creates a fresh one, so the later Visible check sees the form that the second
                ' button opened.
                Forms.changelog.Close()
                main.XylosTabControl1.SelectedTab = main.About
                Click(main.btn_changelog)
                Assert.True(Forms.changelog.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub SupportLinks_StartTheSupportAddress()
        ' Mono 6.8 on Linux refuses to shell-execute an address, so the start shows as its Win32Exception.
        Run(Sub(boxes)
                Dim site As New Site
                Dim main As Form1 = StartedForm1()
                For Each link As Label In {main.Label16, main.Label11}
                    ' Click reaches WndProc through reflection, so an exception from a label's
                    ' click handler arrives wrapped in TargetInvocationException, with the
                    ' handler's own exception as InnerException.
                    Dim thrown As TargetInvocationException = Assert.Throws(Of TargetInvocationException)(Sub() Click(link))
                    Assert.IsType(Of Win32Exception)(thrown.InnerException)
                Next
            End Sub)
    End Sub

    <Fact>
    Sub Tabs_HeadersCannotBeSelected_AndAreDrawnAsCaptionsWithoutIcon()
        Run(Sub(boxes)
                Dim site As New Site
                Dim main As Form1 = StartedForm1()
                Dim tabs As XylosTabControl = main.XylosTabControl1
                Dim header As Rectangle = tabs.GetTabRect(1)
                ' Index 1 is a header page, and the click lands inside its rectangle; OnSelecting
                ' cancels the selection, so welcome stays selected.
                Click(tabs, header.X + 20, header.Y + header.Height \ 2)
                Assert.Same(main.welcome, tabs.SelectedTab)
                tabs.SelectedTab = main.Themes
                tabs.SelectedTab = main.Seperator_more
                ' A header is refused whether it is selected by page or by index, so the selection
                ' stays on Themes.
                tabs.SelectedIndex = 1
                Assert.Same(main.Themes, tabs.SelectedTab)
                tabs.SelectedTab = main.About
                Assert.Same(main.About, tabs.SelectedTab)
                Using shot As New Bitmap(tabs.Width, tabs.Height)
                    ' DrawToBitmap paints through OnPaint, so the bitmap shows the tab list as the
                    ' control draws it.
                    tabs.DrawToBitmap(shot, New Rectangle(0, 0, tabs.Width, tabs.Height))
                    For i As Integer = 0 To tabs.TabCount - 1
                        Dim r As Rectangle = tabs.GetTabRect(i)
                        ' x + 24 is the middle column of the 16-pixel icon that OnPaint draws from
                        ' r.Left + 16. A header draws no icon, so its pixel is the dark list or
                        ' the grey caption, never white, and a normal tab passes only if its icon
                        ' is white at that point.
                        Dim icon As Color = shot.GetPixel(r.X + 24, r.Y + r.Height \ 2)
                        Assert.Equal(tabs.TabPages(i).Tag Is Nothing, icon.ToArgb() = Color.White.ToArgb())
                    Next
                    ' FirstHeaderBorder is False: only the second header gets the dividing line.
                    Dim first As Rectangle = tabs.GetTabRect(1), second As Rectangle = tabs.GetTabRect(4)
                    ' Row y + 4 is where OnPaint draws a header's line, from r.Left + 10 to
                    ' r.Right - 10, so x + 40 lies on it. The first header has no line there, so
                    ' it shows the same colour as two rows up.
                    Assert.NotEqual(shot.GetPixel(first.X + 40, first.Y + 4), shot.GetPixel(second.X + 40, second.Y + 4))
                    Assert.Equal(shot.GetPixel(first.X + 40, first.Y + 4), shot.GetPixel(first.X + 40, first.Y + 2))
                End Using
                ' Controls(0) is the inner TextBox that XylosTextBox adds in its constructor, and
                ' it holds the Text.
                Assert.Equal("https://skins.example/direct/download", main.XylosTextBox1.Controls(0).Text)
            End Sub)
    End Sub

End Class
