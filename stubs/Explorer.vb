''' <summary>
''' Stand-in for Windows Explorer, the shell that these machines lack; it is not a shell. Like
''' Windows for a new profile, it writes the eleven default User Shell Folders values where the key
''' is absent (the value and folder names of mainForm.sifirla_Click), prints the locations that it
''' starts with, and then runs until it is killed, as mainForm.explorer_yenile expects.
''' </summary>
Module Explorer

    Sub Main()

        Dim ayarlar As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders")

        If ayarlar Is Nothing Then
            Dim profil As String = Environment.GetEnvironmentVariable("UserProfile")
            Dim klasorler As String() = {"{56784854-C6CB-462B-8169-88E350ACB882}", "Desktop", "Personal", _
                                         "{374DE290-123F-4565-9164-39C4925E467B}", "Favorites", _
                                         "{BFB9D5E0-C6A9-404C-B2B2-AE6DB6AF4968}", "My Music", "My Pictures", _
                                         "{4C5C32FF-BB9D-43B0-B5B4-2D72E54EAAA4}", _
                                         "{7D1D3A04-DEBB-4115-95CF-2F29DA2920DA}", "My Video"}
            Dim konumlar As String() = {"Contacts", "Desktop", "Documents", "Downloads", "Favorites", "Links", _
                                        "Music", "Pictures", "Saved Games", "Searches", "Videos"}

            ayarlar = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders")
            For sira As Integer = 0 To klasorler.Length - 1
                ayarlar.SetValue(klasorler(sira), profil & "\" & konumlar(sira))
            Next
        End If

        For Each klasor As String In ayarlar.GetValueNames()
            Console.WriteLine(klasor & " = " & ayarlar.GetValue(klasor))
        Next
        ayarlar.Close()

        Threading.Thread.Sleep(Threading.Timeout.Infinite)

    End Sub

End Module
