Class Application

    ''' <summary>
    ''' Shows StartDialog, then ends the program with its Result as the exit code: NewFile 0,
    ''' OpenFile 1, ExitProgram 2. The shutdown mode is explicit, so closing the dialog does not end
    ''' the program before Result is read.
    ''' </summary>
    Private Sub Application_Startup(sender As Object, e As StartupEventArgs)
        Dim dialog As New StartDialog()
        dialog.ShowDialog()
        Me.Shutdown(dialog.Result)
    End Sub

End Class
