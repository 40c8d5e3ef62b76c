Namespace My

    Partial Friend Class MyApplication

        ' Hands the application framework its main form.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.UnicodeFinder.frmUnicodeFinder
        End Sub

    End Class

End Namespace
