' Start-up window whose new and open buttons store a choice in Result and then close the window.
Imports System.Windows

Class StartDialog

    Enum Command
        NewFile
        OpenFile
        ExitProgram
    End Enum
    ''' <summary>
    ''' Remains ExitProgram when the window closes any way other than through the new or open button
    ''' handlers.
    ''' </summary>
    Public Property Result As Command = Command.ExitProgram

    Private Sub StartDialog_Initialized(sender As Object, e As EventArgs)
        Me.Icon = Utility.Imaging.GetAppIconImage()
    End Sub

    Private Sub FileNew_Click(sender As Object, e As RoutedEventArgs)
        Me.Result = Command.NewFile
        Me.Close()
    End Sub

    Private Sub FileOpen_Click(sender As Object, e As RoutedEventArgs)
        Me.Result = Command.OpenFile
        Me.Close()
    End Sub

End Class
