''' <summary>
''' Drives MainForm through the Ui helpers. Each test runs on its own UI thread, with fresh settings
''' and a fresh working folder, against the local server and its shipped list. Start waits for the
''' language timer, and Click and WaitFor pump messages, so assertions see what handlers, timers and
''' download callbacks left behind. The tests cover the list pages, tab panels and tooltips, game
''' selection and Play, the Transformice download, language flags, the show-IP setting, the thanks
''' dialog and window dragging.
''' </summary>
Public Class MainFormTests

    <Fact>
    Sub Start_ShowsTheFirstPageOfTheServerList()
        Run(Sub()
                Dim form As MainForm = Start()
                Click(form.sekme2icon)
                ' Slots 1, 2 and 8 of the first page show entries 1, 2 and 8 of the list, in list
                ' order.
                Assert.Equal({"Transformice", "Cheese Rush", "Nut Hunt"}, {form.tfm1name.Text, form.tfm2name.Text, form.tfm8name.Text})
                Assert.Equal("cheeserush.test", form.tfm2domain.Text)
                ' 16 entries: two page buttons, moved to the right.
                Assert.Equal({True, True, False}, {form.pagination1.Visible, form.pagination2.Visible, form.pagination3.Visible})
                ' Equal locations mean pagination2 was moved onto the slot of the hidden third
                ' button.
                Assert.Equal(form.pagination3.Location, form.pagination2.Location)
                ' Run's default language "global" gives the English texts.
                Assert.Equal("Play", form.playlabel.Text)
            End Sub)
    End Sub

    <Fact>
    Sub Start_WithoutTheListServer_SaysSoAndEnds()
        Run(Sub()
                ' Made before Show, so the message box raised while loading is closed and recorded
                ' instead of blocking this thread.
                Dim dialogs As New DialogCloser()
                Dim form As MainForm = My.MyProject.Forms.MainForm
                ' This overrides Run's list URL with a path the server answers with 404.
                My.Settings("ServerListUrl") = "http://127.0.0.1:" & Port & "/servers/missing.json"
                form.Show()
                ' WaitFor keeps pumping so the failed load, its dialog and the form's own disposal
                ' can all run.
                Assert.True(WaitFor(Function() form.IsDisposed))
                Assert.Equal({"App: Serv load error."}, dialogs.Dialogs)
            End Sub)
    End Sub

    <Fact>
    Sub TabIcons_ShowOnePanelEach_AndTheirTooltipInTheSavedLanguage()
        Run(Sub()
                Dim form As MainForm = Start()
                Dim icons As Control() = {form.sekme1icon, form.sekme2icon, form.sekme3icon, form.sekme4icon}
                Dim panels As Control() = {form.sekme1, form.sekme2, form.sekme3, form.sekme4}
                For i As Integer = 0 To 3
                    Click(icons(i))
                    ' Exactly one panel is visible, the one matching the clicked icon; for i = 2
                    ' that gives {False, False, True, False}.
                    Assert.Equal({i = 0, i = 1, i = 2, i = 3}, panels.Select(Function(p) p.Visible).ToArray())
                Next
                Raise(form.sekme3icon, "MouseMove")
                Assert.True(form.tooltip.Visible)
                ' The Russian text comes from the "RU" language that Run saves before the form
                ' starts.
                Assert.Equal("Изменения", form.tooltip.Text)
                Raise(form.sekme3icon, "MouseLeave")
                Assert.False(form.tooltip.Visible)
            End Sub, "RU")
    End Sub

    <Fact>
    Sub PageButtons_ShowTheirEntries_AndHideNullOnes()
        Run(Sub()
                Dim form As MainForm = Start()
                Click(form.sekme2icon)
                Click(form.pagination2)
                ' This click selects Rocket Tails, the second entry of page 2.
                Click(form.tfm2name)
                Assert.Equal({"Moon Mice", "Rocket Tails"}, {form.tfm1name.Text, form.tfm2name.Text})
                ' Page 2 holds only two non-null entries, so the panels of slots 3 to 8 are
                ' hidden.
                Assert.Equal({True, True, False, False, False, False, False, False},
                             {form.Game1Panel.Visible, form.Game2Panel.Visible, form.Game3Panel.Visible, form.Game4Panel.Visible,
                              form.Game5Panel.Visible, form.Game6Panel.Visible, form.Game7Panel.Visible, form.Game8Panel.Visible})
                Click(form.pagination1)
                Assert.Equal("Transformice", form.tfm1name.Text)
                ' After the page switch the selection is page 1's first entry, not the game
                ' clicked on page 2.
                Assert.Equal("Transformice", form.SelectedGameName)
                Assert.True(form.Game8Panel.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub ClickingAGame_HighlightsIt_AndPlayOpensItsSwf()
        Run(Sub()
                Dim form As MainForm = Start()
                Click(form.tfm3name)
                ' The clicked panel takes the highlight color while the other panels keep the
                ' plain color.
                Assert.Equal(Color.FromArgb(44, 76, 89), form.Game3Panel.BackColor)
                Assert.Equal(Color.FromArgb(31, 55, 64), form.Game1Panel.BackColor)
                Assert.Equal("Tribe House", form.SelectedGameName)
                ' For a game other than Transformice, Play opens Form2 on the list's swf URL with
                ' the game's name as title.
                Click(form.playlabel)
                Dim game As Form2 = My.MyProject.Forms.Form2
                Assert.True(game.Visible)
                Assert.Equal("Tribe House", game.Text)
                Assert.Equal(Url & "games/tribehouse.swf", game.AxShockwaveFlash1.Movie)
            End Sub)
    End Sub

    <Fact>
    Sub PlayTransformice_DownloadsItsFiles_ThenOpensTheLocalLoader()
        Run(Sub()
                Dim form As MainForm = Start()
                ' The first Play for Transformice downloads its files instead of showing Form2.
                Click(form.playlabel)
                Dim game As Form2 = My.MyProject.Forms.Form2
                Assert.False(game.Visible)
                Assert.True(WaitFor(Function() game.Text.StartsWith("Transformice - Download finished at ")))
                ' The time is hours and minutes, such as "Transformice - Download finished at
                ' 14:05".
                Assert.Matches("^Transformice - Download finished at [0-2][0-9]:[0-5][0-9]$", game.Text)
                Assert.True(IO.File.Exists("C:\Fenravan\TFMClient\Transformice.swf"))
                ' The loader arrives through a separate download, so it is waited for on its own.
                Assert.True(WaitFor(Function() IO.File.Exists("C:\Fenravan\TFMClient\ChargeurTransformice.swf")))
                ' With both files present, Play opens the local loader.
                Click(form.playlabel)
                Assert.True(game.Visible)
                Assert.Equal("C:\Fenravan\TFMClient\ChargeurTransformice.swf", game.AxShockwaveFlash1.Movie)
            End Sub)
    End Sub

    <Fact>
    Sub Flags_SwitchSaveAndReportTheLanguage_AndShowTheirNameOnHover()
        Run(Sub()
                Dim form As MainForm = Start()
                ' The flag changes the texts and the download title prefix, saves "TR" and reports
                ' it for this machine.
                Click(form.bayrak_tr)
                Assert.Equal({"Oyna", "Dil:", "Türkçe", "Sunucular"}, {form.playlabel.Text, form.languagelabel.Text, form.language.Text, form.Tab2Tooltip})
                Assert.Equal("İndiriliyor... ", Downloader.ProgressTitlePrefix)
                Assert.Equal("TR", My.Settings.language)
                ' The report reaches the server asynchronously, so the test waits for the hwid key
                ' to appear.
                Assert.True(WaitFor(Function() Server.Languages.ContainsKey(firstform.hwid)))
                Assert.Equal("TR", Server.Languages(firstform.hwid))

                ' Hovering previews the flag's language name and marks the flag red, and leaving
                ' restores the saved name and white.
                Raise(form.bayrak_ru, "MouseMove")
                Assert.Equal("Русский", form.language.Text)
                Assert.Equal(Color.Red, form.bayrak_ru.BackColor)
                Raise(form.bayrak_ru, "MouseLeave")
                Pump()
                Assert.Equal("Türkçe", form.language.Text)
                Assert.Equal(Color.White, form.bayrak_ru.BackColor)

                form.dilno.Text = "XX"
                ' The code is read from dilno, and an unknown code such as "XX" falls back to
                ' English.
                LanguageSelector.ApplyLanguageByCode()
                Assert.Equal({"Play", "English"}, {form.playlabel.Text, form.language.Text})
            End Sub)
    End Sub

    <Fact>
    Sub ShowIp_TogglesTheSavedSettingAndItsImage()
        Run(Sub()
                Dim form As MainForm = Start()
                ' The images are compared by their top-left pixel, because each My.Resources
                ' access returns a new Bitmap.
                Dim plus As Color = My.Resources.checkbox_plus.GetPixel(0, 0)
                Dim plain As Color = My.Resources.checkbox.GetPixel(0, 0)
                ' Run sets ShowIP to True, so the form starts with the plus image.
                Assert.Equal(plus, CType(form.checkbox_show_ip.Image, Bitmap).GetPixel(0, 0))
                Click(form.checkbox_show_ip)
                Assert.False(My.Settings.ShowIP)
                Assert.Equal(plain, CType(form.checkbox_show_ip.Image, Bitmap).GetPixel(0, 0))
                Click(form.checkbox_show_ip)
                Assert.True(My.Settings.ShowIP)
                Assert.Equal(plus, CType(form.checkbox_show_ip.Image, Bitmap).GetPixel(0, 0))
            End Sub)
    End Sub

    <Fact>
    Sub Thanks_ListsTheTranslators()
        Run(Sub()
                Dim form As MainForm = Start()
                ' Made after Start, so only the dialog raised by the click is recorded.
                Dim dialogs As New DialogCloser()
                Click(form.thankslabel)
                Assert.Single(dialogs.Dialogs)
                Assert.StartsWith("Thanks: Thanks to everyone who provides translations", dialogs.Dialogs(0))
                ' Each translator line reads: code, tab, dash, tab, names.
                Assert.Contains("RU" & vbTab & "-" & vbTab & "Ivan, Oleg", dialogs.Dialogs(0))
            End Sub)
    End Sub

    <Fact>
    Sub TitleBar_DragsTheWindow_AndTheExitButtonEndsIt()
        Run(Sub()
                Dim form As MainForm = Start()
                Dim before As Point = form.Location
                ' The drag follows Cursor.Position, not the event's coordinates, which Raise fixes
                ' at 1,1.
                Cursor.Position = New Point(200, 200)
                Raise(form.title, "MouseDown")
                Cursor.Position = New Point(230, 220)
                Raise(form.title, "MouseMove")
                ' The window moves by the cursor's offset since MouseDown: 230 - 200 = 30 and 220
                ' - 200 = 20.
                Assert.Equal(New Point(before.X + 30, before.Y + 20), form.Location)
                Raise(form.title, "MouseUp")
                ' After MouseUp, moving the cursor no longer drags the window.
                Cursor.Position = New Point(300, 300)
                Raise(form.title, "MouseMove")
                Assert.Equal(New Point(before.X + 30, before.Y + 20), form.Location)

                ' The exit button disposes the form at once, so no waiting is needed.
                Click(form.exitbutton)
                Assert.True(form.IsDisposed)
            End Sub)
    End Sub
End Class
