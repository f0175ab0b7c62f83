Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class Strings

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("JalvaDor.Strings", GetType(Strings).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property AddSummaryDlg_AccessDeniedText() As String
            Get
                Return ResourceManager.GetString("AddSummaryDlg_AccessDeniedText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AddSummaryDlg_columnPathStr() As String
            Get
                Return ResourceManager.GetString("AddSummaryDlg_columnPathStr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AddSummaryDlg_columnReasonStr() As String
            Get
                Return ResourceManager.GetString("AddSummaryDlg_columnReasonStr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AddSummaryDlg_FilesAlreadyPresentText() As String
            Get
                Return ResourceManager.GetString("AddSummaryDlg_FilesAlreadyPresentText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AddSummaryDlg_HugeFileText() As String
            Get
                Return ResourceManager.GetString("AddSummaryDlg_HugeFileText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AddSummaryDlg_UnSupportedFormatText() As String
            Get
                Return ResourceManager.GetString("AddSummaryDlg_UnSupportedFormatText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AddSummaryDlg_UsedByAnotherProcessText() As String
            Get
                Return ResourceManager.GetString("AddSummaryDlg_UsedByAnotherProcessText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Alarm_DoubleClickTag() As String
            Get
                Return ResourceManager.GetString("Alarm_DoubleClickTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AlarmDtls_Date() As String
            Get
                Return ResourceManager.GetString("AlarmDtls_Date", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AlarmDtls_EnterMsg() As String
            Get
                Return ResourceManager.GetString("AlarmDtls_EnterMsg", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AlarmDtls_FileMsg() As String
            Get
                Return ResourceManager.GetString("AlarmDtls_FileMsg", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AlarmDtls_Time() As String
            Get
                Return ResourceManager.GetString("AlarmDtls_Time", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AlarmDtls_ValidFileMsg() As String
            Get
                Return ResourceManager.GetString("AlarmDtls_ValidFileMsg", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AlarmDtls_Zero() As String
            Get
                Return ResourceManager.GetString("AlarmDtls_Zero", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Ask_ProfessionalVoice() As String
            Get
                Return ResourceManager.GetString("Ask_ProfessionalVoice", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AudioDlg_DefaultBackgrdFile() As String
            Get
                Return ResourceManager.GetString("AudioDlg_DefaultBackgrdFile", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AudioPro_accessPathDenied() As String
            Get
                Return ResourceManager.GetString("AudioPro_accessPathDenied", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AudioPro_manuallyCreatePath() As String
            Get
                Return ResourceManager.GetString("AudioPro_manuallyCreatePath", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Bookmark_AddBookmark() As String
            Get
                Return ResourceManager.GetString("Bookmark_AddBookmark", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Bookmark_AddPanelXaxis() As String
            Get
                Return ResourceManager.GetString("Bookmark_AddPanelXaxis", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Bookmark_AddPanelYaxis() As String
            Get
                Return ResourceManager.GetString("Bookmark_AddPanelYaxis", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Bookmark_GotoBookmark() As String
            Get
                Return ResourceManager.GetString("Bookmark_GotoBookmark", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Bytes_Transfered_Template() As String
            Get
                Return ResourceManager.GetString("Bytes_Transfered_Template", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ChangeLanguage_Content() As String
            Get
                Return ResourceManager.GetString("ChangeLanguage_Content", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Downloader_Download_Completed() As String
            Get
                Return ResourceManager.GetString("Downloader_Download_Completed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Downloader_Downloading() As String
            Get
                Return ResourceManager.GetString("Downloader_Downloading", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Downloader_Downloading_Voice() As String
            Get
                Return ResourceManager.GetString("Downloader_Downloading_Voice", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Downloader_Paused() As String
            Get
                Return ResourceManager.GetString("Downloader_Paused", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessageForSapi4_BookmarkEnd() As String
            Get
                Return ResourceManager.GetString("ErrorMessageForSapi4_BookmarkEnd", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessageForSapi4_BookmarkQuote() As String
            Get
                Return ResourceManager.GetString("ErrorMessageForSapi4_BookmarkQuote", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessageForSapi4_SilenceEnd() As String
            Get
                Return ResourceManager.GetString("ErrorMessageForSapi4_SilenceEnd", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessageForSapi4_SilenceValue() As String
            Get
                Return ResourceManager.GetString("ErrorMessageForSapi4_SilenceValue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessageForSapi4ForMulti_BookmarkEnd() As String
            Get
                Return ResourceManager.GetString("ErrorMessageForSapi4ForMulti_BookmarkEnd", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessageForSapi4ForMulti_BookmarkQuote() As String
            Get
                Return ResourceManager.GetString("ErrorMessageForSapi4ForMulti_BookmarkQuote", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessageForSapi4ForMulti_SilenceEnd() As String
            Get
                Return ResourceManager.GetString("ErrorMessageForSapi4ForMulti_SilenceEnd", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessageForSapi4ForMulti_SilenceValue() As String
            Get
                Return ResourceManager.GetString("ErrorMessageForSapi4ForMulti_SilenceValue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessages_FileOpenUnKnownError() As String
            Get
                Return ResourceManager.GetString("ErrorMessages_FileOpenUnKnownError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessages_ImproperBookmarkEndTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessages_ImproperBookmarkEndTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessages_ImproperBookmarkQuoteTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessages_ImproperBookmarkQuoteTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessages_ImproperBookmarkTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessages_ImproperBookmarkTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessages_ImproperEmpTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessages_ImproperEmpTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessages_ImproperSilenceEndTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessages_ImproperSilenceEndTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessages_ImproperSilenceQuoteTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessages_ImproperSilenceQuoteTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessages_ImproperSilenceTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessages_ImproperSilenceTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessages_ImproperSilenceValueTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessages_ImproperSilenceValueTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessages_ImproperSpellTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessages_ImproperSpellTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessages_ImproperVoiceChangeEndTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessages_ImproperVoiceChangeEndTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessages_ImproperVoiceChangeEngineTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessages_ImproperVoiceChangeEngineTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessages_ImproperVoiceChangeEqualSignTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessages_ImproperVoiceChangeEqualSignTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessages_ImproperVoiceChangeSlashSignTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessages_ImproperVoiceChangeSlashSignTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessages_ImproperVoiceChangeTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessages_ImproperVoiceChangeTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessagesForMultiConvert_ImproperBookmarkEndTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessagesForMultiConvert_ImproperBookmarkEndTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessagesForMultiConvert_ImproperBookmarkQuoteTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessagesForMultiConvert_ImproperBookmarkQuoteTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessagesForMultiConvert_ImproperBookmarkTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessagesForMultiConvert_ImproperBookmarkTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessagesForMultiConvert_ImproperEmpTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessagesForMultiConvert_ImproperEmpTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessagesForMultiConvert_ImproperSilenceEndTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessagesForMultiConvert_ImproperSilenceEndTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessagesForMultiConvert_ImproperSilenceQuoteTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessagesForMultiConvert_ImproperSilenceQuoteTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessagesForMultiConvert_ImproperSilenceTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessagesForMultiConvert_ImproperSilenceTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessagesForMultiConvert_ImproperSilenceValueTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessagesForMultiConvert_ImproperSilenceValueTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessagesForMultiConvert_ImproperSpellTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessagesForMultiConvert_ImproperSpellTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessagesForMultiConvert_ImproperVoiceChangeEndTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessagesForMultiConvert_ImproperVoiceChangeEndTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessagesForMultiConvert_ImproperVoiceChangeEngineTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessagesForMultiConvert_ImproperVoiceChangeEngineTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessagesForMultiConvert_ImproperVoiceChangeEqualSignTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessagesForMultiConvert_ImproperVoiceChangeEqualSignTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessagesForMultiConvert_ImproperVoiceChangeSlashSignTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessagesForMultiConvert_ImproperVoiceChangeSlashSignTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorMessagesForMultiConvert_ImproperVoiceChangeTag() As String
            Get
                Return ResourceManager.GetString("ErrorMessagesForMultiConvert_ImproperVoiceChangeTag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FileAddContents_adding() As String
            Get
                Return ResourceManager.GetString("FileAddContents_adding", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FileAddContents_file() As String
            Get
                Return ResourceManager.GetString("FileAddContents_file", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FileAddContents_filenameStr() As String
            Get
                Return ResourceManager.GetString("FileAddContents_filenameStr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FileAddContents_files() As String
            Get
                Return ResourceManager.GetString("FileAddContents_files", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FileAddContents_numberOfFile() As String
            Get
                Return ResourceManager.GetString("FileAddContents_numberOfFile", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FileAddContents_size() As String
            Get
                Return ResourceManager.GetString("FileAddContents_size", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FindReplace_EndError() As String
            Get
                Return ResourceManager.GetString("FindReplace_EndError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FindReplace_Error() As String
            Get
                Return ResourceManager.GetString("FindReplace_Error", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FindReplace_Find_Xaxis() As String
            Get
                Return ResourceManager.GetString("FindReplace_Find_Xaxis", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FindReplace_Find_Yaxis() As String
            Get
                Return ResourceManager.GetString("FindReplace_Find_Yaxis", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FindReplace_FindTitle() As String
            Get
                Return ResourceManager.GetString("FindReplace_FindTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FindReplace_OccuranceReplaced() As String
            Get
                Return ResourceManager.GetString("FindReplace_OccuranceReplaced", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FindReplace_Replace_Xaxis() As String
            Get
                Return ResourceManager.GetString("FindReplace_Replace_Xaxis", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FindReplace_Replace_Yaxis() As String
            Get
                Return ResourceManager.GetString("FindReplace_Replace_Yaxis", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FindReplace_ReplaceTitle() As String
            Get
                Return ResourceManager.GetString("FindReplace_ReplaceTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FindReplace_StartError() As String
            Get
                Return ResourceManager.GetString("FindReplace_StartError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FreeVoiceLink() As String
            Get
                Return ResourceManager.GetString("FreeVoiceLink", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Internet_Unavailable_Error_Msg() As String
            Get
                Return ResourceManager.GetString("Internet_Unavailable_Error_Msg", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Internet_Unavailable_Error_Title() As String
            Get
                Return ResourceManager.GetString("Internet_Unavailable_Error_Title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LocalizationDutch() As String
            Get
                Return ResourceManager.GetString("LocalizationDutch", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LocalizationEnglish() As String
            Get
                Return ResourceManager.GetString("LocalizationEnglish", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LocalizationFrench() As String
            Get
                Return ResourceManager.GetString("LocalizationFrench", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LocalizationGerman() As String
            Get
                Return ResourceManager.GetString("LocalizationGerman", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LocalizationItalian() As String
            Get
                Return ResourceManager.GetString("LocalizationItalian", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LocalizationPolish() As String
            Get
                Return ResourceManager.GetString("LocalizationPolish", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LocalizationPortuguese() As String
            Get
                Return ResourceManager.GetString("LocalizationPortuguese", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LocalizationSpanish() As String
            Get
                Return ResourceManager.GetString("LocalizationSpanish", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_ApplicationName() As String
            Get
                Return ResourceManager.GetString("Mainform_ApplicationName", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_askForClose() As String
            Get
                Return ResourceManager.GetString("Mainform_askForClose", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_askOpenDoc() As String
            Get
                Return ResourceManager.GetString("Mainform_askOpenDoc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_askStopProcess() As String
            Get
                Return ResourceManager.GetString("Mainform_askStopProcess", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_AudioCreated_LstView() As String
            Get
                Return ResourceManager.GetString("Mainform_AudioCreated_LstView", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_audioFilePlayErr() As String
            Get
                Return ResourceManager.GetString("Mainform_audioFilePlayErr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_backgroundMusicFile() As String
            Get
                Return ResourceManager.GetString("Mainform_backgroundMusicFile", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_backMusicFileNotFound() As String
            Get
                Return ResourceManager.GetString("Mainform_backMusicFileNotFound", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_backMusicInCompatible() As String
            Get
                Return ResourceManager.GetString("Mainform_backMusicInCompatible", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_bookmarkNotPresent() As String
            Get
                Return ResourceManager.GetString("Mainform_bookmarkNotPresent", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_boolmarkPresent() As String
            Get
                Return ResourceManager.GetString("Mainform_boolmarkPresent", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_conversionAbort() As String
            Get
                Return ResourceManager.GetString("Mainform_conversionAbort", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_conversionAbortUnknown() As String
            Get
                Return ResourceManager.GetString("Mainform_conversionAbortUnknown", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_deactivateLicenStr() As String
            Get
                Return ResourceManager.GetString("Mainform_deactivateLicenStr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_defaultVoice() As String
            Get
                Return ResourceManager.GetString("Mainform_defaultVoice", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_dirNotExist() As String
            Get
                Return ResourceManager.GetString("Mainform_dirNotExist", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_dllNotRegistered() As String
            Get
                Return ResourceManager.GetString("Mainform_dllNotRegistered", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_elapsedTimeToolTp() As String
            Get
                Return ResourceManager.GetString("Mainform_elapsedTimeToolTp", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_emptyFileConvert() As String
            Get
                Return ResourceManager.GetString("Mainform_emptyFileConvert", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_EndOfDoc() As String
            Get
                Return ResourceManager.GetString("Mainform_EndOfDoc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_enterSerialNum() As String
            Get
                Return ResourceManager.GetString("Mainform_enterSerialNum", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_featureNotSupported() As String
            Get
                Return ResourceManager.GetString("Mainform_featureNotSupported", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_fileDonotExist() As String
            Get
                Return ResourceManager.GetString("Mainform_fileDonotExist", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_filename_LstView() As String
            Get
                Return ResourceManager.GetString("Mainform_filename_LstView", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_fileOpened() As String
            Get
                Return ResourceManager.GetString("Mainform_fileOpened", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_fileStr() As String
            Get
                Return ResourceManager.GetString("Mainform_fileStr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_firstCreateDoc() As String
            Get
                Return ResourceManager.GetString("Mainform_firstCreateDoc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_freeVoiceLargeFile() As String
            Get
                Return ResourceManager.GetString("Mainform_freeVoiceLargeFile", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_hasNoBookmark() As String
            Get
                Return ResourceManager.GetString("Mainform_hasNoBookmark", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_helpFileErrr() As String
            Get
                Return ResourceManager.GetString("Mainform_helpFileErrr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_helpFileNotFound() As String
            Get
                Return ResourceManager.GetString("Mainform_helpFileNotFound", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_HighlightedTextNotFound() As String
            Get
                Return ResourceManager.GetString("Mainform_HighlightedTextNotFound", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_HotKey_DialogOpen() As String
            Get
                Return ResourceManager.GetString("Mainform_HotKey_DialogOpen", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_HotKey_ProcessProgress() As String
            Get
                Return ResourceManager.GetString("Mainform_HotKey_ProcessProgress", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_Hotkey_VoiceErr() As String
            Get
                Return ResourceManager.GetString("Mainform_Hotkey_VoiceErr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_HotKeyProblem() As String
            Get
                Return ResourceManager.GetString("Mainform_HotKeyProblem", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_improperEmpTitle() As String
            Get
                Return ResourceManager.GetString("Mainform_improperEmpTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_improperSpellTitle() As String
            Get
                Return ResourceManager.GetString("Mainform_improperSpellTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_improperVoiceChgTitle() As String
            Get
                Return ResourceManager.GetString("Mainform_improperVoiceChgTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_isFileOpen() As String
            Get
                Return ResourceManager.GetString("Mainform_isFileOpen", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_isReadOnly() As String
            Get
                Return ResourceManager.GetString("Mainform_isReadOnly", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_LvwTitle() As String
            Get
                Return ResourceManager.GetString("Mainform_LvwTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_mnuPauseResumeStr() As String
            Get
                Return ResourceManager.GetString("Mainform_mnuPauseResumeStr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_mnuPauseStr() As String
            Get
                Return ResourceManager.GetString("Mainform_mnuPauseStr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_NoFileSelConverted() As String
            Get
                Return ResourceManager.GetString("Mainform_NoFileSelConverted", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_NoFileSelSpeak() As String
            Get
                Return ResourceManager.GetString("Mainform_NoFileSelSpeak", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_noText() As String
            Get
                Return ResourceManager.GetString("Mainform_noText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_numericReq() As String
            Get
                Return ResourceManager.GetString("Mainform_numericReq", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_openDocTitle() As String
            Get
                Return ResourceManager.GetString("Mainform_openDocTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_PageNo() As String
            Get
                Return ResourceManager.GetString("Mainform_PageNo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_phonemeFor4NotApp() As String
            Get
                Return ResourceManager.GetString("Mainform_phonemeFor4NotApp", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_ReminderDlg() As String
            Get
                Return ResourceManager.GetString("Mainform_ReminderDlg", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_replaceConvFile() As String
            Get
                Return ResourceManager.GetString("Mainform_replaceConvFile", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_requiredDecoderNotPresent() As String
            Get
                Return ResourceManager.GetString("Mainform_requiredDecoderNotPresent", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_saveAsTitle() As String
            Get
                Return ResourceManager.GetString("Mainform_saveAsTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_saveChanges() As String
            Get
                Return ResourceManager.GetString("Mainform_saveChanges", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_saveChangesTo() As String
            Get
                Return ResourceManager.GetString("Mainform_saveChangesTo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_saveSpecifiedFormatErr() As String
            Get
                Return ResourceManager.GetString("Mainform_saveSpecifiedFormatErr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_settingSttgs() As String
            Get
                Return ResourceManager.GetString("Mainform_settingSttgs", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_size_LstView() As String
            Get
                Return ResourceManager.GetString("Mainform_size_LstView", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_someVoiceLargeFile() As String
            Get
                Return ResourceManager.GetString("Mainform_someVoiceLargeFile", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_statusCancelMsg() As String
            Get
                Return ResourceManager.GetString("Mainform_statusCancelMsg", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_statusCreateMsg() As String
            Get
                Return ResourceManager.GetString("Mainform_statusCreateMsg", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_statusLoadMsg() As String
            Get
                Return ResourceManager.GetString("Mainform_statusLoadMsg", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_statusPausedMsg() As String
            Get
                Return ResourceManager.GetString("Mainform_statusPausedMsg", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_statusReadyMsg() As String
            Get
                Return ResourceManager.GetString("Mainform_statusReadyMsg", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_statusSpeakMsg() As String
            Get
                Return ResourceManager.GetString("Mainform_statusSpeakMsg", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_StopProcess() As String
            Get
                Return ResourceManager.GetString("Mainform_StopProcess", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_theDest() As String
            Get
                Return ResourceManager.GetString("Mainform_theDest", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_theVoice() As String
            Get
                Return ResourceManager.GetString("Mainform_theVoice", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_toConvertSave() As String
            Get
                Return ResourceManager.GetString("Mainform_toConvertSave", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_trialLimitContent() As String
            Get
                Return ResourceManager.GetString("Mainform_trialLimitContent", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_TrialName() As String
            Get
                Return ResourceManager.GetString("Mainform_TrialName", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_type_LstView() As String
            Get
                Return ResourceManager.GetString("Mainform_type_LstView", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_viewFileLst() As String
            Get
                Return ResourceManager.GetString("Mainform_viewFileLst", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_voicenotworking() As String
            Get
                Return ResourceManager.GetString("Mainform_voicenotworking", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_voiceSttgs() As String
            Get
                Return ResourceManager.GetString("Mainform_voiceSttgs", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mainform_wordPresentTitle() As String
            Get
                Return ResourceManager.GetString("Mainform_wordPresentTitle", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MediaPlayer_CodecError() As String
            Get
                Return ResourceManager.GetString("MediaPlayer_CodecError", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MediaPlayer_muteMediaPly() As String
            Get
                Return ResourceManager.GetString("MediaPlayer_muteMediaPly", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MediaPlayer_pauseMediaPly() As String
            Get
                Return ResourceManager.GetString("MediaPlayer_pauseMediaPly", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MediaPlayer_playMediaPly() As String
            Get
                Return ResourceManager.GetString("MediaPlayer_playMediaPly", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MediaPlayer_seekBack() As String
            Get
                Return ResourceManager.GetString("MediaPlayer_seekBack", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MediaPlayer_seekForwardMediaPly() As String
            Get
                Return ResourceManager.GetString("MediaPlayer_seekForwardMediaPly", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MediaPlayer_stopMediaPly() As String
            Get
                Return ResourceManager.GetString("MediaPlayer_stopMediaPly", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MediaPlayer_unmuteMediaPly() As String
            Get
                Return ResourceManager.GetString("MediaPlayer_unmuteMediaPly", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MessageBox_Abort() As String
            Get
                Return ResourceManager.GetString("MessageBox_Abort", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MessageBox_Cancel() As String
            Get
                Return ResourceManager.GetString("MessageBox_Cancel", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MessageBox_Ignore() As String
            Get
                Return ResourceManager.GetString("MessageBox_Ignore", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MessageBox_No() As String
            Get
                Return ResourceManager.GetString("MessageBox_No", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MessageBox_OK() As String
            Get
                Return ResourceManager.GetString("MessageBox_OK", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MessageBox_Retry() As String
            Get
                Return ResourceManager.GetString("MessageBox_Retry", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MessageBox_Yes() As String
            Get
                Return ResourceManager.GetString("MessageBox_Yes", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Net_Unavaliable_Error_Msg() As String
            Get
                Return ResourceManager.GetString("Net_Unavaliable_Error_Msg", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Net_Unavaliable_Error_Title() As String
            Get
                Return ResourceManager.GetString("Net_Unavaliable_Error_Title", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NotifyIcon_Cmnu_About() As String
            Get
                Return ResourceManager.GetString("NotifyIcon_Cmnu_About", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NotifyIcon_Cmnu_Exit() As String
            Get
                Return ResourceManager.GetString("NotifyIcon_Cmnu_Exit", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NotifyIcon_Cmnu_Open() As String
            Get
                Return ResourceManager.GetString("NotifyIcon_Cmnu_Open", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PageNotFound_Error() As String
            Get
                Return ResourceManager.GetString("PageNotFound_Error", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProEditor_enterPronunciation() As String
            Get
                Return ResourceManager.GetString("ProEditor_enterPronunciation", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProEditor_enterWord() As String
            Get
                Return ResourceManager.GetString("ProEditor_enterWord", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProEditor_someVoicePhonemeErr() As String
            Get
                Return ResourceManager.GetString("ProEditor_someVoicePhonemeErr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProEditor_wordPresentStr() As String
            Get
                Return ResourceManager.GetString("ProEditor_wordPresentStr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProofRead_CtrlAlt() As String
            Get
                Return ResourceManager.GetString("ProofRead_CtrlAlt", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProofRead_SequenceUsed() As String
            Get
                Return ResourceManager.GetString("ProofRead_SequenceUsed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PurchaseProductLink() As String
            Get
                Return ResourceManager.GetString("PurchaseProductLink", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PurchaseVoiceLink() As String
            Get
                Return ResourceManager.GetString("PurchaseVoiceLink", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QuickStart_Help_New() As String
            Get
                Return ResourceManager.GetString("QuickStart_Help_New", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QuickStart_Help1() As String
            Get
                Return ResourceManager.GetString("QuickStart_Help1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QuickStart_helpGuid() As String
            Get
                Return ResourceManager.GetString("QuickStart_helpGuid", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QuickStart_openDoc() As String
            Get
                Return ResourceManager.GetString("QuickStart_openDoc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QuickStart_OpenDoc_New() As String
            Get
                Return ResourceManager.GetString("QuickStart_OpenDoc_New", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QuickStart_OpenFile1() As String
            Get
                Return ResourceManager.GetString("QuickStart_OpenFile1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QuickStart_Pronunce_New() As String
            Get
                Return ResourceManager.GetString("QuickStart_Pronunce_New", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QuickStart_pronunciation() As String
            Get
                Return ResourceManager.GetString("QuickStart_pronunciation", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QuickStart_Pronunciation1() As String
            Get
                Return ResourceManager.GetString("QuickStart_Pronunciation1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QuickStart_Setting_New() As String
            Get
                Return ResourceManager.GetString("QuickStart_Setting_New", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QuickStart_settings() As String
            Get
                Return ResourceManager.GetString("QuickStart_settings", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QuickStart_Settings1() As String
            Get
                Return ResourceManager.GetString("QuickStart_Settings1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QuickStart_tutorial() As String
            Get
                Return ResourceManager.GetString("QuickStart_tutorial", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QuickStart_Tutorial_New() As String
            Get
                Return ResourceManager.GetString("QuickStart_Tutorial_New", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QuickStart_Tutorial1() As String
            Get
                Return ResourceManager.GetString("QuickStart_Tutorial1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QuickStart_Voice_New() As String
            Get
                Return ResourceManager.GetString("QuickStart_Voice_New", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QuickStart_Voice1() As String
            Get
                Return ResourceManager.GetString("QuickStart_Voice1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QuickStart_voicePro() As String
            Get
                Return ResourceManager.GetString("QuickStart_voicePro", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ReadthisDoc() As String
            Get
                Return ResourceManager.GetString("ReadthisDoc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reminder_AddButtonTollTip() As String
            Get
                Return ResourceManager.GetString("Reminder_AddButtonTollTip", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reminder_Aniversary_Content_Tag() As String
            Get
                Return ResourceManager.GetString("Reminder_Aniversary_Content_Tag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reminder_Aniversary_Tag() As String
            Get
                Return ResourceManager.GetString("Reminder_Aniversary_Tag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reminder_Birthday_Content_Tag() As String
            Get
                Return ResourceManager.GetString("Reminder_Birthday_Content_Tag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reminder_Birthday_Tag() As String
            Get
                Return ResourceManager.GetString("Reminder_Birthday_Tag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reminder_Creation_Failed() As String
            Get
                Return ResourceManager.GetString("Reminder_Creation_Failed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reminder_Date_Tag() As String
            Get
                Return ResourceManager.GetString("Reminder_Date_Tag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reminder_Disable() As String
            Get
                Return ResourceManager.GetString("Reminder_Disable", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reminder_Enable() As String
            Get
                Return ResourceManager.GetString("Reminder_Enable", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reminder_Evening_Content_Tag() As String
            Get
                Return ResourceManager.GetString("Reminder_Evening_Content_Tag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reminder_Evening_Tag() As String
            Get
                Return ResourceManager.GetString("Reminder_Evening_Tag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reminder_LongMessage() As String
            Get
                Return ResourceManager.GetString("Reminder_LongMessage", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reminder_Modification_Failed() As String
            Get
                Return ResourceManager.GetString("Reminder_Modification_Failed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reminder_Morning_Content_Tag() As String
            Get
                Return ResourceManager.GetString("Reminder_Morning_Content_Tag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reminder_Morning_Tag() As String
            Get
                Return ResourceManager.GetString("Reminder_Morning_Tag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reminder_NewYear_Content_Tag() As String
            Get
                Return ResourceManager.GetString("Reminder_NewYear_Content_Tag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reminder_NewYear_Tag() As String
            Get
                Return ResourceManager.GetString("Reminder_NewYear_Tag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reminder_Night_Content_Tag() As String
            Get
                Return ResourceManager.GetString("Reminder_Night_Content_Tag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reminder_Night_Tag() As String
            Get
                Return ResourceManager.GetString("Reminder_Night_Tag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reminder_Registered() As String
            Get
                Return ResourceManager.GetString("Reminder_Registered", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reminder_Time_Content_Tag() As String
            Get
                Return ResourceManager.GetString("Reminder_Time_Content_Tag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reminder_Time_Tag() As String
            Get
                Return ResourceManager.GetString("Reminder_Time_Tag", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reminder_TrialNote() As String
            Get
                Return ResourceManager.GetString("Reminder_TrialNote", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RenameFile_fileExistChangeName() As String
            Get
                Return ResourceManager.GetString("RenameFile_fileExistChangeName", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RenameFile_InvalidChar() As String
            Get
                Return ResourceManager.GetString("RenameFile_InvalidChar", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Schedule_NotAdmin() As String
            Get
                Return ResourceManager.GetString("Schedule_NotAdmin", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Settings_DisableHotKey() As String
            Get
                Return ResourceManager.GetString("Settings_DisableHotKey", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Settings_EnableHotKey() As String
            Get
                Return ResourceManager.GetString("Settings_EnableHotKey", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Settings_LetterNoModifier() As String
            Get
                Return ResourceManager.GetString("Settings_LetterNoModifier", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Settings_UsedByAnotherProcess() As String
            Get
                Return ResourceManager.GetString("Settings_UsedByAnotherProcess", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Settings_UsedBySameAppl() As String
            Get
                Return ResourceManager.GetString("Settings_UsedBySameAppl", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property StopVoice_ATTvoice() As String
            Get
                Return ResourceManager.GetString("StopVoice_ATTvoice", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property StopVoice_ATTVoice1() As String
            Get
                Return ResourceManager.GetString("StopVoice_ATTVoice1", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property StopVoice_ATTVoice2() As String
            Get
                Return ResourceManager.GetString("StopVoice_ATTVoice2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property StopVoice_isThis() As String
            Get
                Return ResourceManager.GetString("StopVoice_isThis", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Trial_Limitation() As String
            Get
                Return ResourceManager.GetString("Trial_Limitation", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UserPass_passwordStr() As String
            Get
                Return ResourceManager.GetString("UserPass_passwordStr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VoiceDlg_female() As String
            Get
                Return ResourceManager.GetString("VoiceDlg_female", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VoiceDlg_male() As String
            Get
                Return ResourceManager.GetString("VoiceDlg_male", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VoiceDlg_theSpeaker() As String
            Get
                Return ResourceManager.GetString("VoiceDlg_theSpeaker", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VoiceDlg_theVendorIs() As String
            Get
                Return ResourceManager.GetString("VoiceDlg_theVendorIs", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VoiceDlg_thisIsA() As String
            Get
                Return ResourceManager.GetString("VoiceDlg_thisIsA", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VoiceDlg_voice() As String
            Get
                Return ResourceManager.GetString("VoiceDlg_voice", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VoiceError_Caption() As String
            Get
                Return ResourceManager.GetString("VoiceError_Caption", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
