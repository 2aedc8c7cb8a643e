Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The login screen, Form1, is the first screen.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.paie.Form1
        End Sub
    End Class

End Namespace
