Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Kişisel_Klasör_Konumu_Değiştirici.mainForm
        End Sub

    End Class

End Namespace
