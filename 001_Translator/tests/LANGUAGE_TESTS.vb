''' <summary>
''' One class, so that its tests, which share the module's state, do not run in parallel.
''' </summary>
Public Class LANGUAGE_TESTS
    ''' <summary>
    ''' Reads every public field of LANGUAGE_STRINGS by reflection, and GetValue(Nothing) treats
    ''' them as shared. Comparisons between calls rely on GetFields returning the same order each
    ''' time.
    ''' </summary>
    Private Shared Function VALUES() As List(Of String)
        Return GetType(LANGUAGE_STRINGS).GetFields().Select(Function(FIELD) CStr(FIELD.GetValue(Nothing))).ToList()
    End Function

    Private Shared Function RUN(ARGUMENTS As String) As String
        Dim INFO As New Diagnostics.ProcessStartInfo("mono", "Translator.exe " & ARGUMENTS) With {
            .UseShellExecute = False, .RedirectStandardOutput = True,
            .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory}
        Using PROCESS = Diagnostics.Process.Start(INFO)
            ' Reading all output before WaitForExit keeps a full pipe from blocking the child
            ' process.
            Dim OUTPUT = PROCESS.StandardOutput.ReadToEnd()
            PROCESS.WaitForExit()
            Assert.Equal(0, PROCESS.ExitCode)
            Return OUTPUT
        End Using
    End Function

    <Fact>
    Public Sub START_REMEMBERS_THE_FILES_BETWEEN_RUNS()
        ' Random names keep settings saved by earlier runs from making the test pass.
        Dim ORIGINAL = Guid.NewGuid().ToString() & ".txt", TRANSLATION = Guid.NewGuid().ToString() & ".txt"
        RUN("English " & ORIGINAL & " " & TRANSLATION)
        ' Only the language is passed, so the file names printed must come from the saved
        ' settings.
        Dim OUTPUT = RUN("English")
        Assert.Equal({"Translator", "Original file: " & ORIGINAL, "Translation file: " & TRANSLATION},
                     OUTPUT.Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries))
    End Sub

    <Fact>
    Public Sub ENGLISH_FILLS_EVERY_FIELD()
        LOAD_LANGUAGE("English")
        LOAD_LANGUAGE_STRINGS()
        ' Any element missing from English.xml leaves its field Nothing and fails here.
        Assert.All(VALUES(), Sub(TEXT) Assert.NotNull(TEXT))
    End Sub

    <Fact>
    Public Sub FIELDS_CHANGE_ONLY_WHEN_LOADED_AGAIN()
        Dim FOLDER = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Languages")
        Dim SECOND = XDocument.Load(IO.Path.Combine(FOLDER, "English.xml"))
        For Each ELEMENT In SECOND.Root.Elements()
            ' Every text gets a "2 " prefix, so "Translator" becomes "2 Translator".
            ELEMENT.Value = "2 " & ELEMENT.Value
        Next
        SECOND.Save(IO.Path.Combine(FOLDER, "Second.xml"))
        LOAD_LANGUAGE("English")
        LOAD_LANGUAGE_STRINGS()
        Dim ENGLISH = VALUES()

        LOAD_LANGUAGE("Second")
        ' Loading Second changes DATA only, so the strings still hold the English texts.
        Assert.Equal(ENGLISH, VALUES())
        LOAD_LANGUAGE_STRINGS()
        Assert.Equal(ENGLISH.Select(Function(TEXT) "2 " & TEXT), VALUES())
    End Sub
End Class
