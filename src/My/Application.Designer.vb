Namespace My
    Partial Friend Class MyApplication
        Public Sub New()
            SaveMySettingsOnExit = True
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            MainForm = Global.Swift_Pros_And_Cons_Helper.Form1
        End Sub
    End Class
End Namespace
