Namespace My

    Partial Friend Class MyApplication

        ' The application framework opens this form as the program's main window.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Simple_Hotspot_Maker.main_form
        End Sub

    End Class

End Namespace
