Namespace My

    Partial Friend Class MyApplication

        'The application framework opens AnaPencere as the main window.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Fly_Hesap_Makinesi.AnaPencere
        End Sub
    End Class
End Namespace
