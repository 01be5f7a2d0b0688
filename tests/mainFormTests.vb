''' <summary>
''' The program's jobs, each run through mainForm's own buttons. Every test first writes its own
''' values to the current user's User Shell Folders key, so no test depends on an earlier run.
''' </summary>
Public Class mainFormTests

    ''' <summary>
    ''' The key path is relative to HKEY_CURRENT_USER. Kaydet opens it through Registry.CurrentUser,
    ''' while Okunan adds the "HKEY_CURRENT_USER\" prefix because Registry.GetValue needs a full key
    ''' name.
    ''' </summary>
    Const Yol As String = "Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders"

    ' The eleven folders in the order of ayarlari_getir: value name, text box, grl and sfr button,
    ' default folder under the profile.
    Shared ReadOnly Adlar As String() = {"{56784854-C6CB-462B-8169-88E350ACB882}", "Desktop", "Personal", _
        "{374DE290-123F-4565-9164-39C4925E467B}", "Favorites", "{BFB9D5E0-C6A9-404C-B2B2-AE6DB6AF4968}", _
        "My Music", "My Pictures", "{4C5C32FF-BB9D-43B0-B5B4-2D72E54EAAA4}", _
        "{7D1D3A04-DEBB-4115-95CF-2F29DA2920DA}", "My Video"}
    ''' <summary>
    ''' Kutular, Geriler, Sifirlar and Varsayilanlar follow the order of Adlar, so the tests pair
    ''' them by index alone. For example, index 2 is "Personal", belgelerimtxt, belgelerimgrl,
    ''' belgelerimsfr and Documents.
    ''' </summary>
    Shared ReadOnly Kutular As String() = {"kisilertxt", "masaustutxt", "belgelerimtxt", "yuklemelertxt", _
        "favorilertxt", "baglantitxt", "muziktxt", "resimtxt", "oyuntxt", "aramatxt", "videotxt"}
    Shared ReadOnly Geriler As String() = {"kisilergrl", "masaustugrl", "belgelerimgrl", "yuklemelergrl", _
        "favorilergrl", "baglantigrl", "muzikgrl", "resimgrl", "oyunlargrl", "aramagrl", "videogrl"}
    Shared ReadOnly Sifirlar As String() = {"kisilersfr", "masaustusfr", "belgelerimsfr", "yuklemelersfr", _
        "favorilersfr", "baglantisfr", "muziksfr", "resimsfr", "oyunsfr", "aramasfr", "videosfr"}
    ''' <summary>
    ''' Each name is appended to the profile path with a backslash to give the expected default
    ''' location. Index 8, "Saved Games", goes with oyuntxt.
    ''' </summary>
    Shared ReadOnly Varsayilanlar As String() = {"Contacts", "Desktop", "Documents", "Downloads", "Favorites", _
        "Links", "Music", "Pictures", "Saved Games", "Searches", "Videos"}

    ''' <summary>Writes /kayitli/0 to /kayitli/10 as the stored locations and returns them.</summary>
    Shared Function Kaydet() As String()
        ' Every stored location is distinct (index 3 gives "/kayitli/3"), so a box that shows
        ' another folder's value fails the equality checks.
        Dim kayitli = Enumerable.Range(0, 11).Select(Function(sira) "/kayitli/" & sira).ToArray()
        ' CreateSubKey opens the key for writing and creates it if it is absent, so Kaydet also
        ' works on a fresh profile. Using closes the key before any form reads it.
        Using ayarlar = Registry.CurrentUser.CreateSubKey(Yol)
            For sira = 0 To 10
                ayarlar.SetValue(Adlar(sira), kayitli(sira))
            Next
        End Using
        Return kayitli
    End Function

    Shared Function Okunan() As String()
        ' Registry.GetValue returns the given default Nothing for an absent value, so CStr yields
        ' Nothing rather than an empty string. The Apply test depends on this difference.
        Return Adlar.Select(Function(ad) CStr(Registry.GetValue("HKEY_CURRENT_USER\" & Yol, ad, Nothing))).ToArray()
    End Function

    Shared Function Metinler(form As Form) As String()
        ' Boxes are looked up by name among the form's direct children only. A name that is not
        ' found gives Nothing, and reading its Text then throws.
        Return Kutular.Select(Function(kutu) form.Controls(kutu).Text).ToArray()
    End Function

    Shared Sub Tikla(form As Form, dugme As String)
        ' PerformClick runs the Click handler on the test thread. If that handler opens a modal
        ' dialog, this call does not return until the dialog closes, so Yanitla must be armed
        ' before Tikla.
        CType(form.Controls(dugme), Button).PerformClick()
    End Sub

    ''' <summary>A modal window blocks its caller, so it is answered from a timer once it is open.</summary>
    Shared Sub Yanitla(yanit As Action(Of Form))
        ' The WinForms timer ticks through the message loop, which the modal dialog keeps running,
        ' so the timer fires while Tikla is still blocked.
        Dim zamanlayici As New Timer With {.Interval = 100}
        AddHandler zamanlayici.Tick, Sub()
                                         ' Until a modal form is open, each tick finds none and
                                         ' returns, then tries again 100 ms later.
                                         Dim pencere = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                         If pencere Is Nothing Then Return
                                         ' The timer is disposed before answering so that it
                                         ' cannot tick again and answer a later dialog. Each
                                         ' Yanitla call handles one modal window.
                                         zamanlayici.Dispose()
                                         yanit(pencere)
                                     End Sub
        zamanlayici.Start()
    End Sub

    ''' <summary>
    ''' Searches depth first through nested containers, because dialog buttons and trees may sit
    ''' inside panels. A metin of Nothing matches any text, and the first match in control order
    ''' wins.
    ''' </summary>
    Shared Function Bul(Of T As Control)(kap As Control, Optional metin As String = Nothing) As T
        For Each denetim As Control In kap.Controls
            If TypeOf denetim Is T AndAlso (metin Is Nothing OrElse denetim.Text = metin) Then Return denetim
            Dim icteki = Bul(Of T)(denetim, metin)
            If icteki IsNot Nothing Then Return icteki
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Show creates the window and runs its load, so the boxes are already filled from the key when
    ''' the test reads them. The caller's Using disposes the form.
    ''' </summary>
    Shared Function YeniForm() As mainForm
        Dim form As New mainForm()
        form.Show()
        Return form
    End Function

    ''' <summary>Ends every stand-in shell that a test started or found.</summary>
    Shared Sub ExplorerKapat()
        ' Selects by process name, so every process named explorer is ended, whoever started it.
        ' WaitForExit ensures that a later process-list check does not still see a dying one.
        For Each explorer In Process.GetProcessesByName("explorer")
            explorer.Kill()
            explorer.WaitForExit()
        Next
    End Sub

    Shared Function ProfilYap() As String
        ' A random name under the temp path gives a profile folder that does not exist yet. The
        ' variable changes only for this process and for processes it starts afterwards.
        Dim profil = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Environment.SetEnvironmentVariable("UserProfile", profil)
        Return profil
    End Function

    <Fact>
    Sub Start_opens_mainForm_filled_from_the_key()
        Dim kayitli = Kaydet()
        Dim gorulen As String() = Nothing
        ' The timer is started before Main so that it ticks inside the message loop Main runs.
        ' Closing the form ends that loop and lets Invoke return.
        Dim zamanlayici As New Timer With {.Interval = 500}
        AddHandler zamanlayici.Tick, Sub()
                                         zamanlayici.Dispose()
                                         Dim form = Application.OpenForms.OfType(Of mainForm)().Single()
                                         gorulen = Metinler(form)
                                         form.Close()
                                     End Sub
        zamanlayici.Start()

        ' Runs the program's entry point with an empty argument array and blocks until the main
        ' form closes.
        GetType(mainForm).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})

        ' If the timer never found the form, gorulen stays Nothing and this assertion fails.
        Assert.Equal(kayitli, gorulen)
    End Sub

    <Fact>
    Sub Browse_OK_puts_the_folder_in_the_box_and_Cancel_leaves_it()
        Dim kayitli = Kaydet()
        Using form = YeniForm()
            ' Cancel is answered first; the box must keep its stored value.
            Yanitla(Sub(pencere) Bul(Of Button)(pencere, "Cancel").PerformClick())
            Tikla(form, "belgelerimbul")
            Assert.Equal(kayitli(2), form.Controls("belgelerimtxt").Text)

            Yanitla(Sub(pencere)
                        Dim agac = Bul(Of TreeView)(pencere)
                        ' Picks the node titled "Personal" under the dialog's first root node; the
                        ' expected result is the Personal special folder.
                        agac.SelectedNode = agac.Nodes(0).Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = "Personal")
                        Bul(Of Button)(pencere, "OK").PerformClick()
                    End Sub)
            Tikla(form, "belgelerimbul")
            Assert.Equal(Environment.GetFolderPath(Environment.SpecialFolder.Personal), form.Controls("belgelerimtxt").Text)
            ' Browsing changes only the box; the key still holds the stored locations.
            Assert.Equal(kayitli, Okunan())
        End Using
    End Sub

    <Fact>
    Sub Undo_one_brings_back_only_that_box()
        Dim kayitli = Kaydet()
        Using form = YeniForm()
            For sira = 0 To 10
                For Each kutu In Kutular
                    ' All boxes are overwritten in every round, so only the undo button for sira
                    ' can restore one. The count of 10 proves the other boxes were left alone.
                    form.Controls(kutu).Text = "/degisti"
                Next
                Tikla(form, Geriler(sira))
                Assert.Equal(kayitli(sira), form.Controls(Kutular(sira)).Text)
                Assert.Equal(10, Metinler(form).Count(Function(metin) metin = "/degisti"))
            Next
        End Using
    End Sub

    <Fact>
    Sub Undo_all_brings_back_every_box()
        Dim kayitli = Kaydet()
        Using form = YeniForm()
            For Each kutu In Kutular
                form.Controls(kutu).Text = "/degisti"
            Next
            Tikla(form, "gerial")
            Assert.Equal(kayitli, Metinler(form))
        End Using
    End Sub

    <Fact>
    Sub Apply_writes_every_box_and_restarts_explorer()
        Kaydet()
        ' An absent value loads as an empty box, which Apply must not store as an empty location.
        Using ayarlar = Registry.CurrentUser.OpenSubKey(Yol, True)
            ayarlar.DeleteValue(Adlar(4))
        End Using
        ' eski is the shell that is running before Apply. Afterwards it must exit, and exactly one
        ' explorer must remain, which shows Apply replaced it.
        Dim eski = Process.Start("explorer")
        Try
            ' The stand-in's script runs under the name explorer once it has replaced itself.
            Assert.True(Threading.SpinWait.SpinUntil(Function() Process.GetProcessesByName("explorer").Any(Function(p) p.Id = eski.Id), 10000))
            Using form = YeniForm()
                For sira = 0 To 10
                    If sira <> 4 Then form.Controls(Kutular(sira)).Text = "/yeni/" & sira
                Next
                Tikla(form, "uygula")
                Dim yazilan = Okunan()
                ' Index 4 must stay absent rather than be written as an empty value. Setting it to
                ' "" then lets the whole array match the boxes, where that box is empty.
                Assert.Null(yazilan(4))
                yazilan(4) = ""
                Assert.Equal(Metinler(form), yazilan)
            End Using
            Assert.True(eski.WaitForExit(5000))
            Assert.Single(Process.GetProcessesByName("explorer"))
        Finally
            ' Runs even when an assertion fails, so later tests start with no explorer running.
            ExplorerKapat()
        End Try
    End Sub

    <Fact>
    Sub Reset_all_writes_the_defaults_on_OK_and_nothing_on_Cancel()
        Dim kayitli = Kaydet()
        Dim profil = ProfilYap()
        ' Starting with none running means that the Cancel check and the Single count below see
        ' only what sifirla starts.
        ExplorerKapat()
        Try
            Using form = YeniForm()
                form.Controls("kisilertxt").Text = "/degisti"
                Yanitla(Sub(pencere) Bul(Of Button)(pencere, "Cancel").PerformClick())
                Tikla(form, "sifirla")
                Assert.Equal(kayitli, Okunan())
                Assert.Equal("/degisti", form.Controls("kisilertxt").Text)
                Assert.Empty(Process.GetProcessesByName("explorer"))

                Yanitla(Sub(pencere) Bul(Of Button)(pencere, "OK").PerformClick())
                Tikla(form, "sifirla")
                ' For example, index 0 expects the profile path followed by "\Contacts".
                Dim varsayilan = Varsayilanlar.Select(Function(klasor) profil & "\" & klasor).ToArray()
                Assert.Equal(varsayilan, Okunan())
                Assert.Equal(varsayilan, Metinler(form))
                Assert.Single(Process.GetProcessesByName("explorer"))
            End Using
        Finally
            ExplorerKapat()
        End Try
    End Sub

    <Fact>
    Sub Reset_one_makes_the_default_folder_and_writes_it()
        Kaydet()
        Dim profil = ProfilYap()
        Using form = YeniForm()
            For sira = 0 To 10
                Tikla(form, Sifirlar(sira))
                ' Each reset button creates its default folder under the new profile and writes
                ' it. After each click, every box must still match the key, with earlier indices
                ' at defaults and later ones at "/kayitli/".
                Assert.True(Directory.Exists(Path.Combine(profil, Varsayilanlar(sira))))
                Assert.Equal(profil & "\" & Varsayilanlar(sira), Okunan()(sira))
                Assert.Equal(Okunan(), Metinler(form))
            Next
        End Using
    End Sub

    <Fact>
    Sub Help_opens_the_help_window_with_its_text()
        Using form = YeniForm()
            Tikla(form, "yardimBtn")
            Dim yardim = Application.OpenForms.OfType(Of yardimForm)().Single()
            ' The expected text is read from yardimForm's resources under the designer's key.
            ' NotEmpty prevents two empty texts from passing as equal.
            Dim metin = New ComponentModel.ComponentResourceManager(GetType(yardimForm)).GetString("yardimRtb.Text")
            Assert.True(yardim.Visible)
            Assert.NotEmpty(metin)
            Assert.Equal(metin, yardim.Controls("yardimRtb").Text)
            yardim.Close()
        End Using
    End Sub

End Class
