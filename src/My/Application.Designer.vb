Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.GUIGetalEigenschappen.GUIGetalEigenschappen
        End Sub

    End Class

End Namespace
