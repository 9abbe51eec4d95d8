Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.FM_Soundeditor.Main
        End Sub

    End Class

End Namespace
