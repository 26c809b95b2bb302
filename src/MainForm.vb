Imports System.IO
Imports System.Web.Script.Serialization

''' <summary>
''' Drives a borderless launcher window that loads a JSON server list at startup, shows it eight
''' entries per page across up to three pages, and launches the chosen entry in Form2. Form_Load
''' fills ServerList, then servers_refresh copies entry names, domains and swf URLs into the eight
''' slot labels and the svr_uf fields. Clicking a slot stores its name and swf URL in
''' SelectedGameName and SelectedSwfPath, which playlabel_click reads. Tab and language changes are
''' applied from the sekmetimer and diltimer Tick handlers rather than inside the click handlers, so
''' hover and click handlers only record state and start a timer. The seckey fields hold the current
''' page and the highlighted slot, which the hover, leave and click handlers all read to pick images
''' and colours.
''' </summary>
Public Class MainForm

    ''' <summary>
    ''' Set on mouse down over the title area and cleared on mouse up; while set, MouseMove__ moves
    ''' the window.
    ''' </summary>
    Dim dragging As Boolean
    ''' <summary>
    ''' Cursor offset from the form's left and top edges, captured at mouse down so the window keeps
    ''' the same point under the cursor while dragged.
    ''' </summary>
    Dim lastpressedX As Integer
    Dim lastpressedY As Integer

    ''' <summary>
    ''' Marks a language pick made by a flag click, so the next diltimer tick saves it and reports
    ''' it; hovering and leaving a flag also start diltimer but leave this False.
    ''' </summary>
    Dim dil_degistirildi As Boolean = False

    ''' <summary>
    ''' Texts shown in the floating tooltip label when the cursor is over the matching tab icon;
    ''' nothing in this class assigns them.
    ''' </summary>
    Public Tab1Tooltip As String
    Public Tab2Tooltip As String
    Public Tab3Tooltip As String
    Public Tab4Tooltip As String

    ''' <summary>
    ''' swf URLs of the eight slots on the current page, refreshed by servers_refresh and copied
    ''' into SelectedSwfPath when a slot is clicked.
    ''' </summary>
    Dim svr_uf_1 As String
    Dim svr_uf_2 As String
    Dim svr_uf_3 As String
    Dim svr_uf_4 As String
    Dim svr_uf_5 As String
    Dim svr_uf_6 As String
    Dim svr_uf_7 As String
    Dim svr_uf_8 As String

    ''' <summary>
    ''' Makes the page-button layout in servers_refresh run only on its first call, since that step
    ''' moves buttons and would shift them again on every page change.
    ''' </summary>
    Dim pagination_getinfo As Boolean
    ''' <summary>
    ''' Active page, 1 to 3; the page-button hover, leave and mouse-up handlers keep that page's
    ''' button on the pressed image.
    ''' </summary>
    Dim seckey_pagination As Integer = 1
    ''' <summary>
    ''' Slot (1 to 8) drawn highlighted by refresh_tfm_servers; 0 highlights no slot, which is what
    ''' the page 2 and page 3 handlers set.
    ''' </summary>
    Dim seckey_tfm_servernumber As Integer = 1

    ''' <summary>
    ''' The starting value matches the literal that playlabel_click tests to choose the local-file
    ''' launch path; any other name launches SelectedSwfPath directly.
    ''' </summary>
    Public SelectedGameName As String = "Transformice"
    Public SelectedSwfPath As String = "C:\Fenravan\TFMClient\ChargeurTransformice.swf"
    ''' <summary>
    ''' Late-bound result of JavaScriptSerializer; the code expects a top-level "game" array whose
    ''' items carry "name", "domain", "swfUrl" and, for the first item, "autoUpdate".
    ''' </summary>
    Public ServerList As Object

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Removes itself before Application.Exit, which closes the open forms and raises FormClosing
    ''' again, so this handler does not run a second time.
    ''' </summary>
    Private Sub FormClosing_(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        RemoveHandler Me.FormClosing, AddressOf FormClosing_
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Startup order matters: the first timer is started before the blocking download so its tick
    ''' runs once the UI is idle, and servers_refresh(0) needs ServerList filled.
    ''' </summary>
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Setting TopMost on and straight off raises the window above others once without pinning
        ' it there.
        Me.TopMost = True
        Me.TopMost = False


        ' Stacks all four tab panels on one spot so showing one and hiding the rest acts as a tab
        ' switch.
        sekme2.Location = sekme1.Location
        sekme3.Location = sekme1.Location
        sekme4.Location = sekme1.Location

        If My.Settings.ShowIP = True Then
            checkbox_show_ip.Image = My.Resources.checkbox_plus
        Else
            checkbox_show_ip.Image = My.Resources.checkbox
        End If

        first.Start()
        Try
            Dim jss As New JavaScriptSerializer()
            ' Fetches the server list text with a timeout argument of 5000; any failure here or in
            ' parsing shows a message and ends the application.
            Dim gelen_data As String = firstform.ReadStringFromURL(My.Settings.ServerListUrl, 5000)
            ServerList = jss.Deserialize(Of Object)(gelen_data)
        Catch ex As Exception
            MsgBox("Serv load error.")
            Application.Exit()
            Exit Sub
        End Try

        ' Offset 0 shows list entries 0 to 7 in slots 1 to 8.
        servers_refresh(0)
    End Sub

    Private Sub button_dc_click(sender As Object, e As EventArgs) Handles button_dc.Click
        ' Opens the URL through the shell, so the default browser handles it; the other three link
        ' buttons work the same way.
        Diagnostics.Process.Start("https://discordapp.com/invite/INVITE_CODE")
    End Sub

    Private Sub button_web_quavavex_click(sender As Object, e As EventArgs) Handles button_web_quavavex.Click
        Diagnostics.Process.Start("https://www.site.example")
    End Sub

    Private Sub button_yt_quavavex_click(sender As Object, e As EventArgs) Handles button_yt_quavavex.Click
        System.Diagnostics.Process.Start("https://www.youtube.com/CHANNEL_NAME")
    End Sub

    Private Sub button_yt_fenravan_click(sender As Object, e As EventArgs) Handles button_yt_fenravan.Click
        System.Diagnostics.Process.Start("https://www.youtube.com/channel/CHANNEL_ID")
    End Sub


    ''' <summary>
    ''' One-shot tick: hides every tab panel and dims every icon, then shows the panel and lights
    ''' the icon named by the sekmeno label text; any text other than "1" to "4" leaves all tabs
    ''' hidden.
    ''' </summary>
    Private Sub sekmetimer_(sender As Object, e As EventArgs) Handles sekmetimer.Tick
        sekmetimer.Stop()
        sekme1.Visible = False
        sekme2.Visible = False
        sekme3.Visible = False
        sekme4.Visible = False
        sekme1icon.BackColor = Color.FromArgb(24, 50, 53)
        sekme2icon.BackColor = Color.FromArgb(24, 50, 53)
        sekme3icon.BackColor = Color.FromArgb(24, 50, 53)
        sekme4icon.BackColor = Color.FromArgb(24, 50, 53)
        Select Case sekmeno.Text
            Case "1"
                sekme1.Visible = True
                sekme1icon.BackColor = Color.FromArgb(46, 70, 72)
            Case "2"
                sekme2.Visible = True
                sekme2icon.BackColor = Color.FromArgb(46, 70, 72)
            Case "3"
                sekme3.Visible = True
                sekme3icon.BackColor = Color.FromArgb(46, 70, 72)
            Case "4"
                sekme4.Visible = True
                sekme4icon.BackColor = Color.FromArgb(46, 70, 72)
        End Select
    End Sub

    ''' <summary>
    ''' Restarting sekmetimer on leave puts back the icon colours that the MouseMove handlers
    ''' changed, leaving only the active tab's icon lit.
    ''' </summary>
    Private Sub sekmeicon_mouleave(sender As Object, e As EventArgs) Handles sekme1icon.MouseLeave, sekme2icon.MouseLeave, sekme3icon.MouseLeave, sekme4icon.MouseLeave
        sekmetimer.Start()
        tooltip.Visible = False

    End Sub

    ''' <summary>
    ''' Records the tab in the hidden sekmeno label and lets sekmetimer do the switch, so click and
    ''' mouse-leave share one repaint path.
    ''' </summary>
    Private Sub sekme1_click(sender As Object, e As EventArgs) Handles sekme1icon.Click
        sekmeno.Text = "1"
        sekmetimer.Start()
    End Sub
    ''' <summary>
    ''' Lights the icon while hovered and moves the tooltip after the cursor; e is relative to the
    ''' icon, so the icon's location is added, plus 21 pixels to sit below the pointer.
    ''' </summary>
    Private Sub sekme1_mou(sender As Object, e As MouseEventArgs) Handles sekme1icon.MouseMove
        sekme1icon.BackColor = Color.FromArgb(46, 70, 72)
        tooltip.Visible = True
        tooltip.Text = Tab1Tooltip
        tooltip.Location = New Point(sekme1icon.Location.X + e.X, sekme1icon.Location.Y + e.Y + 21)
    End Sub

    Private Sub sekme2_click(sender As Object, e As EventArgs) Handles sekme2icon.Click
        sekmeno.Text = "2"
        sekmetimer.Start()

    End Sub
    Private Sub sekme2_mou(sender As Object, e As MouseEventArgs) Handles sekme2icon.MouseMove
        sekme2icon.BackColor = Color.FromArgb(46, 70, 72)
        tooltip.Visible = True
        tooltip.Text = Tab2Tooltip
        tooltip.Location = New Point(sekme2icon.Location.X + e.X, sekme2icon.Location.Y + e.Y + 21)
    End Sub

    Private Sub sekme3_click(sender As Object, e As EventArgs) Handles sekme3icon.Click
        sekmeno.Text = "3"
        sekmetimer.Start()
    End Sub
    Private Sub sekme3_mou(sender As Object, e As MouseEventArgs) Handles sekme3icon.MouseMove
        sekme3icon.BackColor = Color.FromArgb(46, 70, 72)
        tooltip.Visible = True
        tooltip.Text = Tab3Tooltip
        tooltip.Location = New Point(sekme3icon.Location.X + e.X, sekme3icon.Location.Y + e.Y + 21)
    End Sub

    Private Sub sekme4_click(sender As Object, e As EventArgs) Handles sekme4icon.Click
        sekmeno.Text = "4"
        sekmetimer.Start()
    End Sub
    Private Sub sekme4_mou(sender As Object, e As MouseEventArgs) Handles sekme4icon.MouseMove
        sekme4icon.BackColor = Color.FromArgb(46, 70, 72)
        tooltip.Visible = True
        tooltip.Text = Tab4Tooltip
        tooltip.Location = New Point(sekme4icon.Location.X + e.X, sekme4icon.Location.Y + e.Y + 21)
    End Sub

    ''' <summary>
    ''' Clears every flag's hover colour, applies the language whose code the dilno label holds, and
    ''' only for a clicked flag saves the code to settings and sends it to the API.
    ''' </summary>
    Private Sub diltimer_(sender As Object, e As EventArgs) Handles diltimer.Tick
        diltimer.Stop()
        bayrak_en.BackColor = Color.White
        bayrak_tr.BackColor = Color.White
        bayrak_br.BackColor = Color.White
        bayrak_es.BackColor = Color.White
        bayrak_eg.BackColor = Color.White
        bayrak_de.BackColor = Color.White
        bayrak_ro.BackColor = Color.White
        bayrak_fr.BackColor = Color.White
        bayrak_bg.BackColor = Color.White
        bayrak_ru.BackColor = Color.White
        ' Runs on every tick, including the first-timer tick and plain hover exits; it is not
        ' limited to a flag click.
        LanguageSelector.ApplyLanguageByCode()

        If dil_degistirildi = True Then
            My.Settings.language = dilno.Text
            My.Settings.Save()
            Try
                ' The request's reply is not used and any error is swallowed, so an offline API
                ' never blocks a language change, which is already saved locally by this point.
                firstform.ReadStringFromURL(My.Settings.ApiUrl & "language_git.php?hwid=" & firstform.hwid & "&dil=" & My.Settings.language, 10000)
            Catch ex As Exception

            End Try
            ' Reset so later hover-only ticks do not save or send again.
            dil_degistirildi = False
        End If
    End Sub

    ''' <summary>
    ''' Each flag click stores a code in dilno and sets the flag; the work happens on the diltimer
    ''' tick. The Brazil flag stores "PT" and the Egypt flag "AR", so codes follow the language, not
    ''' the flag name.
    ''' </summary>
    Private Sub dil_en(sender As Object, e As EventArgs) Handles bayrak_en.Click
        dilno.Text = "EN"
        dil_degistirildi = True
        diltimer.Start()
    End Sub
    Private Sub dil_tr(sender As Object, e As EventArgs) Handles bayrak_tr.Click
        dilno.Text = "TR"
        dil_degistirildi = True
        diltimer.Start()
    End Sub
    Private Sub dil_br(sender As Object, e As EventArgs) Handles bayrak_br.Click
        dilno.Text = "PT"
        dil_degistirildi = True
        diltimer.Start()
    End Sub
    Private Sub dil_es(sender As Object, e As EventArgs) Handles bayrak_es.Click
        dilno.Text = "ES"
        dil_degistirildi = True
        diltimer.Start()
    End Sub
    Private Sub dil_eg(sender As Object, e As EventArgs) Handles bayrak_eg.Click
        dilno.Text = "AR"
        dil_degistirildi = True
        diltimer.Start()
    End Sub
    Private Sub dil_de(sender As Object, e As EventArgs) Handles bayrak_de.Click
        dilno.Text = "DE"
        dil_degistirildi = True
        diltimer.Start()
    End Sub
    Private Sub dil_ro(sender As Object, e As EventArgs) Handles bayrak_ro.Click
        dilno.Text = "RO"
        dil_degistirildi = True
        diltimer.Start()
    End Sub
    Private Sub dil_fr(sender As Object, e As EventArgs) Handles bayrak_fr.Click
        dilno.Text = "FR"
        dil_degistirildi = True
        diltimer.Start()
    End Sub
    Private Sub dil_bg(sender As Object, e As EventArgs) Handles bayrak_bg.Click
        dilno.Text = "BG"
        dil_degistirildi = True
        diltimer.Start()
    End Sub
    Private Sub dil_ru(sender As Object, e As EventArgs) Handles bayrak_ru.Click
        dilno.Text = "RU"
        dil_degistirildi = True
        diltimer.Start()
    End Sub

    ''' <summary>
    ''' Hover shows the language's own name in the language label and marks the flag red; diltimer
    ''' later turns it back to white.
    ''' </summary>
    Private Sub dil_en_mou(sender As Object, e As MouseEventArgs) Handles bayrak_en.MouseMove
        language.Text = "English"
        bayrak_en.BackColor = Color.Red
    End Sub
    Private Sub dil_tr_mou(sender As Object, e As MouseEventArgs) Handles bayrak_tr.MouseMove
        language.Text = "Türkçe"
        bayrak_tr.BackColor = Color.Red
    End Sub
    Private Sub dil_br_mou(sender As Object, e As MouseEventArgs) Handles bayrak_br.MouseMove
        language.Text = "Português"
        bayrak_br.BackColor = Color.Red
    End Sub
    Private Sub dil_es_mou(sender As Object, e As MouseEventArgs) Handles bayrak_es.MouseMove
        language.Text = "Español"
        bayrak_es.BackColor = Color.Red
    End Sub
    Private Sub dil_eg_mou(sender As Object, e As MouseEventArgs) Handles bayrak_eg.MouseMove
        language.Text = "العربية"
        bayrak_eg.BackColor = Color.Red
    End Sub
    Private Sub dil_de_mou(sender As Object, e As MouseEventArgs) Handles bayrak_de.MouseMove
        language.Text = "Deutsch"
        bayrak_de.BackColor = Color.Red
    End Sub
    Private Sub dil_ro_mou(sender As Object, e As MouseEventArgs) Handles bayrak_ro.MouseMove
        language.Text = "Română"
        bayrak_ro.BackColor = Color.Red
    End Sub
    Private Sub dil_fr_mou(sender As Object, e As MouseEventArgs) Handles bayrak_fr.MouseMove
        language.Text = "Français"
        bayrak_fr.BackColor = Color.Red
    End Sub
    Private Sub dil_bg_mou(sender As Object, e As MouseEventArgs) Handles bayrak_bg.MouseMove
        language.Text = "Български"
        bayrak_bg.BackColor = Color.Red
    End Sub
    Private Sub dil_ru_mou(sender As Object, e As MouseEventArgs) Handles bayrak_ru.MouseMove
        language.Text = "Русский"
        bayrak_ru.BackColor = Color.Red
    End Sub
    ''' <summary>
    ''' All ten flags share this handler; the resulting tick resets the red highlight and re-applies
    ''' the current code without saving, as dil_degistirildi stays False.
    ''' </summary>
    Private Sub dil_out(sender As Object, e As EventArgs) Handles bayrak_es.MouseLeave, bayrak_en.MouseLeave, bayrak_br.MouseLeave, bayrak_tr.MouseLeave, bayrak_de.MouseLeave, bayrak_eg.MouseLeave, bayrak_ro.MouseLeave, bayrak_fr.MouseLeave, bayrak_bg.MouseLeave, bayrak_ru.MouseLeave
        diltimer.Start()
    End Sub


    ''' <summary>
    ''' For the default game name the loader is a fixed local file; if it is missing, two files are
    ''' downloaded from the first list entry's autoUpdate base URL instead of opening Form2. Any
    ''' other selection opens Form2 with the entry's swf URL as loader.
    ''' </summary>
    Private Sub playlabel_click(sender As Object, e As EventArgs) Handles playlabel.Click
        Try
            If SelectedGameName = "Transformice" Then
                Form2.Current_Server_loader = "C:\Fenravan\TFMClient\ChargeurTransformice.swf"
                Form2.Current_Server = "Transformice"
                Form2.Text = "Transformice"
                ' Makes sure the target folder exists before the download writes into it.
                If Directory.Exists("C:\Fenravan\TFMClient") Then
                Else
                    Directory.CreateDirectory("C:\Fenravan\TFMClient")
                End If
                If IO.File.Exists("C:\Fenravan\TFMClient\ChargeurTransformice.swf") Then
                    Form2.Show()
                Else
                    ' When the server name label reads "Dressroomx", the click does nothing if the
                    ' local loader file is missing.
                    If ServerNameLabel.Text = "Dressroomx" Then
                    Else
                        Downloader.IsDownloading = True
                        ' Both files take their names from the same base URL, e.g. base "X/" gives
                        ' "X/ChargeurTransformice.swf" and "X/Transformice.swf". The IsDownloading
                        ' flag is set before the calls.
                        Downloader.StartDownload(ServerList("game")(0)("autoUpdate") & "ChargeurTransformice.swf", "C:\Fenravan\TFMClient\ChargeurTransformice.swf")
                        Downloader.StartDownload(ServerList("game")(0)("autoUpdate") & "Transformice.swf", "C:\Fenravan\TFMClient\Transformice.swf")
                    End If
                End If
            Else
                Form2.Current_Server_loader = SelectedSwfPath
                Form2.Current_Server = SelectedGameName
                Form2.Text = SelectedGameName
                Form2.Show()
            End If
        Catch ex As Exception
            ' Errors, including a missing "autoUpdate" key, are shown to the user instead of
            ' ending the application.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' While the button is held, hover and leave must not replace the pressed image; mouse up
    ''' clears this and restores the normal image.
    ''' </summary>
    Private play_pressed As Boolean = False
    Private Sub playHover(sender As Object, e As MouseEventArgs) Handles playlabel.MouseMove
        If play_pressed = True Then
        Else
            playlabel.Image = My.Resources.button_hover
        End If
    End Sub

    Private Sub playOut(sender As Object, e As EventArgs) Handles playlabel.MouseLeave
        If play_pressed = True Then
        Else
            playlabel.Image = My.Resources.button
        End If
    End Sub
    Private Sub playMouseDown(sender As Object, e As MouseEventArgs) Handles playlabel.MouseDown
        play_pressed = True
        playlabel.Image = My.Resources.button_down
    End Sub
    Private Sub playMouseUp(sender As Object, e As MouseEventArgs) Handles playlabel.MouseUp
        play_pressed = False
        playlabel.Image = My.Resources.button
    End Sub


    Private Sub exitbutton_click(sender As Object, e As EventArgs) Handles exitbutton.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' The title bar and two picture boxes act as a drag handle for the borderless window; e.g.
    ''' cursor at X 500 with Left 300 stores 200, and moving the cursor to 550 sets Left to 350.
    ''' </summary>
    Private Sub MouseMove__(sender As Object, e As MouseEventArgs) Handles PictureBox4.MouseMove, PictureBox5.MouseMove, title.MouseMove
        If dragging = True Then
            Me.Top = (System.Windows.Forms.Cursor.Position.Y - lastpressedY)
            Me.Left = (System.Windows.Forms.Cursor.Position.X - lastpressedX)
        End If
    End Sub

    Private Sub MouseDown__(sender As Object, e As MouseEventArgs) Handles PictureBox4.MouseDown, PictureBox5.MouseDown, title.MouseDown
        dragging = True
        Me.BringToFront()
        lastpressedX = System.Windows.Forms.Cursor.Position.X - Me.Left
        lastpressedY = System.Windows.Forms.Cursor.Position.Y - Me.Top

    End Sub

    Private Sub MouseUp__(sender As Object, e As MouseEventArgs) Handles PictureBox4.MouseUp, PictureBox5.MouseUp, title.MouseUp
        dragging = False
    End Sub

    ''' <summary>
    ''' Flips the ShowIP setting, saves it at once and swaps the checkbox image to match; Form_Load
    ''' sets the starting image from the same setting.
    ''' </summary>
    Private Sub show_ip_click(sender As Object, e As EventArgs) Handles checkbox_show_ip.Click
        If My.Settings.ShowIP = True Then
            My.Settings.ShowIP = False
            My.Settings.Save()
            checkbox_show_ip.Image = My.Resources.checkbox
        Else
            My.Settings.ShowIP = True
            My.Settings.Save()
            checkbox_show_ip.Image = My.Resources.checkbox_plus
        End If
    End Sub

    Private Sub translators_click(sender As Object, e As EventArgs) Handles thankslabel.Click
        ' Static credits text built with tabs and line breaks; nothing here depends on the
        ' selected language.
        MsgBox("Thanks to everyone who provides translations for other languages!" & vbCrLf & "PT/BR" & vbTab & "-" & vbTab & "Ana, Bruno" & vbCrLf & "ES" & vbTab & "-" & vbTab & "Carlos, Diego" & vbCrLf & "AR" & vbTab & "-" & vbTab & "Elias" & vbCrLf & "RO" & vbTab & "-" & vbTab & "Florin" & vbCrLf & "FR" & vbTab & "-" & vbTab & "Gilles, Henri" & vbCrLf & "BG" & vbTab & "-" & vbTab & "?" & vbCrLf & "RU" & vbTab & "-" & vbTab & "Ivan, Oleg", MsgBoxStyle.Information, "Thanks")
    End Sub

    Private Sub exitbutton_mouseover(sender As Object, e As MouseEventArgs) Handles exitbutton.MouseMove
        exitbutton.Image = My.Resources.btn_cls_hover
    End Sub

    Private Sub exitbutton_mouseout(sender As Object, e As EventArgs) Handles exitbutton.MouseLeave
        exitbutton.Image = My.Resources.btn_cls
    End Sub


    ''' <summary>
    ''' One-shot startup step: shows the tab named by sekmeno and applies the saved language, with
    ''' dil_degistirildi still False, so nothing is saved or sent.
    ''' </summary>
    Private Sub first_timer(sender As Object, e As EventArgs) Handles first.Tick
        first.Stop()
        sekmetimer.Start()
        dilno.Text = My.Settings.language
        diltimer.Start()
    End Sub

    ''' <summary>
    ''' Fills the eight slots from list entries offset to offset+7, where offset is 0, 8 or 16 for
    ''' pages 1 to 3; the image set is chosen by offset only, so other offsets keep the current
    ''' pictures.
    ''' </summary>
    Private Sub servers_refresh(ByVal offset As Integer)
        ' Runs before the Try, so a ServerList without a "game" array throws out of this method to
        ' its caller.
        Dim serverscount = CType(ServerList("game"), ICollection).Count
        Try
            If pagination_getinfo = False Then
                pagination_getinfo = True
                ' Shows as many page buttons as eight-entry pages are needed, e.g. 12 entries give
                ' two buttons: page 1 moves to page 2's spot and page 2 to page 3's. With more
                ' than 24 entries, or none, no branch runs and the designer layout stays.
                If serverscount > 0 And serverscount <= 8 Then
                    pagination1.Visible = True
                    pagination2.Visible = False
                    pagination3.Visible = False
                    pagination1.Location = pagination3.Location
                ElseIf serverscount > 8 And serverscount <= 16 Then
                    pagination1.Visible = True
                    pagination2.Visible = True
                    pagination3.Visible = False
                    pagination1.Location = pagination2.Location
                    pagination2.Location = pagination3.Location
                ElseIf serverscount > 16 And serverscount <= 24 Then
                    pagination1.Visible = True
                    pagination2.Visible = True
                    pagination3.Visible = True
                End If
            End If



            If offset = 0 Then
                tfm1image.Image = My.Resources.game01
                tfm2image.Image = My.Resources.game02
                tfm3image.Image = My.Resources.game03
                tfm4image.Image = My.Resources.game04
                tfm5image.Image = My.Resources.game05
                tfm6image.Image = My.Resources.game06
                tfm7image.Image = My.Resources.game07
                tfm8image.Image = My.Resources.game08
            ElseIf offset = 8 Then
                tfm1image.Image = My.Resources.game09
                tfm2image.Image = My.Resources.game10
                tfm3image.Image = My.Resources.game11
                tfm4image.Image = My.Resources.game12
                tfm5image.Image = My.Resources.game13
                tfm6image.Image = My.Resources.game14
                tfm7image.Image = My.Resources.game15
                tfm8image.Image = My.Resources.game16
            ElseIf offset = 16 Then
                tfm1image.Image = My.Resources.game17
                tfm2image.Image = My.Resources.game18
                tfm3image.Image = My.Resources.game19
                tfm4image.Image = My.Resources.game20
                tfm5image.Image = My.Resources.game21
                tfm6image.Image = My.Resources.game22
                tfm7image.Image = My.Resources.game23
                tfm8image.Image = My.Resources.game24
            End If
            ' Each slot reads its entry by index; with 12 entries and offset 8, index 12 throws
            ' once slot 4 is filled, and the Catch runs hide_null_servers on whatever the labels
            ' now hold.
            tfm1name.Text = ServerList("game")(offset)("name")
            tfm1domain.Text = ServerList("game")(offset)("domain")
            svr_uf_1 = ServerList("game")(offset)("swfUrl")
            tfm2name.Text = ServerList("game")(offset + 1)("name")
            tfm2domain.Text = ServerList("game")(offset + 1)("domain")
            svr_uf_2 = ServerList("game")(offset + 1)("swfUrl")

            tfm3name.Text = ServerList("game")(offset + 2)("name")
            tfm3domain.Text = ServerList("game")(offset + 2)("domain")
            svr_uf_3 = ServerList("game")(offset + 2)("swfUrl")

            tfm4name.Text = ServerList("game")(offset + 3)("name")
            tfm4domain.Text = ServerList("game")(offset + 3)("domain")
            svr_uf_4 = ServerList("game")(offset + 3)("swfUrl")

            tfm5name.Text = ServerList("game")(offset + 4)("name")
            tfm5domain.Text = ServerList("game")(offset + 4)("domain")
            svr_uf_5 = ServerList("game")(offset + 4)("swfUrl")

            tfm6name.Text = ServerList("game")(offset + 5)("name")
            tfm6domain.Text = ServerList("game")(offset + 5)("domain")
            svr_uf_6 = ServerList("game")(offset + 5)("swfUrl")

            tfm7name.Text = ServerList("game")(offset + 6)("name")
            tfm7domain.Text = ServerList("game")(offset + 6)("domain")
            svr_uf_7 = ServerList("game")(offset + 6)("swfUrl")

            tfm8name.Text = ServerList("game")(offset + 7)("name")
            tfm8domain.Text = ServerList("game")(offset + 7)("domain")
            svr_uf_8 = ServerList("game")(offset + 7)("swfUrl")
            ' Hides the panels of slots whose name is the literal "NULL", so the list pads pages
            ' with that name.
            hide_null_servers()

        Catch ex As Exception
            hide_null_servers()
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Panel visibility follows each slot's name label; a "NULL" in slot 1 also clears
    ''' SelectedGameName, which sends the play click down the non-default branch.
    ''' </summary>
    Private Sub hide_null_servers()
        If tfm1name.Text = "NULL" Then
            Game1Panel.Visible = False
            SelectedGameName = ""
        Else
            Game1Panel.Visible = True
        End If
        If tfm2name.Text = "NULL" Then
            Game2Panel.Visible = False
        Else
            Game2Panel.Visible = True
        End If
        If tfm3name.Text = "NULL" Then
            Game3Panel.Visible = False
        Else
            Game3Panel.Visible = True
        End If
        If tfm4name.Text = "NULL" Then
            Game4Panel.Visible = False
        Else
            Game4Panel.Visible = True
        End If
        If tfm5name.Text = "NULL" Then
            Game5Panel.Visible = False
        Else
            Game5Panel.Visible = True
        End If
        If tfm6name.Text = "NULL" Then
            Game6Panel.Visible = False
        Else
            Game6Panel.Visible = True
        End If
        If tfm7name.Text = "NULL" Then
            Game7Panel.Visible = False
        Else
            Game7Panel.Visible = True
        End If
        If tfm8name.Text = "NULL" Then
            Game8Panel.Visible = False
        Else
            Game8Panel.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Page 1 also selects its first slot, setting the name and swf URL that play uses, while pages
    ''' 2 and 3 leave the earlier selection in place and highlight nothing.
    ''' </summary>
    Private Sub pagination_0(sender As Object, e As EventArgs) Handles pagination1.Click
        servers_refresh(0)
        ' Set after servers_refresh so the page-button images and slot highlight follow the new
        ' page.
        seckey_pagination = 1
        seckey_tfm_servernumber = 1
        SelectedGameName = tfm1name.Text
        SelectedSwfPath = svr_uf_1
        refresh_tfm_servers()
        ' Only the other two buttons are reset here; this button keeps the pressed image from its
        ' mouse-down, and the later mouse-up keeps it as the active page.
        pagination2.Image = My.Resources.pagenormal
        pagination3.Image = My.Resources.pagenormal
    End Sub
    Private Sub pagination_8(sender As Object, e As EventArgs) Handles pagination2.Click
        servers_refresh(8)
        seckey_pagination = 2
        seckey_tfm_servernumber = 0
        refresh_tfm_servers()
        pagination1.Image = My.Resources.pagenormal
        pagination3.Image = My.Resources.pagenormal
    End Sub
    Private Sub pagination_16(sender As Object, e As EventArgs) Handles pagination3.Click
        servers_refresh(16)
        seckey_pagination = 3
        seckey_tfm_servernumber = 0
        refresh_tfm_servers()
        pagination1.Image = My.Resources.pagenormal
        pagination2.Image = My.Resources.pagenormal
    End Sub
    ''' <summary>
    ''' Hovering the active page's button keeps it pressed; other buttons show the hover image.
    ''' </summary>
    Private Sub pagination_mou_1(sender As Object, e As MouseEventArgs) Handles pagination1.MouseMove
        If seckey_pagination = 1 Then
            pagination1.Image = My.Resources.pagedown
        Else
            pagination1.Image = My.Resources.pagehover
        End If
    End Sub
    Private Sub pagination_moo_1(sender As Object, e As EventArgs) Handles pagination1.MouseLeave
        If seckey_pagination = 1 Then
            pagination1.Image = My.Resources.pagedown
        Else
            pagination1.Image = My.Resources.pagenormal
        End If
    End Sub

    ''' <summary>
    ''' Shows the pressed image at once, before the click handler updates seckey_pagination.
    ''' </summary>
    Private Sub pagination_mud_1(sender As Object, e As MouseEventArgs) Handles pagination1.MouseDown
        pagination1.Image = My.Resources.pagedown
    End Sub

    ''' <summary>
    ''' Mouse up runs after the Click handler has set the page, so for the page just clicked this
    ''' keeps the pressed image.
    ''' </summary>
    Private Sub pagination_mup_1(sender As Object, e As MouseEventArgs) Handles pagination1.MouseUp
        If seckey_pagination = 1 Then
            pagination1.Image = My.Resources.pagedown
        Else
            pagination1.Image = My.Resources.pagenormal
        End If
    End Sub

    Private Sub pagination_mou_2(sender As Object, e As MouseEventArgs) Handles pagination2.MouseMove
        If seckey_pagination = 2 Then
            pagination2.Image = My.Resources.pagedown
        Else
            pagination2.Image = My.Resources.pagehover
        End If
    End Sub
    Private Sub pagination_moo_2(sender As Object, e As EventArgs) Handles pagination2.MouseLeave
        If seckey_pagination = 2 Then
            pagination2.Image = My.Resources.pagedown
        Else
            pagination2.Image = My.Resources.pagenormal
        End If
    End Sub
    Private Sub pagination_mud_2(sender As Object, e As MouseEventArgs) Handles pagination2.MouseDown
        pagination2.Image = My.Resources.pagedown
    End Sub
    Private Sub pagination_mup_2(sender As Object, e As MouseEventArgs) Handles pagination2.MouseUp
        If seckey_pagination = 2 Then
            pagination2.Image = My.Resources.pagedown
        Else
            pagination2.Image = My.Resources.pagenormal
        End If
    End Sub
    Private Sub pagination_mou_3(sender As Object, e As MouseEventArgs) Handles pagination3.MouseMove
        If seckey_pagination = 3 Then
            pagination3.Image = My.Resources.pagedown
        Else
            pagination3.Image = My.Resources.pagehover
        End If
    End Sub
    Private Sub pagination_moo_3(sender As Object, e As EventArgs) Handles pagination3.MouseLeave
        If seckey_pagination = 3 Then
            pagination3.Image = My.Resources.pagedown
        Else
            pagination3.Image = My.Resources.pagenormal
        End If
    End Sub
    Private Sub pagination_mud_3(sender As Object, e As MouseEventArgs) Handles pagination3.MouseDown
        pagination3.Image = My.Resources.pagedown
    End Sub
    Private Sub pagination_mup_3(sender As Object, e As MouseEventArgs) Handles pagination3.MouseUp
        If seckey_pagination = 3 Then
            pagination3.Image = My.Resources.pagedown
        Else
            pagination3.Image = My.Resources.pagenormal
        End If
    End Sub

    ''' <summary>
    ''' Repaints all eight slot panels in the base colour and then highlights the selected one; it
    ''' is also the mouse-leave handler's way to undo hover colours.
    ''' </summary>
    Private Sub refresh_tfm_servers()
        Game1Panel.BackColor = Color.FromArgb(31, 55, 64)
        Game2Panel.BackColor = Color.FromArgb(31, 55, 64)
        Game3Panel.BackColor = Color.FromArgb(31, 55, 64)
        Game4Panel.BackColor = Color.FromArgb(31, 55, 64)
        Game5Panel.BackColor = Color.FromArgb(31, 55, 64)
        Game6Panel.BackColor = Color.FromArgb(31, 55, 64)
        Game7Panel.BackColor = Color.FromArgb(31, 55, 64)
        Game8Panel.BackColor = Color.FromArgb(31, 55, 64)
        ' No Case 0, so the value 0 set by the page 2 and 3 handlers leaves every slot in the base
        ' colour.
        Select Case seckey_tfm_servernumber
            Case 1
                Game1Panel.BackColor = Color.FromArgb(44, 76, 89)
            Case 2
                Game2Panel.BackColor = Color.FromArgb(44, 76, 89)
            Case 3
                Game3Panel.BackColor = Color.FromArgb(44, 76, 89)
            Case 4
                Game4Panel.BackColor = Color.FromArgb(44, 76, 89)
            Case 5
                Game5Panel.BackColor = Color.FromArgb(44, 76, 89)
            Case 6
                Game6Panel.BackColor = Color.FromArgb(44, 76, 89)
            Case 7
                Game7Panel.BackColor = Color.FromArgb(44, 76, 89)
            Case 8
                Game8Panel.BackColor = Color.FromArgb(44, 76, 89)
        End Select
    End Sub

    ''' <summary>
    ''' Clicks on the panel or any of its label and image children select the same slot, copying its
    ''' shown name and swf URL for the play button.
    ''' </summary>
    Private Sub tfm1_on_click(sender As Object, e As EventArgs) Handles Game1Panel.Click, tfm1domain.Click, tfm1image.Click, tfm1name.Click
        seckey_tfm_servernumber = 1
        SelectedGameName = tfm1name.Text
        SelectedSwfPath = svr_uf_1
        refresh_tfm_servers()
    End Sub
    Private Sub tfm2_on_click(sender As Object, e As EventArgs) Handles Game2Panel.Click, tfm2domain.Click, tfm2image.Click, tfm2name.Click
        seckey_tfm_servernumber = 2
        SelectedGameName = tfm2name.Text
        SelectedSwfPath = svr_uf_2
        refresh_tfm_servers()
    End Sub
    Private Sub tfm3_on_click(sender As Object, e As EventArgs) Handles Game3Panel.Click, tfm3domain.Click, tfm3image.Click, tfm3name.Click
        seckey_tfm_servernumber = 3
        SelectedGameName = tfm3name.Text
        SelectedSwfPath = svr_uf_3
        refresh_tfm_servers()
    End Sub
    Private Sub tfm4_on_click(sender As Object, e As EventArgs) Handles Game4Panel.Click, tfm4domain.Click, tfm4image.Click, tfm4name.Click
        seckey_tfm_servernumber = 4
        SelectedGameName = tfm4name.Text
        SelectedSwfPath = svr_uf_4
        refresh_tfm_servers()
    End Sub
    Private Sub tfm5_on_click(sender As Object, e As EventArgs) Handles Game5Panel.Click, tfm5domain.Click, tfm5image.Click, tfm5name.Click
        seckey_tfm_servernumber = 5
        SelectedGameName = tfm5name.Text
        SelectedSwfPath = svr_uf_5
        refresh_tfm_servers()
    End Sub
    Private Sub tfm6_on_click(sender As Object, e As EventArgs) Handles Game6Panel.Click, tfm6domain.Click, tfm6image.Click, tfm6name.Click
        seckey_tfm_servernumber = 6
        SelectedGameName = tfm6name.Text
        SelectedSwfPath = svr_uf_6
        refresh_tfm_servers()
    End Sub
    Private Sub tfm7_on_click(sender As Object, e As EventArgs) Handles Game7Panel.Click, tfm7domain.Click, tfm7image.Click, tfm7name.Click
        seckey_tfm_servernumber = 7
        SelectedGameName = tfm7name.Text
        SelectedSwfPath = svr_uf_7
        refresh_tfm_servers()
    End Sub
    Private Sub tfm8_on_click(sender As Object, e As EventArgs) Handles Game8Panel.Click, tfm8domain.Click, tfm8image.Click, tfm8name.Click
        seckey_tfm_servernumber = 8
        SelectedGameName = tfm8name.Text
        SelectedSwfPath = svr_uf_8
        refresh_tfm_servers()
    End Sub


    ''' <summary>
    ''' Hover paints the slot in a lighter colour; refresh_tfm_servers on leave restores it, or the
    ''' selected colour for the highlighted slot.
    ''' </summary>
    Private Sub tfm1_mou(sender As Object, e As MouseEventArgs) Handles Game1Panel.MouseMove, tfm1domain.MouseMove, tfm1image.MouseMove, tfm1name.MouseMove
        Game1Panel.BackColor = Color.FromArgb(50, 87, 102)
    End Sub
    Private Sub tfm2_mou(sender As Object, e As MouseEventArgs) Handles Game2Panel.MouseMove, tfm2domain.MouseMove, tfm2image.MouseMove, tfm2name.MouseMove
        Game2Panel.BackColor = Color.FromArgb(50, 87, 102)
    End Sub
    Private Sub tfm3_mou(sender As Object, e As MouseEventArgs) Handles Game3Panel.MouseMove, tfm3domain.MouseMove, tfm3image.MouseMove, tfm3name.MouseMove
        Game3Panel.BackColor = Color.FromArgb(50, 87, 102)
    End Sub
    Private Sub tfm4_mou(sender As Object, e As MouseEventArgs) Handles Game4Panel.MouseMove, tfm4domain.MouseMove, tfm4image.MouseMove, tfm4name.MouseMove
        Game4Panel.BackColor = Color.FromArgb(50, 87, 102)
    End Sub
    Private Sub tfm5_mou(sender As Object, e As MouseEventArgs) Handles Game5Panel.MouseMove, tfm5domain.MouseMove, tfm5image.MouseMove, tfm5name.MouseMove
        Game5Panel.BackColor = Color.FromArgb(50, 87, 102)
    End Sub
    Private Sub tfm6_mou(sender As Object, e As MouseEventArgs) Handles Game6Panel.MouseMove, tfm6domain.MouseMove, tfm6image.MouseMove, tfm6name.MouseMove
        Game6Panel.BackColor = Color.FromArgb(50, 87, 102)
    End Sub
    Private Sub tfm7_mou(sender As Object, e As MouseEventArgs) Handles Game7Panel.MouseMove, tfm7domain.MouseMove, tfm7image.MouseMove, tfm7name.MouseMove
        Game7Panel.BackColor = Color.FromArgb(50, 87, 102)
    End Sub
    Private Sub tfm8_mou(sender As Object, e As MouseEventArgs) Handles Game8Panel.MouseMove, tfm8domain.MouseMove, tfm8image.MouseMove, tfm8name.MouseMove
        Game8Panel.BackColor = Color.FromArgb(50, 87, 102)
    End Sub


    ''' <summary>
    ''' Every slot part shares this handler, so leaving a child control repaints all slots, and
    ''' moving onto another part of the same slot lights it again through its MouseMove handler.
    ''' </summary>
    Private Sub tfms_mouleave(sender As Object, e As EventArgs) Handles Game1Panel.MouseLeave, tfm1domain.MouseLeave, tfm1image.MouseLeave, tfm1name.MouseLeave, Game2Panel.MouseLeave, tfm2domain.MouseLeave, tfm2image.MouseLeave, tfm2name.MouseLeave, Game3Panel.MouseLeave, tfm3domain.MouseLeave, tfm3image.MouseLeave, tfm3name.MouseLeave, Game4Panel.MouseLeave, tfm4domain.MouseLeave, tfm4image.MouseLeave, tfm4name.MouseLeave, Game5Panel.MouseLeave, tfm5domain.MouseLeave, tfm5image.MouseLeave, tfm5name.MouseLeave, Game6Panel.MouseLeave, tfm6domain.MouseLeave, tfm6image.MouseLeave, tfm6name.MouseLeave, Game7Panel.MouseLeave, tfm7domain.MouseLeave, tfm7image.MouseLeave, tfm7name.MouseLeave, Game8Panel.MouseLeave, tfm8domain.MouseLeave, tfm8image.MouseLeave, tfm8name.MouseLeave
        refresh_tfm_servers()
    End Sub


End Class
