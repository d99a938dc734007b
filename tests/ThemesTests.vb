Imports System.Globalization
Imports System.Resources
Imports Microsoft.CodeAnalysis
Imports Microsoft.CodeAnalysis.VisualBasic

''' <summary>The Themes tab: picking a theme, copying and watching its source.</summary>
Public Class ThemesTests

    <Fact>
    Sub PickingEachTheme_ShowsItsPicture_AndKeepsItsSource_InTheListsOrder()
        Run(Sub(boxes)
                Dim site As New Site
                Dim main As Form1 = StartedForm1()
                ' These three names break the rule used below: by the rule "LogIn GDI+" would
                ' become "LogInGDI", but its class is LogInTheme.
                Dim renamed As New Dictionary(Of String, String) From {{"Infölux", "Influx"}, {"Lught", "Light"}, {"LogIn GDI+", "LogIn"}}
                Assert.Equal(113, main.ListBox1.Items.Count)
                For i As Integer = 0 To main.ListBox1.Items.Count - 1
                    Dim item As String = CStr(main.ListBox1.Items(i))
                    Dim name As String = If(renamed.ContainsKey(item), renamed(item), item.Replace(" ", "").Replace("+", ""))
                    ' Cleared first, so the NotNull check proves that selecting item i set a
                    ' picture rather than one being left over from item i - 1.
                    main.Screenshot.Image = Nothing
                    main.ListBox1.SelectedIndex = i
                    Assert.NotNull(main.Screenshot.Image)
                    ' Settings.Theme is read right after each selection, so a source stored for
                    ' the wrong item fails here, which pins the list's order.
                    Assert.Contains("Class " & name & "Theme", Settings.Theme)
                Next
            End Sub)
    End Sub

    <Fact>
    Sub CopySourcecode_PutsTheSourceOnTheClipboard_AndShowsCopiedForThreeSecondsAfterTheLastClick()
        Run(Sub(boxes)
                Dim site As New Site
                Dim main As Form1 = StartedForm1()
                main.XylosTabControl1.SelectedTab = main.Themes
                ' With an empty source, the click is expected to leave Label23 hidden and copy
                ' nothing.
                Settings("Theme") = ""
                Click(main.btn_copysource)
                Assert.False(main.Label23.Visible)
                main.ListBox1.SelectedIndex = 0
                Click(main.btn_copysource)
                ' Clipboard access needs an STA thread, and Run's shared thread is one.
                Assert.Equal(Settings.Theme, Clipboard.GetText())
                Assert.True(main.Label23.Visible)
                ' A condition that is never true makes PumpUntil simply pump messages for the full
                ' time, so the form's timers can tick.
                PumpUntil(Function() False, 2)
                Click(main.btn_copysource)
                PumpUntil(Function() False, 2)
                ' Clicks come at 0 s and 2 s; at 4 s the label still shows although 3 s have
                ' passed since the first click, so the second click restarted the count, and the
                ' label must hide by about 5 s.
                Assert.True(main.Label23.Visible)
                Assert.True(PumpUntil(Function() Not main.Label23.Visible, 3))
            End Sub)
    End Sub

    <Fact>
    Sub WatchSourcecode_ShowsThePickedSource_ReadOnly()
        Run(Sub(boxes)
                Dim site As New Site
                Dim main As Form1 = StartedForm1()
                main.ListBox1.SelectedIndex = 50
                Click(main.btn_sourcecode)
                ' Forms.sourcecode is the default instance, the same one the click opened.
                Dim window As sourcecode = Forms.sourcecode
                Assert.True(window.Visible)
                Assert.Equal(Settings.Theme, window.FastColoredTextBox1.Text)
                Assert.Contains("Class InfluxTheme", window.FastColoredTextBox1.Text)
                Assert.True(window.FastColoredTextBox1.ReadOnly)
            End Sub)
    End Sub

    ''' <summary>
    ''' This test needs no UI thread, so it does not go through Run; every source is parsed and
    ''' compiled in memory.
    ''' </summary>
    <Fact>
    Sub EveryThemeSource_CompilesWithBase154()
        Dim resources As ResourceSet = Theme_Manager.My.Resources.ResourceManager.GetResourceSet(CultureInfo.InvariantCulture, True, True)
        Dim sources As List(Of String) = resources.Cast(Of DictionaryEntry).Where(Function(entry) CStr(entry.Key).EndsWith("_C")).Select(Function(entry) CStr(entry.Value)).ToList()
        Assert.Equal(113, sources.Count)
        ' Base_154 joins the same compilation, so the names the themes take from it resolve.
        sources.Add(Theme_Manager.My.Resources.Base_154)
        ' These are the assemblies that hold Object, Uri, Color, Form and the Visual Basic
        ' Constants module.
        Dim references As IEnumerable(Of MetadataReference) = {GetType(Object), GetType(Uri), GetType(Drawing.Color), GetType(Form), GetType(Constants)}.Select(Function(type) MetadataReference.CreateFromFile(type.Assembly.Location))
        Dim compilation As VisualBasicCompilation = VisualBasicCompilation.Create("Themes", sources.Select(Function(source) VisualBasicSyntaxTree.ParseText(source)), references, New VisualBasicCompilationOptions(OutputKind.DynamicallyLinkedLibrary))
        ' Only errors fail the test; warnings are allowed.
        Assert.Empty(compilation.GetDiagnostics().Where(Function(d) d.Severity = DiagnosticSeverity.Error))
    End Sub

End Class
