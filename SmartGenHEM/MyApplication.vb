Namespace My
    ' The program starts with the main window.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            MainForm = New Global.SmartGenHEM.Frm_Main
        End Sub
    End Class
End Namespace
