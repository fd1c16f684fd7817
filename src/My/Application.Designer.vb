Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.UltraTree.TDUltraTree
        End Sub
    End Class
End Namespace
