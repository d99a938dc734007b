' Runs a theme picker window that, on load, checks the network and fetches a remote version file
' and status file. It then either hands off to an update form or registers a fresh random id with
' a counting endpoint, and fades itself in. Every remote address is built from
' My.Settings.SkinsUrl, and the reachability probe uses My.Settings.ConnectionCheckUrl. After
' load, picking a list entry shows a preview in Screenshot and stores the matching source text in
' My.Settings.Theme, which the copy button later reads. The copy button and its timer share
' Label23 as a three-second notice, and two radio buttons choose which base code fills the editor.
Imports System.Net
Imports System.IO
Imports System.Threading
Imports System.ComponentModel

Public Class Form1

    ''' <summary>
    ''' Created fresh for the one count request in Load; the call made there is synchronous, so the
    ''' request finishes or throws before Load goes on.
    ''' </summary>
    Private WithEvents countClient As WebClient
    ''' <summary>
    ''' Random id for this run, set only on the path with no pending update and shown in lbl_guid at
    ''' the end of Load.
    ''' </summary>
    Dim sGUID As String

    ''' <summary>
    ''' Runs the start-up checks in a fixed order: reachability, then the version and status files,
    ''' then either the update hand-off or the user count, and finally the fade-in. Each failing
    ''' check closes the form and returns at once, so nothing after it runs.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If InternetConnection() = False Then

            MsgBox("You need an stable internet connection to use VB.NET Theme Manager.", MsgBoxStyle.Exclamation, "Warning: No Internet Connection")
            ' Close does not stop the remaining statements of Load, so the Return that follows is
            ' what skips the rest.
            Me.Close()
            Return

        Else

            ' An unreachable or failing version or status file shows the unexpected error and
            ' closes the form, as a failing count does.
            Dim updated_version, our_version, killswitch As String
            ' Both reads share one Try, so a failure on the status file still closes the form even
            ' when the version file was read.
            Try
                ' The relative path is appended with no separator, so the SkinsUrl setting must
                ' end with a slash for the address to be well formed.
                Dim Request As HttpWebRequest = HttpWebRequest.Create(My.Settings.SkinsUrl & "automatic/Version.txt")
                Dim GetResponse As HttpWebResponse = Request.GetResponse()
                Dim reader As StreamReader = New StreamReader(GetResponse.GetResponseStream())
                updated_version = reader.ReadToEnd()
                reader.Close()
                ' The local version is the text of the version label on this form, so that label
                ' is what has to match the remote file.
                our_version = version.Text
                'CHECK IF THE SERVICE IS AVAILABLE
                Dim Request_K As HttpWebRequest = HttpWebRequest.Create(My.Settings.SkinsUrl & "automatic/Killswitch.txt")
                Dim GetResponse_K As HttpWebResponse = Request_K.GetResponse()
                Dim reader_K As StreamReader = New StreamReader(GetResponse_K.GetResponseStream())
                ' killswitch is assigned only inside the Try, and the Catch returns, so by the
                ' Contains check below it always holds the file's text.
                killswitch = reader_K.ReadToEnd()
                reader_K.Close()
            Catch ex As Exception
                ' The exception message follows a blank line so the reason appears below the
                ' generic text.
                MsgBox("An unexpected error occured." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Error: Unexpected error")
                Me.Close()
                Return
            End Try

            ' The text online anywhere in the status file, matched with exact case, stops the
            ' program with the unavailable message; any other content lets start-up continue.
            If killswitch.Contains("online") Then

                MsgBox("Huh? Sorry, but Theme Manager is currently not available due to an critical error." & vbCrLf & "Please try again later!", MsgBoxStyle.Exclamation, "Warning: Service unavailable")
                Me.Close()
                Return

            Else

                ' The file's version, less surrounding white space such as a line break, must equal
                ' the label's: a longer one such as 2.0.20 is an update.
                If updated_version.Trim() <> our_version Then

                    ' The message box blocks until dismissed, so the update form only appears
                    ' after the user presses OK.
                    MsgBox("A new update for Theme Manager is available." & vbCrLf & "Press 'OK' to download it.", MsgBoxStyle.Information, "Information: Update available")
                    ' A 10 ms first interval makes the first hide fire as soon as the message loop
                    ' runs again after Load; no tick can run earlier because Load holds the UI
                    ' thread.
                    tHide.Interval = 10
                    tHide.Start()
                    Me.Hide()
                    ' Load has no Return on this path, so after this it still falls through to the
                    ' fade-in and the lbl_guid assignment.
                    prepareupdate.Show()
                    Me.Hide()

                Else

                    ' The count runs only when the versions match, so an outdated build is never
                    ' counted, and since the id is made fresh on each start every run counts as a
                    ' new user.
                    Try

                        'GENERATE GUID

                        sGUID = Guid.NewGuid().ToString
                        Thread.Sleep(250)

                        'COUNT IN DATABASE AS NEW USER

                        countClient = New WebClient
                        ' The id goes into the query string with a USR- prefix; a GUID string
                        ' holds only hex digits and hyphens, so it needs no escaping. The response
                        ' text is discarded, and only an exception changes the outcome, by closing
                        ' the form.
                        countClient.DownloadString(New Uri(My.Settings.SkinsUrl & "api/count.php?uid=USR-" & sGUID))

                    Catch ex As Exception

                        MsgBox("An unexpected error occured." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Error: Unexpected error")
                        Me.Close()
                        Return

                    End Try

                End If

            End If

        End If

        'HIDE ON RUN START
        Me.Hide()
        ' Opacity is zeroed before the explicit Show so the window appears fully transparent and
        ' the loop below can raise it.
        Me.Opacity = 0
        MyBase.Show()
        ' The loop runs about 1000 times, but opacity reaches 1 after about 100 steps of 0.01,
        ' each followed by a 10 ms sleep, so the fade lasts roughly one second and the later
        ' iterations do nothing. The sleeps block the UI thread, so no other events, timer ticks
        ' included, run during the fade.
        For i As Double = 0 To 10 Step 0.01
            If Me.Opacity < 1 Then
                Me.Opacity += 0.01
                Thread.Sleep(10)
            End If
        Next

        ' Makes the editor view-only for the user once the window is up.
        FastColoredTextBox1.ReadOnly = True
        ' On the update path sGUID was never set, so the label gets no id there.
        lbl_guid.Text = sGUID

    End Sub

    ''' <summary>
    ''' Returns True when a request to My.Settings.ConnectionCheckUrl yields any response, and False
    ''' on any exception from GetResponse, such as a name lookup failure, a timeout or an HTTP error
    ''' status. Create is called before the Try, so an exception it raises reaches the caller
    ''' instead of becoming False.
    ''' </summary>
    Private Function InternetConnection() As Boolean

        'Testing if internet connection is stable!

        Dim WR As WebRequest = WebRequest.Create(My.Settings.ConnectionCheckUrl)
        Try
            Dim Response As WebResponse = WR.GetResponse
            ' Only reachability matters, so the body is never read and the response is closed at
            ' once to release the connection.
            Response.Close()
            WR = Nothing
            Return True
        Catch ex As Exception
            WR = Nothing
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Opens the page with the shell's default handler for web addresses.
    ''' </summary>
    Private Sub Label2_Click(sender As Object, e As EventArgs)

        Process.Start("https://skins.example/news/offline")

    End Sub

    ''' <summary>
    ''' The timer is never stopped, so once the update path starts it, it hides the form every 500 ms
    ''' for the rest of the run. This also undoes the MyBase.Show at the end of Load.
    ''' </summary>
    Private Sub tHide_Tick(sender As Object, e As EventArgs) Handles tHide.Tick

        ' Every tick resets the interval to 500 ms, so only the first tick uses the 10 ms set in
        ' Load.
        tHide.Interval = 500
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Shows the default instance of the changelog form without blocking this window;
    ''' btn_changelog2_Click opens the same form.
    ''' </summary>
    Private Sub btn_changelog_Click(sender As Object, e As EventArgs) Handles btn_changelog.Click

        changelog.Show()

    End Sub

    ''' <summary>
    ''' Label16_Click opens the same support page.
    ''' </summary>
    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click

        Process.Start("https://skins.example/support")

    End Sub

    ''' <summary>
    ''' Maps each list index to a pair of resources, the preview image shown in Screenshot and the
    ''' theme source text kept in My.Settings.Theme, so the list's item order must match these case
    ''' numbers: picking index 26 shows the E preview and stores E_C. An index outside 0 to 112,
    ''' including -1 when the selection is cleared, matches no case and leaves the previous preview
    ''' and source in place.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged

        Select Case ListBox1.SelectedIndex

            Case 0

                Screenshot.Image = My.Resources.Adobe
                My.Settings.Theme = My.Resources.Adobe_C

            Case 1

                Screenshot.Image = My.Resources.Advantium
                My.Settings.Theme = My.Resources.Advantium_C

            Case 2

                Screenshot.Image = My.Resources.Aevion
                My.Settings.Theme = My.Resources.Aevion_C

            Case 3

                Screenshot.Image = My.Resources.Anom
                My.Settings.Theme = My.Resources.Anom_C

            Case 4

                Screenshot.Image = My.Resources.Aresio
                My.Settings.Theme = My.Resources.Aresio_C

            Case 5

                Screenshot.Image = My.Resources.AVG
                My.Settings.Theme = My.Resources.AVG_C

            Case 6

                Screenshot.Image = My.Resources.BasicCode
                My.Settings.Theme = My.Resources.BasicCode_C

            Case 7

                Screenshot.Image = My.Resources.BetaBlue
                My.Settings.Theme = My.Resources.BetaBlue_C

            Case 8

                Screenshot.Image = My.Resources.Beyond
                My.Settings.Theme = My.Resources.Beyond_C

            Case 9

                Screenshot.Image = My.Resources.BitDefender
                My.Settings.Theme = My.Resources.BitDefender_C

            Case 10

                Screenshot.Image = My.Resources.Black_V1
                My.Settings.Theme = My.Resources.Black_V1_C

            Case 11

                Screenshot.Image = My.Resources.Black_V2
                My.Settings.Theme = My.Resources.Black_V2_C

            Case 12

                Screenshot.Image = My.Resources.Bloody
                My.Settings.Theme = My.Resources.Bloody_C

            Case 13

                Screenshot.Image = My.Resources.CarbonFiber
                My.Settings.Theme = My.Resources.CarbonFiber_C

            Case 14

                Screenshot.Image = My.Resources.Carbonite
                My.Settings.Theme = My.Resources.Carbonite_C

            Case 15

                Screenshot.Image = My.Resources.Chrome
                My.Settings.Theme = My.Resources.Chrome_C

            Case 16

                Screenshot.Image = My.Resources.Classic
                My.Settings.Theme = My.Resources.Classic_C

            Case 17

                Screenshot.Image = My.Resources.CocaCola
                My.Settings.Theme = My.Resources.CocaCola_C

            Case 18

                Screenshot.Image = My.Resources.CryEngine
                My.Settings.Theme = My.Resources.CryEngine_C

            Case 19

                Screenshot.Image = My.Resources.DarkMatter
                My.Settings.Theme = My.Resources.DarkMatter_C

            Case 20

                Screenshot.Image = My.Resources.Deimos
                My.Settings.Theme = My.Resources.Deimos_C

            Case 21

                Screenshot.Image = My.Resources.Destiny
                My.Settings.Theme = My.Resources.Destiny_C

            Case 22

                Screenshot.Image = My.Resources.Deumos
                My.Settings.Theme = My.Resources.Deumos_C

            Case 23

                Screenshot.Image = My.Resources.Doom
                My.Settings.Theme = My.Resources.Doom_C

            Case 24

                Screenshot.Image = My.Resources.Drone
                My.Settings.Theme = My.Resources.Drone_C

            Case 25

                Screenshot.Image = My.Resources.DynamUI
                My.Settings.Theme = My.Resources.DynamUI_C

            Case 26

                Screenshot.Image = My.Resources.E
                My.Settings.Theme = My.Resources.E_C

            Case 27

                Screenshot.Image = My.Resources.Earn
                My.Settings.Theme = My.Resources.Earn_C

            Case 28

                Screenshot.Image = My.Resources.Effectual
                My.Settings.Theme = My.Resources.Effectual_C

            Case 29

                Screenshot.Image = My.Resources.EightBall
                My.Settings.Theme = My.Resources.EightBall_C

            Case 30

                Screenshot.Image = My.Resources.Electric
                My.Settings.Theme = My.Resources.Electric_C

            Case 31

                Screenshot.Image = My.Resources.Electrified
                My.Settings.Theme = My.Resources.Electrified_C

            Case 32

                Screenshot.Image = My.Resources.Elegant
                My.Settings.Theme = My.Resources.Elegant_C

            Case 33

                Screenshot.Image = My.Resources.Elementary
                My.Settings.Theme = My.Resources.Elementary_C

            Case 34

                Screenshot.Image = My.Resources.FacebookGDI
                My.Settings.Theme = My.Resources.FacebookGDI_C

            Case 35

                Screenshot.Image = My.Resources.FlatUI
                My.Settings.Theme = My.Resources.FlatUI_C

            Case 36

                Screenshot.Image = My.Resources.Frog
                My.Settings.Theme = My.Resources.Frog_C

            Case 37

                Screenshot.Image = My.Resources.FrostByte
                My.Settings.Theme = My.Resources.FrostByte_C

            Case 38

                Screenshot.Image = My.Resources.Fusion
                My.Settings.Theme = My.Resources.Fusion_C

            Case 39

                Screenshot.Image = My.Resources.GameBooster
                My.Settings.Theme = My.Resources.GameBooster_C

            Case 40

                Screenshot.Image = My.Resources.Genesis
                My.Settings.Theme = My.Resources.Genesis_C

            Case 41

                Screenshot.Image = My.Resources.Ghost_V1
                My.Settings.Theme = My.Resources.Ghost_V1_C

            Case 42

                Screenshot.Image = My.Resources.Ghost_V2
                My.Settings.Theme = My.Resources.Ghost_V2_C

            Case 43

                Screenshot.Image = My.Resources.Gray_Blue
                My.Settings.Theme = My.Resources.Gray_Blue_C

            Case 44

                Screenshot.Image = My.Resources.Hacker
                My.Settings.Theme = My.Resources.Hacker_C

            Case 45

                Screenshot.Image = My.Resources.Heaven
                My.Settings.Theme = My.Resources.Heaven_C

            Case 46

                Screenshot.Image = My.Resources.HF
                My.Settings.Theme = My.Resources.HF_C

            Case 47

                Screenshot.Image = My.Resources.Hura_Dark
                My.Settings.Theme = My.Resources.Hura_Dark_C

            Case 48

                Screenshot.Image = My.Resources.Hura_Light
                My.Settings.Theme = My.Resources.Hura_Light_C

            Case 49

                Screenshot.Image = My.Resources.Hurrycan
                My.Settings.Theme = My.Resources.Hurrycan_C

            Case 50

                Screenshot.Image = My.Resources.Influx
                My.Settings.Theme = My.Resources.Influx_C

            Case 51

                Screenshot.Image = My.Resources.Light
                My.Settings.Theme = My.Resources.Light_C

            Case 52

                Screenshot.Image = My.Resources.LogIn
                My.Settings.Theme = My.Resources.LogIn_C

            Case 53

                Screenshot.Image = My.Resources.MetroDisk
                My.Settings.Theme = My.Resources.MetroDisk_C

            Case 54

                Screenshot.Image = My.Resources.NetSeal
                My.Settings.Theme = My.Resources.NetSeal_C

            Case 55

                Screenshot.Image = My.Resources.Origin
                My.Settings.Theme = My.Resources.Origin_C

            Case 56

                Screenshot.Image = My.Resources.OriginGDI
                My.Settings.Theme = My.Resources.OriginGDI_C

            Case 57

                Screenshot.Image = My.Resources.Perplex
                My.Settings.Theme = My.Resources.Perplex_C

            Case 58

                Screenshot.Image = My.Resources.Phsphene
                My.Settings.Theme = My.Resources.Phsphene_C

            Case 59

                Screenshot.Image = My.Resources.Piano
                My.Settings.Theme = My.Resources.Piano_C

            Case 60

                Screenshot.Image = My.Resources.Positron
                My.Settings.Theme = My.Resources.Positron_C

            Case 61

                Screenshot.Image = My.Resources.Pv
                My.Settings.Theme = My.Resources.Pv_C

            Case 62

                Screenshot.Image = My.Resources.Reactor
                My.Settings.Theme = My.Resources.Reactor_C

            Case 63

                Screenshot.Image = My.Resources.Recon
                My.Settings.Theme = My.Resources.Recon_C

            Case 64

                Screenshot.Image = My.Resources.Recuperare
                My.Settings.Theme = My.Resources.Recuperare_C

            Case 65

                Screenshot.Image = My.Resources.Redemption
                My.Settings.Theme = My.Resources.Redemption_C

            Case 66

                Screenshot.Image = My.Resources.Rockstar
                My.Settings.Theme = My.Resources.Rockstar_C

            Case 67

                Screenshot.Image = My.Resources.Sasi
                My.Settings.Theme = My.Resources.Sasi_C

            Case 68

                Screenshot.Image = My.Resources.Secure
                My.Settings.Theme = My.Resources.Secure_C

            Case 69

                Screenshot.Image = My.Resources.Sharp
                My.Settings.Theme = My.Resources.Sharp_C

            Case 70

                Screenshot.Image = My.Resources.Simpla
                My.Settings.Theme = My.Resources.Simpla_C

            Case 71

                Screenshot.Image = My.Resources.SkyDark
                My.Settings.Theme = My.Resources.SkyDark_C

            Case 72

                Screenshot.Image = My.Resources.Skype
                My.Settings.Theme = My.Resources.Skype_C

            Case 73

                Screenshot.Image = My.Resources.SLC
                My.Settings.Theme = My.Resources.SLC_C

            Case 74

                Screenshot.Image = My.Resources.Steam
                My.Settings.Theme = My.Resources.Steam_C

            Case 75

                Screenshot.Image = My.Resources.Studio
                My.Settings.Theme = My.Resources.Studio_C

            Case 76

                Screenshot.Image = My.Resources.Subspace
                My.Settings.Theme = My.Resources.Subspace_C

            Case 77

                Screenshot.Image = My.Resources.Sweet
                My.Settings.Theme = My.Resources.Sweet_C

            Case 78

                Screenshot.Image = My.Resources.Teamviewer
                My.Settings.Theme = My.Resources.Teamviewer_C

            Case 79

                Screenshot.Image = My.Resources.Tennis
                My.Settings.Theme = My.Resources.Tennis_C

            Case 80

                Screenshot.Image = My.Resources.TheEmpire
                My.Settings.Theme = My.Resources.TheEmpire_C

            Case 81

                Screenshot.Image = My.Resources.Thirteen
                My.Settings.Theme = My.Resources.Thirteen_C

            Case 82

                Screenshot.Image = My.Resources.Tlf
                My.Settings.Theme = My.Resources.Tlf_C

            Case 83

                Screenshot.Image = My.Resources.Twitch
                My.Settings.Theme = My.Resources.Twitch_C

            Case 84

                Screenshot.Image = My.Resources.Ubuntu
                My.Settings.Theme = My.Resources.Ubuntu_C

            Case 85

                Screenshot.Image = My.Resources.Uclear
                My.Settings.Theme = My.Resources.Uclear_C

            Case 86

                Screenshot.Image = My.Resources.UPlay
                My.Settings.Theme = My.Resources.UPlay_C

            Case 87

                Screenshot.Image = My.Resources.Valley
                My.Settings.Theme = My.Resources.Valley_C

            Case 88

                Screenshot.Image = My.Resources.VI
                My.Settings.Theme = My.Resources.VI_C

            Case 89

                Screenshot.Image = My.Resources.Vibe
                My.Settings.Theme = My.Resources.Vibe_C

            Case 90

                Screenshot.Image = My.Resources.VisualStudio
                My.Settings.Theme = My.Resources.VisualStudio_C

            Case 91

                Screenshot.Image = My.Resources.Vitality
                My.Settings.Theme = My.Resources.Vitality_C

            Case 92

                Screenshot.Image = My.Resources.Vizual
                My.Settings.Theme = My.Resources.Vizual_C

            Case 93

                Screenshot.Image = My.Resources.WhiteUI
                My.Settings.Theme = My.Resources.WhiteUI_C

            Case 94

                Screenshot.Image = My.Resources.Xbox
                My.Settings.Theme = My.Resources.Xbox_C

            Case 95

                Screenshot.Image = My.Resources.XtremeInc
                My.Settings.Theme = My.Resources.XtremeInc_C

            Case 96

                Screenshot.Image = My.Resources.YouTubeGDI
                My.Settings.Theme = My.Resources.YouTubeGDI_C

            ' Cases from 97 on are not in alphabetical order with the ones above, so an item's
            ' position in the list, not its name, decides which case it reaches.
            Case 97

                Screenshot.Image = My.Resources.Alpha
                My.Settings.Theme = My.Resources.Alpha_C

            Case 98

                Screenshot.Image = My.Resources.Avast
                My.Settings.Theme = My.Resources.Avast_C

            Case 99

                Screenshot.Image = My.Resources.Inj3ct0r
                My.Settings.Theme = My.Resources.Inj3ct0r_C

            Case 100

                Screenshot.Image = My.Resources.NYX
                My.Settings.Theme = My.Resources.NYX_C

            Case 101

                Screenshot.Image = My.Resources.V
                My.Settings.Theme = My.Resources.V_C

            Case 102

                Screenshot.Image = My.Resources.Azenis
                My.Settings.Theme = My.Resources.Azenis_C

            Case 103

                Screenshot.Image = My.Resources.Bonfire
                My.Settings.Theme = My.Resources.Bonfire_C

            Case 104

                Screenshot.Image = My.Resources.Exotic
                My.Settings.Theme = My.Resources.Exotic_C

            Case 105

                Screenshot.Image = My.Resources.Future
                My.Settings.Theme = My.Resources.Future_C

            Case 106

                Screenshot.Image = My.Resources.Basic
                My.Settings.Theme = My.Resources.Basic_C

            Case 107

                Screenshot.Image = My.Resources.Calvv
                My.Settings.Theme = My.Resources.Calvv_C

            Case 108

                Screenshot.Image = My.Resources.Excision
                My.Settings.Theme = My.Resources.Excision_C

            Case 109

                Screenshot.Image = My.Resources.Green
                My.Settings.Theme = My.Resources.Green_C

            Case 110

                Screenshot.Image = My.Resources.Paladin
                My.Settings.Theme = My.Resources.Paladin_C

            Case 111

                Screenshot.Image = My.Resources.Storm
                My.Settings.Theme = My.Resources.Storm_C

            Case 112

                ' Index 112 is the highest handled; an item added after it shows nothing until it
                ' gets its own case here.
                Screenshot.Image = My.Resources.Vs
                My.Settings.Theme = My.Resources.Vs_C

        End Select

    End Sub

    ''' <summary>
    ''' Shows the default instance of the source code form without blocking this window.
    ''' </summary>
    Private Sub btn_sourcecode_Click(sender As Object, e As EventArgs) Handles btn_sourcecode.Click

        sourcecode.Show()

    End Sub

    Private Sub btn_copysource_Click(sender As Object, e As EventArgs) Handles btn_copysource.Click

        ' Before the first theme is picked there is no source, and the clipboard takes no empty text.
        If My.Settings.Theme = "" Then Return
        ' The half-second pause runs on the UI thread, so the window stops responding for that
        ' time before the copy.
        Thread.Sleep(500)
        ' Copies the whole source text stored by ListBox1_SelectedIndexChanged for the most
        ' recently picked theme.
        My.Computer.Clipboard.SetText(My.Settings.Theme)

        ' Label23 is the copied notice; the Stop before Start restarts the three-second countdown,
        ' so a second click within that time keeps the notice up for a full three seconds after
        ' the latest click.
        Label23.Visible = True
        t_delay_copy.Interval = 3000
        t_delay_copy.Stop()
        t_delay_copy.Start()

    End Sub

    Private Sub btn_generatebase_Click(sender As Object, e As EventArgs) Handles btn_generatebase.Click

        ' The old-base radio wins when checked, and otherwise the new base is used. With neither
        ' checked, the editor gets a line starting with an apostrophe, which reads as a Visual
        ' Basic comment rather than code.
        If rbtn_oldbase.Checked = False And rbtn_newbase.Checked = False Then
            FastColoredTextBox1.Text = "'Please select a Theme Base."
        Else
            If rbtn_oldbase.Checked = True Then
                FastColoredTextBox1.Text = My.Resources.Base_153
            Else
                FastColoredTextBox1.Text = My.Resources.Base_154
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the same support page as Label11_Click.
    ''' </summary>
    Private Sub Label16_Click(sender As Object, e As EventArgs) Handles Label16.Click

        Process.Start("https://skins.example/support")

    End Sub

    Private Sub btn_changelog2_Click(sender As Object, e As EventArgs) Handles btn_changelog2.Click

        changelog.Show()

    End Sub

    ''' <summary>
    ''' Stopping first makes the timer one-shot: the notice hides once, three seconds after the
    ''' latest copy, and the timer stays idle until the next copy restarts it.
    ''' </summary>
    Private Sub t_delay_copy_Tick(sender As Object, e As EventArgs) Handles t_delay_copy.Tick

        t_delay_copy.Stop()
        Label23.Visible = False

    End Sub

End Class
