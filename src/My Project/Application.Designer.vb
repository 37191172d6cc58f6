Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The settings window is the program's main form.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.EasyPrint.Configuration
        End Sub

    End Class

End Namespace
