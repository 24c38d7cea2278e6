''' <summary>
''' Holds the program's user-facing text as public String fields that any code in the project can
''' read by name, and fills them from the loaded language data. LOAD_LANGUAGE_STRINGS copies each
''' entry of MY_LANGUAGE_DATA.DATA into its matching field. It must therefore run after that data
''' exists and before any code reads these fields; until then every field is Nothing. Running it
''' again overwrites every field with the values current at that moment.
''' </summary>
Module LANGUAGE_STRINGS
    ''' <summary>
    ''' One declaration with a single trailing As String makes every name in the list a String. A
    ''' new field has to be added both here and as an assignment in LOAD_LANGUAGE_STRINGS, or it
    ''' stays Nothing.
    ''' </summary>
    Public vErrorSaving,
        vOK,
        vCancel,
        vToolTip5,
        vToolTip6,
        vCreditsDetails,
        vPasteURL,
        vAtoB,
        vBtoA,
        vDidYouKnow,
        vCreditDetails1,
        vCreditDetails2Part1,
        vCreditDetails3Part1,
        vFindText,
        vFont,
        vEnd_of_the_file_reached,
        vFindTexrNotFound,
        vEnter_String_to_find,
        vComplete_Notice,
        vTranslation_Process_Complete,
        vReplaceXOccurrences,
        vTranslationDone,
        vErrorLoading,
        vSearchText,
        vTitle,
        vOriginalFile,
        vTranslationFile,
        vToolTip1,
        vToolTip2,
        vToolTip3,
        vToolTip4,
        vFilter2,
        vFilter1,
        vFailed,
        vDone,
        vErrorMigratingFile,
        vMigratingFile,
        vMoveThisString,
        vDeleteThisString,
        vReplaceThisString,
        vOriginalPhrase,
        vTranslatedPhrase,
        vMainHeader,
        vShowTranslatedText,
        vHideTranslatedText,
        vExit,
        vHelp_Menu,
        vHelp,
        vHelpMessage,
        vAbout,
        vAboutMessage,
        vContactMe,
        vSearchForText,
        vFind,
        vOutputFile,
        vSearchForOutputFile,
        vTranslationComment,
        vDescription1,
        vDescription2,
        vDescription3,
        vDescription4,
        vDescription5,
        vDescription6,
        vDescription7,
        vDescription8,
        vDescription9,
        vDescription10,
        vCreditDetails2Part2,
        vCreditDetails3Part2 As String

    ''' <summary>
    ''' Reads each source value once and stores it, so a field keeps the text it had at call time.
    ''' Later changes to the language data are not seen until this sub runs again. No field depends
    ''' on another, so the order of the assignments has no effect.
    ''' </summary>
    Public Sub LOAD_LANGUAGE_STRINGS()
        ' Nothing here checks or replaces a missing or empty entry in the language data; whatever
        ' the source holds is stored as it is.
        vErrorSaving = MY_LANGUAGE_DATA.DATA.ERROR_SAVING
        vOK = MY_LANGUAGE_DATA.DATA.vBUTTON_OK
        vCancel = MY_LANGUAGE_DATA.DATA.vBUTTON_CANCEL
        vToolTip5 = MY_LANGUAGE_DATA.DATA.vTOOLTIP_TXT5
        vToolTip6 = MY_LANGUAGE_DATA.DATA.vTOOLTIP_TXT6
        vCreditsDetails = MY_LANGUAGE_DATA.DATA.vABOUT_WINDOW_CREDITS_DETAILS
        vPasteURL = MY_LANGUAGE_DATA.DATA.PASTE_URL
        vAtoB = MY_LANGUAGE_DATA.DATA.vRETRANSLATE_FILE_TO_DEFAULT
        vBtoA = MY_LANGUAGE_DATA.DATA.vPUT_RETRANSLATED_TEXT_BACK_TO_ORIGINAL
        vDidYouKnow = MY_LANGUAGE_DATA.DATA.DID_YOU_KNOW
        vCreditDetails1 = MY_LANGUAGE_DATA.DATA.CREDITS_DETAILS1
        ' The Part2 partners of this line and the next are filled near the end of the sub, each
        ' from its own source entry.
        vCreditDetails2Part1 = MY_LANGUAGE_DATA.DATA.CREDITS_DETAILS2_PART1
        vCreditDetails3Part1 = MY_LANGUAGE_DATA.DATA.CREDITS_DETAILS3_PART1
        vFindText = MY_LANGUAGE_DATA.DATA.vFIND_TEXT
        vFont = MY_LANGUAGE_DATA.DATA.FONT
        vEnd_of_the_file_reached = MY_LANGUAGE_DATA.DATA.END_OF_THE_FILE_REACHED
        vFindTexrNotFound = MY_LANGUAGE_DATA.DATA.vFIND_TEXT_NOTFOUND
        vEnter_String_to_find = MY_LANGUAGE_DATA.DATA.vENTER_STRING_TO_FIND
        vComplete_Notice = MY_LANGUAGE_DATA.DATA.vCOMPLETE_NOTICE
        ' This field and vTranslationDone two lines down both read vTRANSLATION_PROCESS_COMPLETED,
        ' so they hold the same text after every load, and editing that one entry changes both.
        vTranslation_Process_Complete = MY_LANGUAGE_DATA.DATA.vTRANSLATION_PROCESS_COMPLETED
        vReplaceXOccurrences = MY_LANGUAGE_DATA.DATA.vREPLACING_XOCCURENCES_OF_TEXT_WITH
        vTranslationDone = MY_LANGUAGE_DATA.DATA.vTRANSLATION_PROCESS_COMPLETED
        vErrorLoading = MY_LANGUAGE_DATA.DATA.vERROR_LOADING
        vSearchText = MY_LANGUAGE_DATA.DATA.vSEARCH_TEXT_PLACEHOLDER
        vTitle = MY_LANGUAGE_DATA.DATA.vTITLE
        vOriginalFile = MY_LANGUAGE_DATA.DATA.OriginalFileText
        vTranslationFile = MY_LANGUAGE_DATA.DATA.TranslationFileText
        vToolTip1 = MY_LANGUAGE_DATA.DATA.vTOOLTIP_TXT1
        vToolTip2 = MY_LANGUAGE_DATA.DATA.vTOOLTIP_TXT2
        vToolTip3 = MY_LANGUAGE_DATA.DATA.vTOOLTIP_TXT3
        vToolTip4 = MY_LANGUAGE_DATA.DATA.vTOOLTIP_TXT4
        vFilter2 = MY_LANGUAGE_DATA.DATA.vFILTER2
        vFilter1 = MY_LANGUAGE_DATA.DATA.vFILTER1
        vFailed = MY_LANGUAGE_DATA.DATA.vFAILED
        vDone = MY_LANGUAGE_DATA.DATA.vDONE
        vErrorMigratingFile = MY_LANGUAGE_DATA.DATA.vERROR_MIGRATING_FILE
        vMigratingFile = MY_LANGUAGE_DATA.DATA.vMIGRATING_FILE
        vMoveThisString = MY_LANGUAGE_DATA.DATA.vMove_This_String
        vDeleteThisString = MY_LANGUAGE_DATA.DATA.vDelete_This_String
        vReplaceThisString = MY_LANGUAGE_DATA.DATA.vREPLACE_THIS_STRING
        vOriginalPhrase = MY_LANGUAGE_DATA.DATA.vOriginal_Phrase
        vTranslatedPhrase = MY_LANGUAGE_DATA.DATA.vTranslated_Phrase
        vMainHeader = MY_LANGUAGE_DATA.DATA.vMainHeader
        vShowTranslatedText = MY_LANGUAGE_DATA.DATA.vShow_Translated_Text
        vHideTranslatedText = MY_LANGUAGE_DATA.DATA.vHide_Translated_Text
        vExit = MY_LANGUAGE_DATA.DATA.vExit
        vHelp_Menu = MY_LANGUAGE_DATA.DATA.HELPMENU
        vHelp = MY_LANGUAGE_DATA.DATA.HELP
        vHelpMessage = MY_LANGUAGE_DATA.DATA.HELPMESSAGE
        vAbout = MY_LANGUAGE_DATA.DATA.ABOUT
        vAboutMessage = MY_LANGUAGE_DATA.DATA.ABOUTMESSAGE
        vContactMe = MY_LANGUAGE_DATA.DATA.CONTACT_ME
        vSearchForText = MY_LANGUAGE_DATA.DATA.SEARCH_FOR_TEXT
        vFind = MY_LANGUAGE_DATA.DATA.vBUTTON_FIND
        vOutputFile = MY_LANGUAGE_DATA.DATA.OUTPUT_FILE
        vSearchForOutputFile = MY_LANGUAGE_DATA.DATA.SEARCH_FOR_OUTPUT_FILE
        vTranslationComment = MY_LANGUAGE_DATA.DATA.TRANSLATION_COMMENT
        ' The ten description fields map one to one onto DESCRIPTION1 through DESCRIPTION10. A new
        ' description needs both a name in the field list above and an assignment here.
        vDescription1 = MY_LANGUAGE_DATA.DATA.DESCRIPTION1
        vDescription2 = MY_LANGUAGE_DATA.DATA.DESCRIPTION2
        vDescription3 = MY_LANGUAGE_DATA.DATA.DESCRIPTION3
        vDescription4 = MY_LANGUAGE_DATA.DATA.DESCRIPTION4
        vDescription5 = MY_LANGUAGE_DATA.DATA.DESCRIPTION5
        vDescription6 = MY_LANGUAGE_DATA.DATA.DESCRIPTION6
        vDescription7 = MY_LANGUAGE_DATA.DATA.DESCRIPTION7
        vDescription8 = MY_LANGUAGE_DATA.DATA.DESCRIPTION8
        vDescription9 = MY_LANGUAGE_DATA.DATA.DESCRIPTION9
        vDescription10 = MY_LANGUAGE_DATA.DATA.DESCRIPTION10
        ' These two Part2 fields come last, separate from their Part1 partners above; this
        ' placement is harmless because each line writes a different field.
        vCreditDetails2Part2 = MY_LANGUAGE_DATA.DATA.CREDITS_DETAILS2_PART2
        vCreditDetails3Part2 = MY_LANGUAGE_DATA.DATA.CREDITS_DETAILS3_PART2
    End Sub
End Module
