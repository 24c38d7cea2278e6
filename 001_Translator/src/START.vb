''' <summary>
''' Starts the Translator: loads the language named by the first argument (English when there is
''' none), stores the second and third arguments as the original and translation files when given,
''' and prints the title and the files that the settings remember.
''' </summary>
Module START
    Sub Main(ARGS As String())
        LOAD_LANGUAGE(If(ARGS.Length > 0, ARGS(0), "English"))
        LOAD_LANGUAGE_STRINGS()
        Console.WriteLine(vTitle)
        If ARGS.Length > 2 Then
            MySettings.Default.ORIGINAL_FILE = ARGS(1)
            MySettings.Default.TRANSLATION_FILE = ARGS(2)
            MySettings.Default.Save()
        End If
        Console.WriteLine(vOriginalFile & " " & MySettings.Default.ORIGINAL_FILE)
        Console.WriteLine(vTranslationFile & " " & MySettings.Default.TRANSLATION_FILE)
    End Sub
End Module
