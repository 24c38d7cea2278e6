''' <summary>
''' Holds the chosen language's data, read from Languages/&lt;name&gt;.xml beside the program.
''' </summary>
Module MY_LANGUAGE_DATA
    ''' <summary>
    ''' DATA stays Nothing until LOAD_LANGUAGE succeeds, and each later call replaces it with a
    ''' newly read object.
    ''' </summary>
    Public DATA As LANGUAGE_DATA

    ''' <summary>
    ''' Reads the named language into DATA. LANGUAGE_STRINGS keeps the old texts until
    ''' LOAD_LANGUAGE_STRINGS runs again.
    ''' </summary>
    Public Sub LOAD_LANGUAGE(NAME As String)
        ' The path starts from the program's base directory rather than the working directory, so
        ' NAME "English" gives <base>/Languages/English.xml wherever the process is started. NAME
        ' is used as given, so a missing file makes OpenRead throw.
        Dim PATH = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Languages", NAME & ".xml")
        ' Using closes the file even when deserializing throws.
        Using STREAM = IO.File.OpenRead(PATH)
            ' DATA is assigned only after Deserialize returns, so a missing or malformed file
            ' leaves the previous DATA in place. XmlSerializer fills public fields from elements
            ' of the same name, and a field with no element stays Nothing.
            DATA = CType(New Xml.Serialization.XmlSerializer(GetType(LANGUAGE_DATA)).Deserialize(STREAM), LANGUAGE_DATA)
        End Using
    End Sub
End Module

''' <summary>
''' One language's interface texts, one element each in its XML file.
''' </summary>
Public Class LANGUAGE_DATA
    ''' <summary>
    ''' Each field is a public String so XmlSerializer can fill it, and each element in a language
    ''' file must match a field name exactly, case included.
    ''' </summary>
    Public ERROR_SAVING,
        vBUTTON_OK,
        vBUTTON_CANCEL,
        vTOOLTIP_TXT5,
        vTOOLTIP_TXT6,
        vABOUT_WINDOW_CREDITS_DETAILS,
        PASTE_URL,
        vRETRANSLATE_FILE_TO_DEFAULT,
        vPUT_RETRANSLATED_TEXT_BACK_TO_ORIGINAL,
        DID_YOU_KNOW,
        CREDITS_DETAILS1,
        CREDITS_DETAILS2_PART1,
        CREDITS_DETAILS3_PART1,
        vFIND_TEXT,
        FONT,
        END_OF_THE_FILE_REACHED,
        vFIND_TEXT_NOTFOUND,
        vENTER_STRING_TO_FIND,
        vCOMPLETE_NOTICE,
        vTRANSLATION_PROCESS_COMPLETED,
        vREPLACING_XOCCURENCES_OF_TEXT_WITH,
        vERROR_LOADING,
        vSEARCH_TEXT_PLACEHOLDER,
        vTITLE,
        OriginalFileText,
        TranslationFileText,
        vTOOLTIP_TXT1,
        vTOOLTIP_TXT2,
        vTOOLTIP_TXT3,
        vTOOLTIP_TXT4,
        vFILTER2,
        vFILTER1,
        vFAILED,
        vDONE,
        vERROR_MIGRATING_FILE,
        vMIGRATING_FILE,
        vMove_This_String,
        vDelete_This_String,
        vREPLACE_THIS_STRING,
        vOriginal_Phrase,
        vTranslated_Phrase,
        vMainHeader,
        vShow_Translated_Text,
        vHide_Translated_Text,
        vExit,
        HELPMENU,
        HELP,
        HELPMESSAGE,
        ABOUT,
        ABOUTMESSAGE,
        CONTACT_ME,
        SEARCH_FOR_TEXT,
        vBUTTON_FIND,
        OUTPUT_FILE,
        SEARCH_FOR_OUTPUT_FILE,
        TRANSLATION_COMMENT,
        DESCRIPTION1,
        DESCRIPTION2,
        DESCRIPTION3,
        DESCRIPTION4,
        DESCRIPTION5,
        DESCRIPTION6,
        DESCRIPTION7,
        DESCRIPTION8,
        DESCRIPTION9,
        DESCRIPTION10,
        CREDITS_DETAILS2_PART2,
        CREDITS_DETAILS3_PART2 As String
End Class
