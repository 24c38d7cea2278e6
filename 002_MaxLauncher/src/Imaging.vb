Namespace Utility
    ''' <summary>
    ''' Images that the program's windows share.
    ''' </summary>
    Module Imaging
        ''' <summary>
        ''' The program's icon, App.ico, built in as a WPF resource, for Window.Icon.
        ''' </summary>
        Function GetAppIconImage() As ImageSource
            Return BitmapFrame.Create(New Uri("pack://application:,,,/App.ico"))
        End Function
    End Module
End Namespace
