' Lets the user view and relocate the per-user shell folders stored as values under the User Shell
' Folders registry key, with one text box for each value. ayarlari_getir fills the boxes from the
' registry on load and on demand. Browse buttons change a box only through a folder dialog, and
' nothing reaches the registry until the uygula handler or a reset runs. Writes go through
' ayarlari_guncelle or ayarlari_sifirla, which pair value names with paths by array position, so
' every caller must list both in the same order. After the uygula handler or a full reset, the
' Explorer shell is restarted so it rereads the key.
Imports Microsoft.Win32
Imports System.IO

Public Class mainForm

    ''' <summary>
    ''' Read once when the form is constructed, so a later change to the variable is not seen. Every
    ''' default path is built by appending a subfolder to it: with a profile of C:\Users\demo, the
    ''' Downloads default becomes C:\Users\demo\Downloads.
    ''' </summary>
    Dim profil As String = Environment.GetEnvironmentVariable("UserProfile")

    ''' <summary>
    ''' Ends every process named explorer, then starts a fresh one so the shell picks up the
    ''' registry values written just before. Callers must finish writing before calling it. Every
    ''' caller ignores the returned Nothing.
    ''' </summary>
    Function explorer_yenile()

        Array.ForEach(Process.GetProcessesByName("explorer"), Sub(p As Process) p.Kill())

        Process.Start("explorer")

        Return Nothing
    End Function

    ''' <summary>
    ''' Reloads all eleven text boxes from the key. Registry.GetValue expands environment references
    ''' such as %USERPROFILE% by default, so the boxes show full paths. A missing value or key
    ''' yields Nothing, which the text box turns into an empty string. Any unsaved edits in the
    ''' boxes are overwritten.
    ''' </summary>
    Function ayarlari_getir()

        kisilertxt.Text = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders", "{56784854-C6CB-462B-8169-88E350ACB882}", Nothing)
        masaustutxt.Text = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders", "Desktop", Nothing)
        belgelerimtxt.Text = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders", "Personal", Nothing)
        yuklemelertxt.Text = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders", "{374DE290-123F-4565-9164-39C4925E467B}", Nothing)
        favorilertxt.Text = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders", "Favorites", Nothing)
        baglantitxt.Text = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders", "{BFB9D5E0-C6A9-404C-B2B2-AE6DB6AF4968}", Nothing)
        muziktxt.Text = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders", "My Music", Nothing)
        resimtxt.Text = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders", "My Pictures", Nothing)
        oyuntxt.Text = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders", "{4C5C32FF-BB9D-43B0-B5B4-2D72E54EAAA4}", Nothing)
        aramatxt.Text = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders", "{7D1D3A04-DEBB-4115-95CF-2F29DA2920DA}", Nothing)
        videotxt.Text = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders", "My Video", Nothing)

        Return Nothing
    End Function

    ''' <summary>
    ''' Shows a folder picker and copies the chosen path into the given box only on OK; Cancel
    ''' leaves the box as it was. The registry is not touched until the uygula handler runs.
    ''' </summary>
    Function yeni_konum(ByVal klasor As TextBox)

        Dim konum As New FolderBrowserDialog()
        If konum.ShowDialog() = Windows.Forms.DialogResult.OK Then

            klasor.Text = konum.SelectedPath

        End If

        Return Nothing
    End Function

    ''' <summary>
    ''' Writes each value name klasorler(i) with the path konumlar(i) through a single writable
    ''' handle. The two arrays are therefore paired by position, and konumlar must be at least as
    ''' long as klasorler. Unlike ayarlari_sifirla, it neither creates folders nor reloads the text
    ''' boxes; callers do that themselves where needed.
    ''' </summary>
    Function ayarlari_guncelle(ByVal klasorler As String(), ByVal konumlar As String())

        Dim ayarlar As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders", True)

        For sira As Integer = 0 To klasorler.Length - 1
            ' A String argument is stored as REG_SZ. An empty text box is skipped, so a value that
            ' was absent stays absent rather than pointing nowhere.
            If konumlar(sira) <> "" Then
                ayarlar.SetValue(klasorler(sira), konumlar(sira))
            End If
        Next

        ' Releases the handle opened above once every value has been written.
        ayarlar.Close()

        Return Nothing
    End Function

    ''' <summary>
    ''' Resets the given values to the given paths, creating any missing target folder so that each
    ''' target exists before a value points to it. Every path is written, with no skip for empty
    ''' text as in ayarlari_guncelle. It ends by reloading every box, which also discards unsaved
    ''' edits in the other boxes. It does not restart Explorer.
    ''' </summary>
    Function ayarlari_sifirla(ByVal klasorler As String(), ByVal konumlar As String())

        Dim ayarlar As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders", True)

        For sira As Integer = 0 To klasorler.Length - 1
            If IO.Directory.Exists(konumlar(sira)) = False Then
                IO.Directory.CreateDirectory(konumlar(sira))
            End If
            ' Stored as REG_SZ, with the profile part already expanded into the literal path.
            ayarlar.SetValue(klasorler(sira), konumlar(sira))
        Next

        ayarlar.Close()

        ayarlari_getir()

        Return Nothing
    End Function

    ''' <summary>
    ''' Fills the boxes before the form is first shown.
    ''' </summary>
    Private Sub mainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ayarlari_getir()

    End Sub

    ''' <summary>
    ''' Each bul handler ties one browse button to its own text box; only the box changes, not the
    ''' registry.
    ''' </summary>
    Private Sub kisilerbul_Click(sender As Object, e As EventArgs) Handles kisilerbul.Click

        yeni_konum(kisilertxt)

    End Sub

    Private Sub masaustubul_Click(sender As Object, e As EventArgs) Handles masaustubul.Click

        yeni_konum(masaustutxt)

    End Sub

    Private Sub belgelerimbul_Click(sender As Object, e As EventArgs) Handles belgelerimbul.Click

        yeni_konum(belgelerimtxt)

    End Sub

    Private Sub yuklemelerbul_Click(sender As Object, e As EventArgs) Handles yuklemelerbul.Click

        yeni_konum(yuklemelertxt)

    End Sub

    Private Sub favorilerbul_Click(sender As Object, e As EventArgs) Handles favorilerbul.Click

        yeni_konum(favorilertxt)

    End Sub

    Private Sub baglantibul_Click(sender As Object, e As EventArgs) Handles baglantibul.Click

        yeni_konum(baglantitxt)

    End Sub

    Private Sub muzikbul_Click(sender As Object, e As EventArgs) Handles muzikbul.Click

        yeni_konum(muziktxt)

    End Sub

    Private Sub resimbul_Click(sender As Object, e As EventArgs) Handles resimbul.Click

        yeni_konum(resimtxt)

    End Sub

    Private Sub oyunbul_Click(sender As Object, e As EventArgs) Handles oyunbul.Click

        yeni_konum(oyuntxt)

    End Sub

    Private Sub aramabul_Click(sender As Object, e As EventArgs) Handles aramabul.Click

        yeni_konum(aramatxt)

    End Sub

    Private Sub videobul_Click(sender As Object, e As EventArgs) Handles videobul.Click

        yeni_konum(videotxt)

    End Sub

    ''' <summary>
    ''' Each grl handler rereads a single value, using the same value name as ayarlari_getir. This
    ''' undoes an unsaved edit in just that box.
    ''' </summary>
    Private Sub kisilergrl_Click(sender As Object, e As EventArgs) Handles kisilergrl.Click

        kisilertxt.Text = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders", "{56784854-C6CB-462B-8169-88E350ACB882}", Nothing)

    End Sub

    Private Sub masaustugrl_Click(sender As Object, e As EventArgs) Handles masaustugrl.Click

        masaustutxt.Text = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders", "Desktop", Nothing)

    End Sub

    Private Sub belgelerimgrl_Click(sender As Object, e As EventArgs) Handles belgelerimgrl.Click

        belgelerimtxt.Text = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders", "Personal", Nothing)

    End Sub

    Private Sub yuklemelergrl_Click(sender As Object, e As EventArgs) Handles yuklemelergrl.Click

        yuklemelertxt.Text = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders", "{374DE290-123F-4565-9164-39C4925E467B}", Nothing)

    End Sub

    Private Sub favorilergrl_Click(sender As Object, e As EventArgs) Handles favorilergrl.Click

        favorilertxt.Text = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders", "Favorites", Nothing)

    End Sub

    Private Sub baglantigrl_Click(sender As Object, e As EventArgs) Handles baglantigrl.Click

        baglantitxt.Text = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders", "{BFB9D5E0-C6A9-404C-B2B2-AE6DB6AF4968}", Nothing)

    End Sub

    Private Sub muzikgrl_Click(sender As Object, e As EventArgs) Handles muzikgrl.Click

        muziktxt.Text = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders", "My Music", Nothing)

    End Sub

    Private Sub resimgrl_Click(sender As Object, e As EventArgs) Handles resimgrl.Click

        resimtxt.Text = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders", "My Pictures", Nothing)

    End Sub

    Private Sub oyunlargrl_Click(sender As Object, e As EventArgs) Handles oyunlargrl.Click

        oyuntxt.Text = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders", "{4C5C32FF-BB9D-43B0-B5B4-2D72E54EAAA4}", Nothing)

    End Sub

    Private Sub aramagrl_Click(sender As Object, e As EventArgs) Handles aramagrl.Click

        aramatxt.Text = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders", "{7D1D3A04-DEBB-4115-95CF-2F29DA2920DA}", Nothing)

    End Sub

    Private Sub videogrl_Click(sender As Object, e As EventArgs) Handles videogrl.Click

        videotxt.Text = Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders", "My Video", Nothing)

    End Sub

    ''' <summary>
    ''' Discards all unsaved edits at once by rereading every value.
    ''' </summary>
    Private Sub gerial_Click(sender As Object, e As EventArgs) Handles gerial.Click

        ayarlari_getir()

    End Sub

    Private Sub uygula_Click(sender As Object, e As EventArgs) Handles uygula.Click

        ' The two arrays are matched by index: the value name at position n is written with the
        ' text of the box at position n. For example, position 3 pairs the fourth name with
        ' yuklemelertxt.Text. Reordering one list without the other would send paths to the wrong
        ' values.
        ayarlari_guncelle({"{56784854-C6CB-462B-8169-88E350ACB882}", _
                                   "Desktop", _
                                   "Personal", _
                                   "{374DE290-123F-4565-9164-39C4925E467B}", _
                                   "Favorites", _
                                   "{BFB9D5E0-C6A9-404C-B2B2-AE6DB6AF4968}", _
                                   "My Music", _
                                   "My Pictures", _
                                   "{4C5C32FF-BB9D-43B0-B5B4-2D72E54EAAA4}", _
                                   "{7D1D3A04-DEBB-4115-95CF-2F29DA2920DA}", _
                                   "My Video"}, _
                           {kisilertxt.Text, _
                                   masaustutxt.Text, _
                                   belgelerimtxt.Text, _
                                   yuklemelertxt.Text, _
                                   favorilertxt.Text, _
                                   baglantitxt.Text, _
                                   muziktxt.Text, _
                                   resimtxt.Text, _
                                   oyuntxt.Text, _
                                   aramatxt.Text, _
                                   videotxt.Text})

        ' The restart happens only after the write has returned, so the new shell reads the
        ' updated paths.
        explorer_yenile()

    End Sub

    Private Sub sifirla_Click(sender As Object, e As EventArgs) Handles sifirla.Click

        ' Asks for confirmation first; any answer other than OK leaves both the registry and the
        ' boxes unchanged.
        Dim sifirlaOnay As DialogResult = MessageBox.Show("Tüm kişisel klasörleri varsayılan konumlarına döndür.", "Varsayılan ayarlara dön", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)

        If sifirlaOnay = Windows.Forms.DialogResult.OK Then

            ' Writes every default path in the same name order as the uygula handler. It goes
            ' through ayarlari_guncelle, which does not create folders, unlike the single-folder
            ' reset handlers.
            ayarlari_guncelle({"{56784854-C6CB-462B-8169-88E350ACB882}", _
                               "Desktop", _
                               "Personal", _
                               "{374DE290-123F-4565-9164-39C4925E467B}", _
                               "Favorites", _
                               "{BFB9D5E0-C6A9-404C-B2B2-AE6DB6AF4968}", _
                               "My Music", _
                               "My Pictures", _
                               "{4C5C32FF-BB9D-43B0-B5B4-2D72E54EAAA4}", _
                               "{7D1D3A04-DEBB-4115-95CF-2F29DA2920DA}", _
                               "My Video"}, _
                                {profil & "\Contacts", _
                                 profil & "\Desktop", _
                                profil & "\Documents", _
                                profil & "\Downloads", _
                                profil & "\Favorites", _
                                profil & "\Links", _
                                profil & "\Music", _
                                profil & "\Pictures", _
                                profil & "\Saved Games", _
                                profil & "\Searches", _
                                profil & "\Videos"})

            ' Reloads first so the boxes show the defaults, then restarts the shell.
            ayarlari_getir()
            explorer_yenile()
        End If

    End Sub

    ''' <summary>
    ''' Each sfr handler resets one value through ayarlari_sifirla with one-element arrays, using
    ''' the same pairing of value name to profile subfolder as sifirla_Click. No Explorer restart is
    ''' done here.
    ''' </summary>
    Private Sub kisilersfr_Click(sender As Object, e As EventArgs) Handles kisilersfr.Click

        ayarlari_sifirla({"{56784854-C6CB-462B-8169-88E350ACB882}"}, {profil & "\Contacts"})

    End Sub

    Private Sub masaustusfr_Click(sender As Object, e As EventArgs) Handles masaustusfr.Click

        ayarlari_sifirla({"Desktop"}, {profil & "\Desktop"})

    End Sub

    Private Sub belgelerimsfr_Click(sender As Object, e As EventArgs) Handles belgelerimsfr.Click

        ayarlari_sifirla({"Personal"}, {profil & "\Documents"})

    End Sub

    Private Sub yuklemelersfr_Click(sender As Object, e As EventArgs) Handles yuklemelersfr.Click

        ayarlari_sifirla({"{374DE290-123F-4565-9164-39C4925E467B}"}, {profil & "\Downloads"})

    End Sub

    Private Sub favorilersfr_Click(sender As Object, e As EventArgs) Handles favorilersfr.Click

        ayarlari_sifirla({"Favorites"}, {profil & "\Favorites"})

    End Sub

    Private Sub baglantisfr_Click(sender As Object, e As EventArgs) Handles baglantisfr.Click

        ayarlari_sifirla({"{BFB9D5E0-C6A9-404C-B2B2-AE6DB6AF4968}"}, {profil & "\Links"})

    End Sub

    Private Sub muziksfr_Click(sender As Object, e As EventArgs) Handles muziksfr.Click

        ayarlari_sifirla({"My Music"}, {profil & "\Music"})

    End Sub

    Private Sub resimsfr_Click(sender As Object, e As EventArgs) Handles resimsfr.Click

        ayarlari_sifirla({"My Pictures"}, {profil & "\Pictures"})

    End Sub

    Private Sub oyunsfr_Click(sender As Object, e As EventArgs) Handles oyunsfr.Click

        ayarlari_sifirla({"{4C5C32FF-BB9D-43B0-B5B4-2D72E54EAAA4}"}, {profil & "\Saved Games"})

    End Sub

    Private Sub aramasfr_Click(sender As Object, e As EventArgs) Handles aramasfr.Click

        ayarlari_sifirla({"{7D1D3A04-DEBB-4115-95CF-2F29DA2920DA}"}, {profil & "\Searches"})

    End Sub

    Private Sub videosfr_Click(sender As Object, e As EventArgs) Handles videosfr.Click

        ayarlari_sifirla({"My Video"}, {profil & "\Videos"})

    End Sub
    ''' <summary>
    ''' Both the label and the button open yardimForm modelessly through the default form instance.
    ''' Repeated clicks reuse that instance while it stays open.
    ''' </summary>
    Private Sub yardımClick(sender As Object, e As EventArgs) Handles yardimLabel.Click, yardimBtn.Click

        yardimForm.Show()

    End Sub
End Class
