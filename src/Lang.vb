Imports System.IO
Imports System.Xml

''' <summary>
''' All interface texts live here as shared properties, so there is one copy per process. Reading a
''' text never touches a file. ChangeLanguage overwrites the values in place, and the class keeps no
''' second copy.
''' </summary>
Public Class Lang
	#Region "Comm"
    ''' <summary>
    ''' Maps a language name to the short code that getLangName maps back. Matching is on the whole
    ''' string, and a name not listed here never throws; it falls through to "en".
    ''' </summary>
    Shared Function getLangCode(ByVal langName As String) As String
        ' Clauses are tested from the top and the first match wins. No name appears in two
        ' clauses, so reordering them changes no result. For example, "Danish" passes every
        ' earlier clause and stops at the one that returns "dk".
        Select Case langName
            ' Round trip: "French" gives "fr", and getLangName("fr") gives "French" again. Each
            ' clause here that lists a single name has a matching clause in getLangName. A code
            ' changed in one method must be changed in the other, or the name comes back as
            ' "English".
            Case "French" : Return "fr"
            ' If a caller passes this code to ChangeLanguage, the code also becomes a file name.
            ' "German" gives "de", and the file looked up is de.xml in the language directory.
            Case "German" : Return "de"
            ' Codes are returned in lower case, and getLangName matches them only in that exact
            ' case. A code that was upper-cased along the way therefore maps back to "English".
            Case "Italian" : Return "it"
            ' "Spanish" gives "es", and getLangName("es") returns "Spanish", so this name survives
            ' a round trip unchanged.
            Case "Spanish" : Return "es"
            ' Two names share one code here. getLangName turns "pt" back into "PortugueseBrazil"
            ' only, so "Portuguese" comes back under the other name after a round trip.
            Case "PortugueseBrazil", "Portuguese" : Return "pt"
            ' Both names give "nl", and getLangName returns "Dutch" for it, so "Nederlands" does
            ' not survive a round trip.
            Case "Dutch", "Nederlands" : Return "nl"
            ' "Janpanese" and "Japanese" both give "jp"; getLangName turns "jp" back into
            ' "Japanese".
            Case "Janpanese", "Japanese" : Return "jp"
            ' The two Chinese entries get different codes. getLangName also accepts "zh" for
            ' ChineseSimplified, but this method never returns "zh".
            Case "ChineseSimplified" : Return "hk"
            ' "ChineseTraditional" gives "tw", and getLangName accepts only "tw" for it on the way
            ' back. The simplified entry accepts two codes.
            Case "ChineseTraditional" : Return "tw"
            Case "Finnish" : Return "fi"
            Case "Norwegian" : Return "no"
            ' "Swedish" gives "se", and getLangName maps "se" back to "Swedish". These two Select
            ' blocks are the only place in the class that ties a name to its code.
            Case "Swedish" : Return "se"
            Case "Turkish" : Return "tr"
            Case "Polish" : Return "pl"
            ' "Danish" gives "dk" and comes back as "Danish". The pair works only because both
            ' methods spell the code the same way.
            Case "Danish" : Return "dk"
            Case "Hungarian" : Return "hu"
            Case "Czech" : Return "cz"
            ' "Greek" is the last named clause. A language added below it also needs a clause in
            ' getLangName, because Case Else there turns any unlisted code into "English".
            Case "Greek" : Return "gr"
            ' Any other name lands here, including "English", a name in different letter case and
            ' Nothing, so the result is never Nothing.
            Case Else : Return "en"
        End Select
    End Function

    ''' <summary>
    ''' The inverse of getLangCode. It accepts a few codes that getLangCode never produces, and
    ''' every unknown code, "en" included, yields "English", so the result is never Nothing.
    ''' </summary>
    Shared Function getLangName(ByVal langCode As String) As String
        ' Matching is exact. "FR", or "fr" with a trailing space, matches no clause and yields
        ' "English", the same result as "en". A Nothing code compares as an empty string and also
        ' ends in Case Else.
        Select Case langCode
            Case "fr" : Return "French"
            Case "de" : Return "German"
            Case "it" : Return "Italian"
            Case "es" : Return "Spanish"
            Case "pt" : Return "PortugueseBrazil"
            Case "nl" : Return "Dutch"
            ' "ja" is accepted only on input; getLangCode returns "jp" for Japanese.
            Case "jp", "ja" : Return "Japanese"
            ' "zh" is accepted only on input; getLangCode returns "hk" for ChineseSimplified.
            Case "hk", "zh" : Return "ChineseSimplified"
            ' "tw" is the only code that yields "ChineseTraditional"; no second spelling is
            ' accepted for it here.
            Case "tw" : Return "ChineseTraditional"
            Case "fi" : Return "Finnish"
            ' "no" gives "Norwegian". It is compared as a plain string like every other code and
            ' carries no special meaning in the Select.
            Case "no" : Return "Norwegian"
            Case "se" : Return "Swedish"
            Case "tr" : Return "Turkish"
            Case "pl" : Return "Polish"
            ' "dk" gives "Danish". It is the only input that does, and it is exactly the code
            ' getLangCode produces for that name.
            Case "dk" : Return "Danish"
            Case "hu" : Return "Hungarian"
            Case "cz" : Return "Czech"
            ' "gr" is the last named code. A code added to getLangCode without a clause here falls
            ' to Case Else below and comes back as "English".
            Case "gr" : Return "Greek"
            ' "en" and any unknown code, for example "ru", both give "English". From the result
            ' alone, a caller cannot tell an English choice from a code this method does not know.
            Case Else : Return "English"
        End Select
    End Function

	''' <summary>
	''' Listeners read the shared properties again when this fires. Because the event is shared,
	''' every handler added to it keeps its target object referenced until RemoveHandler is called.
	''' </summary>
	Public Shared Event LanguageChanged()

	''' <summary>
	''' Reloads every text from the XML file for the given language and then raises LanguageChanged.
	''' When the file is missing, the texts keep their current values, but the event is still
	''' raised. Any exception ends the load, is shown in a message box and is not passed to the
	''' caller.
	''' </summary>
	Public Shared Sub ChangeLanguage(ByVal Lang As String)
		' The Try also covers building the path and the File.Exists check. An exception raised
		' while reading LanguageDirectory is therefore shown in the message box below and does not
		' reach the caller.
		Try
			' Inside this method "Lang" is the parameter, not the class. With "de" the path is
			' LanguageDirectory & "\de.xml"; the separator is always a single backslash added
			' here.
			Dim strLangFile As String = String.Format("{0}\{1}.xml", LanguageInfo.LanguageDirectory, Lang)
			' When no file exists, nothing below runs and no property changes. A language chosen
			' after another one was loaded therefore keeps the earlier texts, not the English
			' defaults.
			If File.Exists(strLangFile) Then
                ' A new XmlDocument is created on each call and lives only inside this method.
                ' Nothing from an earlier file carries over; the texts change only through the
                ' assignments below.
                Dim objXmlDoc As New XmlDocument()
                ' With no resolver, Load does not fetch external DTDs or entities that the file
                ' refers to.
                objXmlDoc.XmlResolver = Nothing
                ' The whole file is parsed before any property is assigned. A malformed file or a
                ' read error throws here and leaves every text as it was.
                objXmlDoc.Load(strLangFile)
                ' Every path read below must exist. A missing element makes SelectSingleNode
                ' return Nothing, and the InnerText call then throws. Properties assigned before
                ' that line already hold the new language, later ones keep the old text, and
                ' LanguageChanged is not raised. InnerText joins the text of all child nodes and
                ' decodes entities. Trim removes only the outer white space. When an element is
                ' repeated, only the first match is read.
                commRegion = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/Region").InnerText.Trim()
                ' Every path begins at the root element Zenvitor. If a file's root has another
                ' name, the lookup just above already fails before any property is assigned, so
                ' the whole earlier language stays intact.
                commRegionFullScreen = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/RegionFullScreen").InnerText.Trim()
                commOptions = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/Options").InnerText.Trim()
                ' If Help is missing, commRegion, commRegionFullScreen and commOptions already
                ' hold the new texts when this line throws. commHelp and every property after it
                ' keep their previous values.
                commHelp = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/Help").InnerText.Trim()
                ' Elements that no path here names are never read. A file may carry extra
                ' elements, and they have no effect on any text.
                commOnlineSupport = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/OnlineSupport").InnerText.Trim()
                ' Each lookup searches by path, not by position. Purchase may come before or after
                ' Help in the file and still lands in the same property.
                commPurchase = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/Purchase").InnerText.Trim()
                commUpdates = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/Updates").InnerText.Trim()
                ' Each path names a chain of direct children. An About element nested one level
                ' deeper, such as under another element inside Comm, is not found, and the load
                ' stops at this line.
                commAbout = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/About").InnerText.Trim()
                commLanguage = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/Language").InnerText.Trim()
                commTools = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/Tools").InnerText.Trim()
                ' An element that exists but is empty, such as an empty Exit, yields an empty
                ' string, not the English default. The property then returns that empty text.
                commExit = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/Exit").InnerText.Trim()
                commUserGuide = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/UserGuide").InnerText.Trim()
                commRegister = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/Register").InnerText.Trim()
                commForum = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/Forum").InnerText.Trim()
                commSupport = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/Support").InnerText.Trim()
                commScreenshot = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/Screenshot").InnerText.Trim()
                ' A value made only of spaces or line breaks becomes an empty string after Trim.
                commReady = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/Ready").InnerText.Trim()
                commDefault = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/Default").InnerText.Trim()
                ' Width and Height are read as text like every other entry; nothing here parses
                ' them as numbers.
                commWidth = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/Width").InnerText.Trim()
                commHeight = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/Height").InnerText.Trim()
                ' Spaces and the apostrophe inside a text such as "Don't show this again" are kept
                ' as written. InnerText returns an entity-written apostrophe as the plain
                ' character.
                commDontShowAgain = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/DontShowAgain").InnerText.Trim()
                ' The English default ends with a colon. The property holds exactly what the file
                ' gives, and this class appends nothing, so a translation without the colon is
                ' shown without one.
                commHotkeyRegisterError = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/HotkeyRegisterError").InnerText.Trim()
                commOpenMainWindow = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/OpenMainWindow").InnerText.Trim()
                commResetWarnings = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/ResetWarnings").InnerText.Trim()
                commCloseActionTitle = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/CloseActionTitle").InnerText.Trim()
                ' The element name must match to the letter and in case. MinimizeToSystemTray
                ' written with a lower-case "t" would not be found, and the load would stop here.
                commCloseActionMinimizeToSystemTray = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/CloseActionMinimizeToSystemTray").InnerText.Trim()
                commCloseActionExitProgram = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/CloseActionExitProgram").InnerText.Trim()
                commIsStillRunning = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/IsStillRunning").InnerText.Trim()
                ' The element is spelled FaildSaveFile, the same as the property. A file using any
                ' other spelling stops the load here, and this text and all later ones stay
                ' unchanged.
                commFaildSaveFile = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/FaildSaveFile").InnerText.Trim()
                commFaildCopyToClipboard = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/FaildCopyToClipboard").InnerText.Trim()
                ' The reading order here is not the order in which the properties are declared
                ' below. Only the order of these assignments decides what a partial load leaves
                ' changed.
                commHotkeyChangeAsk = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/HotkeyChangeAsk").InnerText.Trim()
                commCaptureImageTips = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/CaptureImageTips").InnerText.Trim()
                commFaildPrintImage = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/FaildPrintImage").InnerText.Trim()
                commConfirm = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/Confirm").InnerText.Trim()
                ' The Catch block below titles its message box with the fixed string "Error", not
                ' this property. A failed load is therefore reported with that title and the raw
                ' exception text, whatever language is active.
                commError = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/Error").InnerText.Trim()
                commCustom = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/Custom").InnerText.Trim()
                commSelectRegion = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/SelectRegion").InnerText.Trim()
                ' commStatus is the last text under Comm. A file that is complete up to here but
                ' has no Button element ends with every Comm text new and every later group old.
                commStatus = objXmlDoc.SelectSingleNode("/Zenvitor/Comm/Status").InnerText.Trim()

                ' Button texts come from /Zenvitor/Button. Element names are matched with exact
                ' case.
                btnClose = objXmlDoc.SelectSingleNode("/Zenvitor/Button/Close").InnerText.Trim()
                ' Every button element is required. If OK is missing, btnClose has already changed
                ' when this line throws, and every later button keeps its old text.
                btnOK = objXmlDoc.SelectSingleNode("/Zenvitor/Button/OK").InnerText.Trim()
                btnCancel = objXmlDoc.SelectSingleNode("/Zenvitor/Button/Cancel").InnerText.Trim()
                btnRegister = objXmlDoc.SelectSingleNode("/Zenvitor/Button/Register").InnerText.Trim()
                btnOrderNow = objXmlDoc.SelectSingleNode("/Zenvitor/Button/OrderNow").InnerText.Trim()
                btnCopyToClipboard = objXmlDoc.SelectSingleNode("/Zenvitor/Button/CopyToClipboard").InnerText.Trim()
                btnSaveAs = objXmlDoc.SelectSingleNode("/Zenvitor/Button/SaveAs").InnerText.Trim()
                ' Yes and No are read from separate elements. Each text is stored as given;
                ' nothing compares the two.
                btnYes = objXmlDoc.SelectSingleNode("/Zenvitor/Button/Yes").InnerText.Trim()
                btnNo = objXmlDoc.SelectSingleNode("/Zenvitor/Button/No").InnerText.Trim()
                btnEvaluate = objXmlDoc.SelectSingleNode("/Zenvitor/Button/Evaluate").InnerText.Trim()
                btnResetWarnings = objXmlDoc.SelectSingleNode("/Zenvitor/Button/ResetWarnings").InnerText.Trim()
                btnSave = objXmlDoc.SelectSingleNode("/Zenvitor/Button/Save").InnerText.Trim()
                btnEdit = objXmlDoc.SelectSingleNode("/Zenvitor/Button/Edit").InnerText.Trim()
                btnUpload = objXmlDoc.SelectSingleNode("/Zenvitor/Button/Upload").InnerText.Trim()
                btnShare = objXmlDoc.SelectSingleNode("/Zenvitor/Button/Share").InnerText.Trim()
                ' The element name is Minimizetray with a lower-case "t", as in the property.
                ' XPath name tests are case-sensitive, so MinimizeTray in a file is not found.
                btnMinimizetray = objXmlDoc.SelectSingleNode("/Zenvitor/Button/Minimizetray").InnerText.Trim()
                btnOpenFolder = objXmlDoc.SelectSingleNode("/Zenvitor/Button/OpenFolder").InnerText.Trim()
                btnSelectAll = objXmlDoc.SelectSingleNode("/Zenvitor/Button/SelectAll").InnerText.Trim()
                btnDeselectAll = objXmlDoc.SelectSingleNode("/Zenvitor/Button/DeselectAll").InnerText.Trim()
                btnReCapture = objXmlDoc.SelectSingleNode("/Zenvitor/Button/ReCapture").InnerText.Trim()
                btnSendEmail = objXmlDoc.SelectSingleNode("/Zenvitor/Button/SendEmail").InnerText.Trim()
                ' Print is the last button text. After it the load moves on to the Options group.
                btnPrint = objXmlDoc.SelectSingleNode("/Zenvitor/Button/Print").InnerText.Trim()

                ' Options texts share one parent element, so their names must be unique under
                ' /Zenvitor/Options, or only the first is read.
                OptionsGeneral = objXmlDoc.SelectSingleNode("/Zenvitor/Options/General").InnerText.Trim()
                ' The option labels are only texts. Assigning them changes no program setting, so
                ' a wrong translation alters only what is displayed.
                OptionsAutoStart = objXmlDoc.SelectSingleNode("/Zenvitor/Options/AutoStart").InnerText.Trim()
                OptionsConfirmQuit = objXmlDoc.SelectSingleNode("/Zenvitor/Options/ConfirmQuit").InnerText.Trim()
                OptionsHideInterface = objXmlDoc.SelectSingleNode("/Zenvitor/Options/HideInterface").InnerText.Trim()
                OptionsIncludeCursor = objXmlDoc.SelectSingleNode("/Zenvitor/Options/IncludeCursor").InnerText.Trim()
                OptionsHotkeyEnable = objXmlDoc.SelectSingleNode("/Zenvitor/Options/HotkeyEnable").InnerText.Trim()
                ' The hotkey labels are four separate elements. Only the Screenshot label carries
                ' the word "Shortcut" in English, and a translation may word each one freely.
                OptionsHotkeyScreenshot = objXmlDoc.SelectSingleNode("/Zenvitor/Options/HotkeyScreenshot").InnerText.Trim()
                OptionsHotkeyStartRecording = objXmlDoc.SelectSingleNode("/Zenvitor/Options/HotkeyStartRecording").InnerText.Trim()
                OptionsHotkeyStopRecording = objXmlDoc.SelectSingleNode("/Zenvitor/Options/HotkeyStopRecording").InnerText.Trim()
                OptionsHotkeyPauseRecording = objXmlDoc.SelectSingleNode("/Zenvitor/Options/HotkeyPauseRecording").InnerText.Trim()
                OptionsHotkeyShowRecToolbar = objXmlDoc.SelectSingleNode("/Zenvitor/Options/HotkeyShowRecToolbar").InnerText.Trim()
                ' The default ends with a colon because a path follows it on screen. A translated
                ' text is stored with whatever punctuation the file gives.
                OptionsDefaultOutputDir = objXmlDoc.SelectSingleNode("/Zenvitor/Options/DefaultOutputDir").InnerText.Trim()
                OptionsChooseOutputFolder = objXmlDoc.SelectSingleNode("/Zenvitor/Options/ChooseOutputFolder").InnerText.Trim()
                OptionsRecording = objXmlDoc.SelectSingleNode("/Zenvitor/Options/Recording").InnerText.Trim()
                OptionsRecordOnStart = objXmlDoc.SelectSingleNode("/Zenvitor/Options/RecordOnStart").InnerText.Trim()
                OptionsShowCountdown = objXmlDoc.SelectSingleNode("/Zenvitor/Options/ShowCountdown").InnerText.Trim()
                OptionsBeep = objXmlDoc.SelectSingleNode("/Zenvitor/Options/Beep").InnerText.Trim()
                OptionsShowBoundary = objXmlDoc.SelectSingleNode("/Zenvitor/Options/ShowBoundary").InnerText.Trim()
                OptionsShowToolbar = objXmlDoc.SelectSingleNode("/Zenvitor/Options/ShowToolbar").InnerText.Trim()
                ' Like the other option labels, VideoFormat is read as plain text; no list of
                ' formats is taken from the file.
                OptionsVideoFormat = objXmlDoc.SelectSingleNode("/Zenvitor/Options/VideoFormat").InnerText.Trim()
                OptionsOptimizeVideo = objXmlDoc.SelectSingleNode("/Zenvitor/Options/OptimizeVideo").InnerText.Trim()
                OptionsDisableScreenSaver = objXmlDoc.SelectSingleNode("/Zenvitor/Options/DisableScreenSaver").InnerText.Trim()
                OptionsHideDesktopIcons = objXmlDoc.SelectSingleNode("/Zenvitor/Options/HideDesktopIcons").InnerText.Trim()
                ' HideTaskbar closes the first run of option labels. If a later option element is
                ' missing, all the labels above this point are already in the new language.
                OptionsHideTaskbar = objXmlDoc.SelectSingleNode("/Zenvitor/Options/HideTaskbar").InnerText.Trim()

                ' Still under /Zenvitor/Options; the blank lines group the assignments only and add
                ' no level to the path.
                OptionsAdvanced = objXmlDoc.SelectSingleNode("/Zenvitor/Options/Advanced").InnerText.Trim()
                ' MouseStyleSettings, AudioInputSettings and AdvVideoSettings are headings only.
                ' The values they describe are not read from the language file.
                OptionsMouseStyleSettings = objXmlDoc.SelectSingleNode("/Zenvitor/Options/MouseStyleSettings").InnerText.Trim()
                OptionsAudioInputSettings = objXmlDoc.SelectSingleNode("/Zenvitor/Options/AudioInputSettings").InnerText.Trim()
                OptionsAdvVideoSettings = objXmlDoc.SelectSingleNode("/Zenvitor/Options/AdvVideoSettings").InnerText.Trim()

                ' Options/SystemSound is a separate text from Record/SystemSound, read later.
                ' Their English defaults differ by a trailing colon, and a file may translate them
                ' differently.
                OptionsSystemSound = objXmlDoc.SelectSingleNode("/Zenvitor/Options/SystemSound").InnerText.Trim()
                OptionsMicrophone = objXmlDoc.SelectSingleNode("/Zenvitor/Options/Microphone").InnerText.Trim()
                OptionsAudioQuality = objXmlDoc.SelectSingleNode("/Zenvitor/Options/AudioQuality").InnerText.Trim()
                OptionsOpenSoundDialog = objXmlDoc.SelectSingleNode("/Zenvitor/Options/OpenSoundDialog").InnerText.Trim()

                ' Format, Codec, Bitrate and FrameRate are labels; no codec or rate value is read
                ' here.
                OptionsFormat = objXmlDoc.SelectSingleNode("/Zenvitor/Options/Format").InnerText.Trim()
                OptionsCodec = objXmlDoc.SelectSingleNode("/Zenvitor/Options/Codec").InnerText.Trim()
                OptionsBitrate = objXmlDoc.SelectSingleNode("/Zenvitor/Options/Bitrate").InnerText.Trim()
                OptionsFrameRate = objXmlDoc.SelectSingleNode("/Zenvitor/Options/FrameRate").InnerText.Trim()

                OptionsAccessibleMode = objXmlDoc.SelectSingleNode("/Zenvitor/Options/AccessibleMode").InnerText.Trim()
                OptionsAnimateMouseButtons = objXmlDoc.SelectSingleNode("/Zenvitor/Options/AnimateMouseButtons").InnerText.Trim()
                OptionsAnimateMouseClicks = objXmlDoc.SelectSingleNode("/Zenvitor/Options/AnimateMouseClicks").InnerText.Trim()
                ' LeftMouseClickColor and RightMouseClickColor are label texts. The colours
                ' themselves are not stored in this class.
                OptionsLeftMouseClickColor = objXmlDoc.SelectSingleNode("/Zenvitor/Options/LeftMouseClickColor").InnerText.Trim()
                OptionsRightMouseClickColor = objXmlDoc.SelectSingleNode("/Zenvitor/Options/RightMouseClickColor").InnerText.Trim()
                OptionsShowMouseHotspot = objXmlDoc.SelectSingleNode("/Zenvitor/Options/ShowMouseHotspot").InnerText.Trim()
                OptionsMouseHotspotColor = objXmlDoc.SelectSingleNode("/Zenvitor/Options/MouseHotspotColor").InnerText.Trim()
                OptionsMouseHotspotSize = objXmlDoc.SelectSingleNode("/Zenvitor/Options/MouseHotspotSize").InnerText.Trim()

                ' The temp-folder labels are the last texts read from Options; everything after
                ' comes from other parents.
                OptionsChooseTempFolder = objXmlDoc.SelectSingleNode("/Zenvitor/Options/ChooseTempFolder").InnerText.Trim()
                OptionsTempFiles = objXmlDoc.SelectSingleNode("/Zenvitor/Options/TempFiles").InnerText.Trim()
                OptionsDeleteTempFile = objXmlDoc.SelectSingleNode("/Zenvitor/Options/DeleteTempFile").InnerText.Trim()
                OptionsTempDir = objXmlDoc.SelectSingleNode("/Zenvitor/Options/TempDir").InnerText.Trim()

                ' Editor texts come from /Zenvitor/PaintEdit, not from an element named after the
                ' editor prefix.
                editorRectangle = objXmlDoc.SelectSingleNode("/Zenvitor/PaintEdit/Rectangle").InnerText.Trim()
                ' Every editor path goes straight to a child of PaintEdit. A tool name placed
                ' under any deeper element is not found.
                editorEllipse = objXmlDoc.SelectSingleNode("/Zenvitor/PaintEdit/Ellipse").InnerText.Trim()
                editorArrow = objXmlDoc.SelectSingleNode("/Zenvitor/PaintEdit/Arrow").InnerText.Trim()
                editorCurveArrow = objXmlDoc.SelectSingleNode("/Zenvitor/PaintEdit/CurveArrow").InnerText.Trim()
                editorPencil = objXmlDoc.SelectSingleNode("/Zenvitor/PaintEdit/Pencil").InnerText.Trim()
                editorHighLight = objXmlDoc.SelectSingleNode("/Zenvitor/PaintEdit/HighLight").InnerText.Trim()
                editorText = objXmlDoc.SelectSingleNode("/Zenvitor/PaintEdit/Text").InnerText.Trim()
                editorUndo = objXmlDoc.SelectSingleNode("/Zenvitor/PaintEdit/Undo").InnerText.Trim()
                ' Undo and Clear are separate elements; each label is stored on its own.
                editorClear = objXmlDoc.SelectSingleNode("/Zenvitor/PaintEdit/Clear").InnerText.Trim()

                ' Line is read as its own element. The thickness names below are its siblings
                ' under PaintEdit, not its children.
                editorLine = objXmlDoc.SelectSingleNode("/Zenvitor/PaintEdit/Line").InnerText.Trim()
                ' The element names are Thin, Medium and Thick, without the "Line" that the
                ' property names carry.
                editorLineThin = objXmlDoc.SelectSingleNode("/Zenvitor/PaintEdit/Thin").InnerText.Trim()
                editorLineMedium = objXmlDoc.SelectSingleNode("/Zenvitor/PaintEdit/Medium").InnerText.Trim()
                editorLineThick = objXmlDoc.SelectSingleNode("/Zenvitor/PaintEdit/Thick").InnerText.Trim()

                ' BlurPixelate and BlurSmooth must also be direct children of PaintEdit. A file
                ' that nests them inside the Blur element fails the lookups below, because the
                ' paths expect them one level up.
                editorBlur = objXmlDoc.SelectSingleNode("/Zenvitor/PaintEdit/Blur").InnerText.Trim()
                editorBlurPixelate = objXmlDoc.SelectSingleNode("/Zenvitor/PaintEdit/BlurPixelate").InnerText.Trim()
                editorBlurSmooth = objXmlDoc.SelectSingleNode("/Zenvitor/PaintEdit/BlurSmooth").InnerText.Trim()

                ' Register texts; several property names below differ from their element names,
                ' and only the element names must match the file.
                regTrialVersion = objXmlDoc.SelectSingleNode("/Zenvitor/Register/TrialVersion").InnerText.Trim()
                ' If the file breaks this long text over several lines, the inner line breaks and
                ' indentation stay in the property.
                regTips = objXmlDoc.SelectSingleNode("/Zenvitor/Register/Tips").InnerText.Trim()
                regNote = objXmlDoc.SelectSingleNode("/Zenvitor/Register/Note").InnerText.Trim()
                ' The English default ends with a colon, as a field label. The translated text is
                ' stored with whatever ending the file gives.
                regEmailAddress = objXmlDoc.SelectSingleNode("/Zenvitor/Register/EmailAddress").InnerText.Trim()
                regLicenseCode = objXmlDoc.SelectSingleNode("/Zenvitor/Register/LicenseCode").InnerText.Trim()
                regThankYou = objXmlDoc.SelectSingleNode("/Zenvitor/Register/ThankYou").InnerText.Trim()
                regRegistredFor = objXmlDoc.SelectSingleNode("/Zenvitor/Register/RegistredFor").InnerText.Trim()
                regInvalidLicense = objXmlDoc.SelectSingleNode("/Zenvitor/Register/InvalidLicense").InnerText.Trim()
                ' If the translated text repeats the [#NewLine#] marker, it stays a literal marker
                ' here, as it is in the default.
                regInvalidEmail = objXmlDoc.SelectSingleNode("/Zenvitor/Register/InvalidEmail").InnerText.Trim()
                regChangeLicense = objXmlDoc.SelectSingleNode("/Zenvitor/Register/ChangeLicense").InnerText.Trim()
                ' TechnicalSupport is the last of the first run of Register texts; the trial and
                ' benefit texts follow under the same parent.
                regTechnicalSupport = objXmlDoc.SelectSingleNode("/Zenvitor/Register/TechnicalSupport").InnerText.Trim()

                regTrialVersionReminder = objXmlDoc.SelectSingleNode("/Zenvitor/Register/TrialVersionReminder").InnerText.Trim()
                ' Limits, Limits1 and Limits2 in the file feed the regTrialVersionLimits
                ' properties.
                regTrialVersionLimits = objXmlDoc.SelectSingleNode("/Zenvitor/Register/Limits").InnerText.Trim()
                regTrialVersionLimits1 = objXmlDoc.SelectSingleNode("/Zenvitor/Register/Limits1").InnerText.Trim()
                regTrialVersionLimits2 = objXmlDoc.SelectSingleNode("/Zenvitor/Register/Limits2").InnerText.Trim()
                ' The Benefits elements feed properties named regRegistredVersionBenefits, while
                ' BenefitsGot feeds regRegistredBenefitsGot.
                regRegistredVersionBenefits = objXmlDoc.SelectSingleNode("/Zenvitor/Register/Benefits").InnerText.Trim()
                regRegistredBenefitsGot = objXmlDoc.SelectSingleNode("/Zenvitor/Register/BenefitsGot").InnerText.Trim()
                regRegistredVersionBenefits1 = objXmlDoc.SelectSingleNode("/Zenvitor/Register/Benefits1").InnerText.Trim()
                regRegistredVersionBenefits2 = objXmlDoc.SelectSingleNode("/Zenvitor/Register/Benefits2").InnerText.Trim()
                regRegistredVersionBenefits3 = objXmlDoc.SelectSingleNode("/Zenvitor/Register/Benefits3").InnerText.Trim()
                regRegistredVersionBenefits4 = objXmlDoc.SelectSingleNode("/Zenvitor/Register/Benefits4").InnerText.Trim()
                regRegistredVersionBenefits5 = objXmlDoc.SelectSingleNode("/Zenvitor/Register/Benefits5").InnerText.Trim()
                regTrialDaysLeft = objXmlDoc.SelectSingleNode("/Zenvitor/Register/TrialDaysLeft").InnerText.Trim()
                ' TrialExpired is the last Register text. A file missing the Updates element keeps
                ' every Register text new and every later group old.
                regTrialExpired = objXmlDoc.SelectSingleNode("/Zenvitor/Register/TrialExpired").InnerText.Trim()

                ' The only text read from /Zenvitor/Updates; the element must still exist, or the
                ' load stops here.
                updateLatestVersion = objXmlDoc.SelectSingleNode("/Zenvitor/Updates/LatestVersion").InnerText.Trim()

                ' The element is "Title" under SchedulerTask, not "SchedulerTaskTitle".
                SchedulerTaskTitle = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/Title").InnerText.Trim()
                ' CreateTask and Create, read further below, are two different elements feeding
                ' two different properties, although both relate to making a task.
                SchedulerTaskCreateTask = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/CreateTask").InnerText.Trim()
                SchedulerTaskTaskList = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/TaskList").InnerText.Trim()
                SchedulerTaskTaskName = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/TaskName").InnerText.Trim()
                SchedulerTaskTrigger = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/Trigger").InnerText.Trim()
                SchedulerTaskDaily = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/Daily").InnerText.Trim()
                SchedulerTaskWeekly = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/Weekly").InnerText.Trim()
                SchedulerTaskStartTime = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/StartTime").InnerText.Trim()
                ' SchedulerTask/Duration is separate from Record/Duration, read later, so the same
                ' English word can be translated differently in the two places.
                SchedulerTaskDuration = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/Duration").InnerText.Trim()
                SchedulerTaskRepeatRec = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/RepeatRec").InnerText.Trim()
                SchedulerTaskStopManually = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/StopManually").InnerText.Trim()
                SchedulerTaskRepeatTimes = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/RepeatTimes").InnerText.Trim()
                SchedulerTaskStopTime = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/StopTime").InnerText.Trim()
                ' SchedulerTask/Stop and Record/Stop are independent elements; changing one in the
                ' file leaves the other as it is.
                SchedulerTaskStop = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/Stop").InnerText.Trim()
                SchedulerTaskDelete = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/Delete").InnerText.Trim()
                SchedulerTaskAction = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/Action").InnerText.Trim()
                SchedulerTaskRecFullscreen = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/RecFullscreen").InnerText.Trim()
                SchedulerTaskRecRegion = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/RecRegion").InnerText.Trim()
                SchedulerTaskSelectRegion = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/SelectRegion").InnerText.Trim()
                SchedulerTaskRecOnlyAudio = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/RecOnlyAudio").InnerText.Trim()
                SchedulerTaskShutdown = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/Shutdown").InnerText.Trim()
                SchedulerTaskShutdownAfterFinish = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/ShutdownAfterFinish").InnerText.Trim()
                SchedulerTaskCreate = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/Create").InnerText.Trim()
                ' The day names are read from Sunday to Saturday. If one is missing, the earlier
                ' days are already translated and the later ones are not.
                SchedulerTaskSunday = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/Sunday").InnerText.Trim()
                SchedulerTaskMonday = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/Monday").InnerText.Trim()
                SchedulerTaskTuesday = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/Tuesday").InnerText.Trim()
                SchedulerTaskWednesday = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/Wednesday").InnerText.Trim()
                SchedulerTaskThursday = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/Thursday").InnerText.Trim()
                SchedulerTaskFriday = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/Friday").InnerText.Trim()
                ' The property is written SchedulertaskSaturday. Visual Basic identifiers ignore
                ' letter case, so this assigns the same property that code elsewhere may spell
                ' SchedulerTaskSaturday. The element name stays Saturday.
                SchedulertaskSaturday = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/Saturday").InnerText.Trim()
                SchedulerTaskTaskNameWarn = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/TaskNameWarn").InnerText.Trim()
                SchedulerTaskStartTimeWarn = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/StartTimeWarn").InnerText.Trim()
                SchedulerTaskIntervalWarn = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/IntervalWarn").InnerText.Trim()
                SchedulerTaskStopTimeWarn = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/StopTimeWarn").InnerText.Trim()
                ' The warning texts are read only as messages. The conditions they describe, such
                ' as an empty region, are not checked in this class.
                SchedulerTaskRegionWarn = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/RegionWarn").InnerText.Trim()
                SchedulerTaskDailyTime = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/DailyTime").InnerText.Trim()
                SchedulerTaskWaiting = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/Waiting").InnerText.Trim()
                SchedulerTaskRunning = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/Running").InnerText.Trim()
                SchedulerTaskStopped = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/Stopped").InnerText.Trim()
                SchedulerTaskNoScheduleTask = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/NoScheduleTask").InnerText.Trim()
                ' ClosestTaskCountdown is the last scheduler text, and the load then continues
                ' with the two Screenshot texts.
                SchedulerTaskClosestTaskCountdown = objXmlDoc.SelectSingleNode("/Zenvitor/SchedulerTask/ClosestTaskCountdown").InnerText.Trim()

                ' These element names also appear under /Zenvitor/Options. The different parent
                ' keeps them as separate texts, so a file may translate them differently.
                ScreenshotHideInterface = objXmlDoc.SelectSingleNode("/Zenvitor/Screenshot/HideInterface").InnerText.Trim()
                ScreenshotIncludeCursor = objXmlDoc.SelectSingleNode("/Zenvitor/Screenshot/IncludeCursor").InnerText.Trim()

                ' Record/Record is the element path; the repeated name is the parent and the
                ' child.
                RecordRecord = objXmlDoc.SelectSingleNode("/Zenvitor/Record/Record").InnerText.Trim()
                ' The Record texts fill the largest group; a file missing any element here leaves
                ' the Upload texts untouched.
                RecordStart = objXmlDoc.SelectSingleNode("/Zenvitor/Record/Start").InnerText.Trim()
                RecordPause = objXmlDoc.SelectSingleNode("/Zenvitor/Record/Pause").InnerText.Trim()
                RecordResume = objXmlDoc.SelectSingleNode("/Zenvitor/Record/Resume").InnerText.Trim()
                RecordStop = objXmlDoc.SelectSingleNode("/Zenvitor/Record/Stop").InnerText.Trim()
                RecordShowToolbar = objXmlDoc.SelectSingleNode("/Zenvitor/Record/ShowToolbar").InnerText.Trim()
                RecordAudioInput = objXmlDoc.SelectSingleNode("/Zenvitor/Record/AudioInput").InnerText.Trim()
                RecordAroundMouse = objXmlDoc.SelectSingleNode("/Zenvitor/Record/AroundMouse").InnerText.Trim()
                RecordWebCamera = objXmlDoc.SelectSingleNode("/Zenvitor/Record/WebCamera").InnerText.Trim()
                RecordOnlyAudio = objXmlDoc.SelectSingleNode("/Zenvitor/Record/OnlyAudio").InnerText.Trim()
                RecordNone = objXmlDoc.SelectSingleNode("/Zenvitor/Record/None").InnerText.Trim()
                RecordSystemSound = objXmlDoc.SelectSingleNode("/Zenvitor/Record/SystemSound").InnerText.Trim()
                RecordMicrophone = objXmlDoc.SelectSingleNode("/Zenvitor/Record/Microphone").InnerText.Trim()
                RecordSysSoundAndMicrophone = objXmlDoc.SelectSingleNode("/Zenvitor/Record/SysSoundAndMicrophone").InnerText.Trim()
                RecordViewLogs = objXmlDoc.SelectSingleNode("/Zenvitor/Record/ViewLogs").InnerText.Trim()
                ' Processing, Recording and Paused are separate status texts; this class does not
                ' decide which one is shown.
                RecordProcessing = objXmlDoc.SelectSingleNode("/Zenvitor/Record/Processing").InnerText.Trim()
                RecordFileName = objXmlDoc.SelectSingleNode("/Zenvitor/Record/FileName").InnerText.Trim()
                RecordSize = objXmlDoc.SelectSingleNode("/Zenvitor/Record/Size").InnerText.Trim()
                RecordDuration = objXmlDoc.SelectSingleNode("/Zenvitor/Record/Duration").InnerText.Trim()
                RecordDelete = objXmlDoc.SelectSingleNode("/Zenvitor/Record/Delete").InnerText.Trim()
                RecordRemove = objXmlDoc.SelectSingleNode("/Zenvitor/Record/Remove").InnerText.Trim()
                RecordRename = objXmlDoc.SelectSingleNode("/Zenvitor/Record/Rename").InnerText.Trim()
                RecordPlay = objXmlDoc.SelectSingleNode("/Zenvitor/Record/Play").InnerText.Trim()
                RecordConvert = objXmlDoc.SelectSingleNode("/Zenvitor/Record/Convert").InnerText.Trim()
                RecordVideoEdit = objXmlDoc.SelectSingleNode("/Zenvitor/Record/VideoEdit").InnerText.Trim()
                RecordRemoveTip = objXmlDoc.SelectSingleNode("/Zenvitor/Record/RemoveTip").InnerText.Trim()
                RecordDeleteTip = objXmlDoc.SelectSingleNode("/Zenvitor/Record/DeleteTip").InnerText.Trim()
                RecordFileNotFound = objXmlDoc.SelectSingleNode("/Zenvitor/Record/FileNotFound").InnerText.Trim()
                RecordFileNameExist = objXmlDoc.SelectSingleNode("/Zenvitor/Record/FileNameExist").InnerText.Trim()
                ' The three audio quality labels come from separate elements; this class neither
                ' orders nor ranks them.
                RecordAudioQualityHigh = objXmlDoc.SelectSingleNode("/Zenvitor/Record/AudioQualityHigh").InnerText.Trim()
                RecordAudioQualityStandard = objXmlDoc.SelectSingleNode("/Zenvitor/Record/AudioQualityStandard").InnerText.Trim()
                RecordAudioQualityLow = objXmlDoc.SelectSingleNode("/Zenvitor/Record/AudioQualityLow").InnerText.Trim()
                RecordRecording = objXmlDoc.SelectSingleNode("/Zenvitor/Record/Recording").InnerText.Trim()
                RecordPaused = objXmlDoc.SelectSingleNode("/Zenvitor/Record/Paused").InnerText.Trim()
                RecordVolume = objXmlDoc.SelectSingleNode("/Zenvitor/Record/Volume").InnerText.Trim()
                RecordConnectCameraTip = objXmlDoc.SelectSingleNode("/Zenvitor/Record/ConnectCameraTip").InnerText.Trim()
                RecordSelectCamera = objXmlDoc.SelectSingleNode("/Zenvitor/Record/SelectCamera").InnerText.Trim()
                RecordOutputResolution = objXmlDoc.SelectSingleNode("/Zenvitor/Record/OutputResolution").InnerText.Trim()
                ' The text is a question, but this class only stores it; any answer is handled
                ' elsewhere.
                RecordComponentsError = objXmlDoc.SelectSingleNode("/Zenvitor/Record/ComponentsError").InnerText.Trim()
                RecordFixSucceed = objXmlDoc.SelectSingleNode("/Zenvitor/Record/FixSucceed").InnerText.Trim()
                ' FixFail is the last Record text; the remaining assignments all read from Upload.
                RecordFixFail = objXmlDoc.SelectSingleNode("/Zenvitor/Record/FixFail").InnerText.Trim()

                ' Upload element names drop the "Upload" prefix of the properties, for example
                ' ToYouTube for UploadToYouTube.
                UploadToYouTube = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/ToYouTube").InnerText.Trim()
                ' ToYouTube and ToFTP are the two destination labels, each read from its own
                ' element.
                UploadToFTP = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/ToFTP").InnerText.Trim()
                UploadSettings = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/Settings").InnerText.Trim()
                UploadOnYouTubeCom = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/OnYouTubeCom").InnerText.Trim()
                UploadLogin = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/Login").InnerText.Trim()
                UploadYouTubeUserName = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/YouTubeUserName").InnerText.Trim()
                UploadUserNameNotBlank = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/UserNameNotBlank").InnerText.Trim()
                ' Upload/Password is the YouTube login label. The FTP fields below use their own
                ' elements, so the two password labels can differ.
                UploadPassword = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/Password").InnerText.Trim()
                UploadPasswordNotBlank = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/PasswordNotBlank").InnerText.Trim()
                UploadYouTubeLoginNote = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/YouTubeLoginNote").InnerText.Trim()
                UploadOpenWeb = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/OpenWeb").InnerText.Trim()
                UploadSetVideoInfo = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/SetVideoInfo").InnerText.Trim()
                ' The FTP labels all begin with Ftp in both the element and the property name, so
                ' for this run the two names match after the Upload prefix is dropped.
                UploadFtpServer = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/FtpServer").InnerText.Trim()
                UploadFtpHostName = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/FtpHostName").InnerText.Trim()
                UploadFtpHostNameTip = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/FtpHostNameTip").InnerText.Trim()
                ' The port label is text only; no port value is read from the language file.
                UploadFtpPort = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/FtpPort").InnerText.Trim()
                UploadFtpPortTip = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/FtpPortTip").InnerText.Trim()
                UploadFtpUserName = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/FtpUserName").InnerText.Trim()
                UploadFtpUserNameTip = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/FtpUserNameTip").InnerText.Trim()
                UploadFtpPasswordTip = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/FtpPasswordTip").InnerText.Trim()
                UploadFtpRemoteDir = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/FtpRemoteDir").InnerText.Trim()
                UploadFtpRemoteDirTip = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/FtpRemoteDirTip").InnerText.Trim()
                UploadHostNotBlank = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/HostNotBlank").InnerText.Trim()
                UploadPasswordNeed = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/PasswordNeed").InnerText.Trim()
                UploadVideoInfo = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/VideoInfo").InnerText.Trim()
                ' Here "File" is only an element name inside the XPath string. It has nothing to
                ' do with the System.IO.File class used for the existence check above.
                UploadFile = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/File").InnerText.Trim()
                ' Upload/Title and Upload/OptionalTitle, read below, are separate elements even
                ' though both English defaults are "Title".
                UploadTitle = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/Title").InnerText.Trim()
                UploadDesc = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/Desc").InnerText.Trim()
                UploadTags = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/Tags").InnerText.Trim()
                UploadTagsTip = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/TagsTip").InnerText.Trim()
                UploadCategory = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/Category").InnerText.Trim()
                ' Public and Private are labels only; no visibility setting is read or changed
                ' here.
                UploadPublic = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/Public").InnerText.Trim()
                UploadPrivate = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/Private").InnerText.Trim()
                UploadSuccessful = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/Successful").InnerText.Trim()
                UploadFailed = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/Failed").InnerText.Trim()
                UploadWaiting = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/Waiting").InnerText.Trim()
                UploadUploading = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/Uploading").InnerText.Trim()
                UploadCheckNetwork = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/CheckNetwork").InnerText.Trim()
                UploadPermissionDenied = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/PermissionDenied").InnerText.Trim()
                ' AuthFailed closes the video-upload texts; the image-upload texts follow from the
                ' same parent.
                UploadAuthFailed = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/AuthFailed").InnerText.Trim()
                ' The image-upload and sharing texts share the /Zenvitor/Upload parent with the
                ' video upload texts above.
                UploadImageTitle = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/ImageTitle").InnerText.Trim()
                UploadImageSecurityTips = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/ImageSecurityTips").InnerText.Trim()
                UploadOptional = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/Optional").InnerText.Trim()
                UploadOptionalTitle = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/OptionalTitle").InnerText.Trim()
                ' OptionalPassword and Password above are separate elements, so a file may word
                ' the two password labels differently.
                UploadOptionalPassword = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/OptionalPassword").InnerText.Trim()
                UploadTitleTips = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/TitleTips").InnerText.Trim()
                ' The element name is PassswordTips, with three s's, the same as the property. A
                ' file that spells it with two is not matched, and the load stops here.
                UploadPassswordTips = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/PassswordTips").InnerText.Trim()
                UploadShareOn = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/ShareOn").InnerText.Trim()
                UploadYouTubeFileHelp = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/YouTubeFileHelp").InnerText.Trim()
                UploadNotYouTubeSupported = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/NotYouTubeSupported").InnerText.Trim()
                ' After this last assignment every property holds the new file's text. Only then
                ' does control leave the If and reach the event, so handlers never see a
                ' half-loaded language from a successful load.
                UploadContinueUploading = objXmlDoc.SelectSingleNode("/Zenvitor/Upload/ContinueUploading").InnerText.Trim()
			End If
			' Outside the If, so it runs for a missing file too. It is inside the Try, so it is
			' skipped when loading throws. An exception thrown by a handler is caught below as
			' well.
			RaiseEvent LanguageChanged()
		Catch Ex As Exception
			' Shows the full exception text, call stack included, and swallows the error, so the
			' caller cannot tell whether the load succeeded.
			MsgBox(Ex.ToString(), MsgBoxStyle.Critical, "Error")
		End Try
	End Sub
	#End Region

    #Region "Comm"
	''' <summary>
	''' English defaults, shown until a language file loads. After a load nothing restores them,
	''' because the class keeps no copy of these values.
	''' </summary>
	Public Shared Property commRegion() As String = "Region"
	''' <summary>
	''' Each auto-implemented shared property gets its default once, when the class's shared state
	''' is first set up. Its setter is public, so code outside ChangeLanguage can assign it too.
	''' </summary>
	Public Shared Property commRegionFullScreen() As String = "Full Screen"
	''' <summary>
	''' ChangeLanguage assigns these properties one at a time without a lock. Code reading them on
	''' another thread during a load can see some texts old and some new.
	''' </summary>
	Public Shared Property commOptions() As String = "Options"
    Public Shared Property commHelp() As String = "Help"
    Public Shared Property commOnlineSupport() As String = "Online Support"
    Public Shared Property commPurchase() As String = "Purchase"
    ''' <summary>
    ''' The property is named Updates, but its English default reads "Check for Updates". The
    ''' element read for it is Comm/Updates.
    ''' </summary>
    Public Shared Property commUpdates() As String = "Check for Updates"
    Public Shared Property commAbout() As String = "About"
	Public Shared Property commLanguage() As String = "Language"
	Public Shared Property commTools() As String = "Tools"
	Public Shared Property commExit() As String = "Exit"
	''' <summary>
	''' Changing a default here affects only runs in which no language file loads, or the element
	''' holding this text is never reached.
	''' </summary>
	Public Shared Property commUserGuide() As String = "User guide"
	Public Shared Property commRegister() As String = "Register"
	Public Shared Property commForum() As String = "Forum"
	Public Shared Property commSupport() As String = "Support"

	''' <summary>
	''' This Comm label is independent of the two Screenshot texts further down, which come from a
	''' Screenshot element of their own.
	''' </summary>
	Public Shared Property commScreenshot() As String = "Screenshot"
	Public Shared Property commReady() As String = "Ready"
	Public Shared Property commDefault() As String = "Default"
	Public Shared Property commWidth() As String = "Width"
	Public Shared Property commHeight() As String = "Height"
	Public Shared Property commDontShowAgain() As String = "Don't show this again"
	''' <summary>
	''' The default ends with a colon; any text that follows it is not part of this property.
	''' </summary>
	Public Shared Property commHotkeyRegisterError() As String = "Hot key is already registered by other application:"
	Public Shared Property commHotkeyChangeAsk() As String = "Do you want to change another hotkey now?"
	''' <summary>
	''' The [#AppName#] marker is returned as written; nothing in this class replaces it. A
	''' translated text keeps it only if the file repeats the marker exactly.
	''' </summary>
	Public Shared Property commOpenMainWindow() As String = "Open [#AppName#]"
    Public Shared Property commResetWarnings() As String = "All dialog warnings have been reset!"
	''' <summary>
	''' The close-action title and its two choices are three separate texts. This class does not
	''' store which choice is active.
	''' </summary>
	Public Shared Property commCloseActionTitle() As String = "Close button action"
	Public Shared Property commCloseActionMinimizeToSystemTray() As String = "Minimize to system tray"
	Public Shared Property commCloseActionExitProgram() As String = "Exit program"
	''' <summary>
	''' Contains the same [#AppName#] marker as the text above.
	''' </summary>
	Public Shared Property commIsStillRunning() As String = "The [#AppName#] is still running..."
	''' <summary>
	''' The default text speaks of saving an image, although the property name is spelled
	''' FaildSaveFile.
	''' </summary>
	Public Shared Property commFaildSaveFile() As String = "Failed to save image to file"
	Public Shared Property commFaildCopyToClipboard() As String = "Failed to copy image to clipboard"
	Public Shared Property commCaptureImageTips() As String = "Click and drag for a region"
	Public Shared Property commFaildPrintImage() As String = "Failed to print image"
	Public Shared Property commConfirm() As String = "Confirm"
	Public Shared Property commError() As String = "Error"
	Public Shared Property commCustom() As String = "Custom"
	''' <summary>
	''' commSelectRegion and SchedulerTaskSelectRegion share the English default "Select region" but
	''' are read from different elements, so changing one never changes the other.
	''' </summary>
	Public Shared Property commSelectRegion() As String = "Select region"
	Public Shared Property commStatus() As String = "Status"

	''' <summary>
	''' Button defaults carry no access-key markers. Each string is returned exactly as written.
	''' </summary>
	Public Shared Property btnClose() As String = "Close"
	Public Shared Property btnOK() As String = "OK"
	Public Shared Property btnCancel() As String = "Cancel"
	Public Shared Property btnRegister() As String = "Register"
	''' <summary>
	''' The default reads "Buy Now" while the property and element are named OrderNow. Only the
	''' element name must match the file.
	''' </summary>
	Public Shared Property btnOrderNow() As String = "Buy Now"
	Public Shared Property btnCopyToClipboard() As String = "Copy to clipboard"
	Public Shared Property btnSaveAs() As String = "Save as..."
	Public Shared Property btnYes() As String = "Yes"
	Public Shared Property btnNo() As String = "No"
	''' <summary>
	''' btnEvaluate holds only a label; this class keeps no trial state.
	''' </summary>
	Public Shared Property btnEvaluate() As String = "Evaluate"
	Public Shared Property btnResetWarnings() As String = "Reset dialog warnings"
	Public Shared Property btnSave() As String = "Save"
	Public Shared Property btnEdit() As String = "Edit"
	Public Shared Property btnUpload() As String = "Upload"
	Public Shared Property btnShare() As String = "Share"
    ''' <summary>
    ''' The default "Minimize to tray" is shorter than commCloseActionMinimizeToSystemTray, a
    ''' separate property with its own element.
    ''' </summary>
    Public Shared Property btnMinimizetray() As String = "Minimize to tray"
	Public Shared Property btnOpenFolder() As String = "Open folder"
	Public Shared Property btnSelectAll() As String = "Select all"
	Public Shared Property btnDeselectAll() As String = "Deselect all"
	Public Shared Property btnReCapture() As String = "Re-Capture"
	Public Shared Property btnSendEmail() As String = "Send Email"
	Public Shared Property btnPrint() As String = "Print"

	''' <summary>
	''' General and Advanced are the two option headings; each is read from its own element under
	''' Options.
	''' </summary>
	Public Shared Property OptionsGeneral() As String = "General"
	Public Shared Property OptionsAutoStart() As String = "Run the program when Windows starts"
	Public Shared Property OptionsConfirmQuit() As String = "Remind me when the program closes"
	''' <summary>
	''' OptionsHideInterface and ScreenshotHideInterface start with different English defaults and
	''' load from different parents, so they remain independent texts.
	''' </summary>
	Public Shared Property OptionsHideInterface() As String = "Hide interface in capture"
	Public Shared Property OptionsIncludeCursor() As String = "Include cursor in capture"
	Public Shared Property OptionsHotkeyEnable() As String = "Enable keyboard shortcuts"
	''' <summary>
	''' The default says "Shortcut for Screenshot", while the three recording hotkey labels below
	''' name only the action.
	''' </summary>
	Public Shared Property OptionsHotkeyScreenshot() As String = "Shortcut for Screenshot"
	Public Shared Property OptionsHotkeyStartRecording() As String = "Start recording"
	Public Shared Property OptionsHotkeyStopRecording() As String = "Stop recording"
	Public Shared Property OptionsHotkeyPauseRecording() As String = "Pause/Resume recording"
	Public Shared Property OptionsHotkeyShowRecToolbar() As String = "Show/Hide recording toolbar"
	Public Shared Property OptionsDefaultOutputDir() As String = "Default output directory:"
	Public Shared Property OptionsChooseOutputFolder() As String = "Choose the output folder"
	Public Shared Property OptionsRecording() As String = "Recording"
	Public Shared Property OptionsRecordOnStart() As String = "Record automatically when the program starts"
	Public Shared Property OptionsShowCountdown() As String = "Show countdown before recording"
	Public Shared Property OptionsBeep() As String = "Beep on Start/Stop recording"
    Public Shared Property OptionsShowBoundary() As String = "Show recording boundary"
	Public Shared Property OptionsShowToolbar() As String = "Show recording toolbar"
	''' <summary>
	''' The default ends with a colon, like the other field labels in this group.
	''' </summary>
	Public Shared Property OptionsVideoFormat() As String = "Video format:"
	Public Shared Property OptionsOptimizeVideo() As String = "Optimize video"
	Public Shared Property OptionsDisableScreenSaver() As String = "Disable screen saver"
	Public Shared Property OptionsHideDesktopIcons() As String = "Hide desktop icons"
	Public Shared Property OptionsHideTaskbar() As String = "Auto hide the taskbar"

	Public Shared Property OptionsAdvanced() As String = "Advanced"
	Public Shared Property OptionsMouseStyleSettings() As String = "Mouse style settings"
	Public Shared Property OptionsAudioInputSettings() As String = "Audio input settings"
	Public Shared Property OptionsAdvVideoSettings() As String = "Advanced video settings"

    ''' <summary>
    ''' OptionsSystemSound ends with a colon while RecordSystemSound does not. They are independent
    ''' texts.
    ''' </summary>
    Public Shared Property OptionsSystemSound() As String = "System sound:"
	Public Shared Property OptionsMicrophone() As String = "Microphone:"
	Public Shared Property OptionsAudioQuality() As String = "Audio quality:"
	Public Shared Property OptionsOpenSoundDialog() As String = "Open the sound dialog"

	''' <summary>
	''' OptionsFormat has no colon, while Codec, Bitrate and FrameRate do. Each default is kept
	''' exactly as written.
	''' </summary>
	Public Shared Property OptionsFormat() As String = "Format"
	Public Shared Property OptionsCodec() As String = "Codec:"
	Public Shared Property OptionsBitrate() As String = "Bitrate:"
	Public Shared Property OptionsFrameRate() As String = "Frame rate:"

	''' <summary>
	''' The accessible-mode label is text only; no mode is switched by reading or assigning it.
	''' </summary>
	Public Shared Property OptionsAccessibleMode() As String = "Enable accessible mode"
	Public Shared Property OptionsAnimateMouseButtons() As String = "Animate mouse buttons"
	Public Shared Property OptionsAnimateMouseClicks() As String = "Animate mouse clicks"
	Public Shared Property OptionsLeftMouseClickColor() As String = "Left click animation color:"
	Public Shared Property OptionsRightMouseClickColor() As String = "Right click animation color:"
	Public Shared Property OptionsShowMouseHotspot() As String = "Show mouse hot spot"
	Public Shared Property OptionsMouseHotspotColor() As String = "Mouse hot spot color:"
	Public Shared Property OptionsMouseHotspotSize() As String = "Mouse hot spot size:"

	''' <summary>
	''' ChooseTempFolder and ChooseOutputFolder are separate labels, so the two folder prompts may
	''' be worded differently.
	''' </summary>
	Public Shared Property OptionsChooseTempFolder() As String = "Choose the temp folder"
	Public Shared Property OptionsTempFiles() As String = "Temp files"
	Public Shared Property OptionsDeleteTempFile() As String = "Delete temp files when recording finished"
	Public Shared Property OptionsTempDir() As String = "Temp direcotry:"

    ''' <summary>
    ''' The editor defaults are indented differently from their neighbours; the indentation has no
    ''' effect on the values.
    ''' </summary>
    Public Shared Property editorRectangle() As String = "Rectangle"
    Public Shared Property editorEllipse() As String = "Ellipse"
    Public Shared Property editorArrow() As String = "Arrow"
    Public Shared Property editorCurveArrow() As String = "Curved arrow"
    Public Shared Property editorPencil() As String = "Pencil"
    Public Shared Property editorHighLight() As String = "Highlight"
    ''' <summary>
    ''' The default reads "Write Text", while the element that replaces it is named Text.
    ''' </summary>
    Public Shared Property editorText() As String = "Write Text"
    Public Shared Property editorUndo() As String = "Undo"
    Public Shared Property editorClear() As String = "Clear"
    Public Shared Property editorLine() As String = "Line"
    ''' <summary>
    ''' The three thickness defaults are single words; the elements that replace them are Thin,
    ''' Medium and Thick, without "Line".
    ''' </summary>
    Public Shared Property editorLineThin() As String = "Thin"
    Public Shared Property editorLineMedium() As String = "Medium"
    Public Shared Property editorLineThick() As String = "Thick"
    Public Shared Property editorBlur() As String = "Blur"
    Public Shared Property editorBlurPixelate() As String = "Pixelate"
    Public Shared Property editorBlurSmooth() As String = "Smooth"

	''' <summary>
	''' Register defaults are shown until a file loads. None of them reflects a real registration
	''' state stored in this class.
	''' </summary>
	Public Shared Property regTrialVersion() As String = "This is a trial version"
	''' <summary>
	''' This is the longest default. A translated text of any length is accepted, since nothing here
	''' limits size.
	''' </summary>
	Public Shared Property regTips() As String = "After registration, the program enables you to fully employ all its functions, keep you informed about upgrades as well as new information of our products."
	Public Shared Property regNote() As String = "Note: E-mail address is case-sensitive."
	''' <summary>
	''' The default ends with a colon, as does regLicenseCode below.
	''' </summary>
	Public Shared Property regEmailAddress() As String = "Email Address:"
	Public Shared Property regLicenseCode() As String = "License Code:"
	Public Shared Property regThankYou() As String = "Thank you for your register"
	Public Shared Property regRegistredFor() As String = "Registred for [#email@email.com#]"
	''' <summary>
	''' The text is a message only; no license check happens in this class.
	''' </summary>
	Public Shared Property regInvalidLicense() As String = "The license code is invalid, or does not match this version!"
	''' <summary>
	''' [#NewLine#] is a literal marker, not a line break; this class does not turn it into one.
	''' </summary>
	Public Shared Property regInvalidEmail() As String = "Invalid Email address![#NewLine#]Please make sure you enter a correct E-mail address."
	''' <summary>
	''' regChangeLicense is read from the ChangeLicense element and has no other connection to the
	''' texts around it.
	''' </summary>
	Public Shared Property regChangeLicense() As String = "Change license"
	Public Shared Property regTechnicalSupport() As String = "Technical support:"

	''' <summary>
	''' This heading and the three Limits texts below are separate properties. A translation may
	''' change any one without the others.
	''' </summary>
	Public Shared Property regTrialVersionReminder() As String = "Trial version reminder"
	Public Shared Property regTrialVersionLimits() As String = "Limitations of trial version"
	''' <summary>
	''' The watermark text is display only; nothing in this class adds or removes a watermark.
	''' </summary>
	Public Shared Property regTrialVersionLimits1() As String = "All recorded videos will have a watermark."
	''' <summary>
	''' Display text only; the figure in it is not tied to any value in this class.
	''' </summary>
	Public Shared Property regTrialVersionLimits2() As String = "You are limited to recording 3 minutes per video."
	''' <summary>
	''' The property named regRegistredVersionBenefits holds the purchase prompt, and the numbered
	''' properties below hold the individual points.
	''' </summary>
	Public Shared Property regRegistredVersionBenefits() As String = "Purchase now and get these benefits:"
	Public Shared Property regRegistredBenefitsGot() As String = "You have got these benefits:"
	Public Shared Property regRegistredVersionBenefits1() As String = "You will not see reminders any more."
	Public Shared Property regRegistredVersionBenefits2() As String = "All trial version limitations will be removed."
	Public Shared Property regRegistredVersionBenefits3() As String = "Free updates within the same major version."
	Public Shared Property regRegistredVersionBenefits4() As String = "Free lifetime technical support via e-mail."
	''' <summary>
	''' Display text only; no rule in this class depends on the number in it.
	''' </summary>
	Public Shared Property regRegistredVersionBenefits5() As String = "30-day money back guarantee"
	''' <summary>
	''' The [#Days#] marker is left in place for the caller to replace.
	''' </summary>
	Public Shared Property regTrialDaysLeft() As String = "Trial version will expire after [#Days#] day(s)"
	''' <summary>
	''' TrialExpired has no marker and is returned unchanged.
	''' </summary>
	Public Shared Property regTrialExpired() As String = "Trial version expired"

	''' <summary>
	''' updateLatestVersion is the only text from its group and carries no version number.
	''' </summary>
	Public Shared Property updateLatestVersion() As String = "You are using the latest version!"

    ''' <summary>
    ''' The Scheduler defaults are indented differently from the Comm group; the indentation does
    ''' not affect the values.
    ''' </summary>
    Public Shared Property SchedulerTaskTitle() As String = "Scheduler task"
    Public Shared Property SchedulerTaskCreateTask() As String = "Create task"
    Public Shared Property SchedulerTaskTaskList() As String = "Task list"
    Public Shared Property SchedulerTaskTaskName() As String = "Task name"
    Public Shared Property SchedulerTaskTrigger() As String = "Trigger"
    Public Shared Property SchedulerTaskDaily() As String = "Daily"
    Public Shared Property SchedulerTaskWeekly() As String = "Weekly..."
    Public Shared Property SchedulerTaskStartTime() As String = "Start time"
    Public Shared Property SchedulerTaskDuration() As String = "Duration"
    Public Shared Property SchedulerTaskRepeatRec() As String = "Repeat recording"
    Public Shared Property SchedulerTaskStopManually() As String = "Stop manually"
    Public Shared Property SchedulerTaskRepeatTimes() As String = "Repeat times"
    Public Shared Property SchedulerTaskStopTime() As String = "Stop time"
    ''' <summary>
    ''' SchedulerTaskStop and RecordStop share the default "Stop" but are separate properties loaded
    ''' from separate elements.
    ''' </summary>
    Public Shared Property SchedulerTaskStop() As String = "Stop"
    Public Shared Property SchedulerTaskDelete() As String = "Delete"
    Public Shared Property SchedulerTaskAction() As String = "Action"
    Public Shared Property SchedulerTaskRecFullscreen() As String = "Record full screen"
    Public Shared Property SchedulerTaskRecRegion() As String = "Record custom region"
    Public Shared Property SchedulerTaskSelectRegion() As String = "Select region"
    Public Shared Property SchedulerTaskRecOnlyAudio() As String = "Record only audio"
    Public Shared Property SchedulerTaskShutdown() As String = "Shutdown"
    Public Shared Property SchedulerTaskShutdownAfterFinish() As String = "Shutdown after task finished"
    ''' <summary>
    ''' SchedulerTaskCreate ("Create") and SchedulerTaskCreateTask ("Create task") are distinct
    ''' texts from distinct elements.
    ''' </summary>
    Public Shared Property SchedulerTaskCreate() As String = "Create"
    Public Shared Property SchedulerTaskSunday() As String = "Sunday"
    Public Shared Property SchedulerTaskMonday() As String = "Monday"
    Public Shared Property SchedulerTaskTuesday() As String = "Tuesday"
    Public Shared Property SchedulerTaskWednesday() As String = "Wednesday"
    Public Shared Property SchedulerTaskThursday() As String = "Thursday"
    Public Shared Property SchedulerTaskFriday() As String = "Friday"
    ''' <summary>
    ''' The lower-case "t" in this name is only spelling; Visual Basic resolves
    ''' SchedulerTaskSaturday to this same property.
    ''' </summary>
    Public Shared Property SchedulertaskSaturday() As String = "Saturday"
    Public Shared Property SchedulerTaskTaskNameWarn() As String = "Task name should not be blank or same with an existing task"
    Public Shared Property SchedulerTaskStartTimeWarn() As String = "The start time should be greater than now"
    ''' <summary>
    ''' The figure in the default is part of the text only; no interval is checked here.
    ''' </summary>
    Public Shared Property SchedulerTaskIntervalWarn() As String = "Capture interval should be 1 second at least"
    Public Shared Property SchedulerTaskStopTimeWarn() As String = "Stop time should be greater than start time"
    ''' <summary>
    ''' RegionWarn, like the other Warn texts, is a message; this class performs none of the checks.
    ''' </summary>
    Public Shared Property SchedulerTaskRegionWarn() As String = "Custom region should not be empty"
    ''' <summary>
    ''' The [#time#] marker is returned unchanged; the same marker appears in the countdown text
    ''' below.
    ''' </summary>
    Public Shared Property SchedulerTaskDailyTime() As String = "At [#time#] everyday"
    Public Shared Property SchedulerTaskWaiting() As String = "Waiting"
    Public Shared Property SchedulerTaskRunning() As String = "Running"
    Public Shared Property SchedulerTaskStopped() As String = "Stopped"
    Public Shared Property SchedulerTaskNoScheduleTask() As String = "No schedule task"
    ''' <summary>
    ''' The [#time#] marker in this default is the same one used by SchedulerTaskDailyTime above.
    ''' </summary>
    Public Shared Property SchedulerTaskClosestTaskCountdown() As String = "The closest schedule task remains [#time#]"

    ''' <summary>
    ''' ScreenshotHideInterface and ScreenshotIncludeCursor are the only texts in their group.
    ''' </summary>
    Public Shared Property ScreenshotHideInterface() As String = "Hide me when screenshot"
	Public Shared Property ScreenshotIncludeCursor() As String = "Capture mouse cursor"

	''' <summary>
	''' RecordRecord is read from Record/Record, the child element of the same name.
	''' </summary>
	Public Shared Property RecordRecord() As String = "Record"
	Public Shared Property RecordStart() As String = "Start"
	Public Shared Property RecordPause() As String = "Pause"
	Public Shared Property RecordResume() As String = "Resume"
	''' <summary>
	''' The default "Stop" equals SchedulerTaskStop's; the two properties still load from different
	''' elements.
	''' </summary>
	Public Shared Property RecordStop() As String = "Stop"
	Public Shared Property RecordShowToolbar() As String = "Show toolbar"
	Public Shared Property RecordAudioInput() As String = "Audio input"
	Public Shared Property RecordAroundMouse() As String = "Around mouse"
	Public Shared Property RecordWebCamera() As String = "Web camera"
	Public Shared Property RecordOnlyAudio() As String = "Only audio"
	Public Shared Property RecordNone() As String = "None"
	Public Shared Property RecordSystemSound() As String = "System sound"
	Public Shared Property RecordMicrophone() As String = "Microphone"
	Public Shared Property RecordSysSoundAndMicrophone() As String = "System sound and microphone"
	Public Shared Property RecordViewLogs() As String = "View logs"
	Public Shared Property RecordProcessing() As String = "Processing"
	Public Shared Property RecordFileName() As String = "File name"
	Public Shared Property RecordSize() As String = "Size"
	''' <summary>
	''' RecordDuration and SchedulerTaskDuration share the default "Duration" but load
	''' independently.
	''' </summary>
	Public Shared Property RecordDuration() As String = "Duration"
	Public Shared Property RecordDelete() As String = "Delete"
	Public Shared Property RecordRemove() As String = "Remove"
	Public Shared Property RecordRename() As String = "Rename"
	Public Shared Property RecordPlay() As String = "Play"
	Public Shared Property RecordConvert() As String = "Convert"
	Public Shared Property RecordVideoEdit() As String = "Video edit"
	''' <summary>
	''' RemoveTip and DeleteTip are two questions for two actions; each is its own element and
	''' property.
	''' </summary>
	Public Shared Property RecordRemoveTip() As String = "Are you sure to remove the selected file(s) from the list?"
	Public Shared Property RecordDeleteTip() As String = "Are you sure to delete the selected file(s)?"
	Public Shared Property RecordFileNotFound() As String = "The specified file can not be found:"
	Public Shared Property RecordFileNameExist() As String = "There is already a file with the same name in the directory:"
	''' <summary>
	''' The three quality levels default to High, Standard and Low, one property each; no numeric
	''' value is attached.
	''' </summary>
	Public Shared Property RecordAudioQualityHigh() As String = "High"
	Public Shared Property RecordAudioQualityStandard() As String = "Standard"
	Public Shared Property RecordAudioQualityLow() As String = "Low"
	''' <summary>
	''' The default ends in "...", as the file's text may too; nothing here trims or adds those
	''' dots.
	''' </summary>
	Public Shared Property RecordRecording() As String = "Recording..."
	Public Shared Property RecordPaused() As String = "Paused"
	Public Shared Property RecordVolume() As String = "Volume"
    ''' <summary>
    ''' The camera texts are indented differently from their neighbours; the indentation does not
    ''' affect the values.
    ''' </summary>
    Public Shared Property RecordConnectCameraTip() As String = "Please connect a Webcam and try again."
    Public Shared Property RecordSelectCamera() As String = "Select a webcam"
    Public Shared Property RecordOutputResolution() As String = "Output resolution"
    Public Shared Property RecordComponentsError() As String = "Recording components error, fix it now?"
    Public Shared Property RecordFixSucceed() As String = "The problem is fixed successfully!"
    ''' <summary>
    ''' RecordFixFail is the last Record default; the Upload defaults follow.
    ''' </summary>
    Public Shared Property RecordFixFail() As String = "Failed to fix the problem, please try to reinstall the program."

	''' <summary>
	''' ToYouTube and ToFTP supply these two labels; the rest of the Upload group follows the same
	''' pattern of element name without the prefix.
	''' </summary>
	Public Shared Property UploadToYouTube() As String = "To YouTube"
	Public Shared Property UploadToFTP() As String = "To FTP"
	Public Shared Property UploadSettings() As String = "Upload settings"
	''' <summary>
	''' The service name inside this default is only text; no address is built from it here.
	''' </summary>
	Public Shared Property UploadOnYouTubeCom() As String = "Upload on youtube.com"
	Public Shared Property UploadLogin() As String = "Login"
	Public Shared Property UploadYouTubeUserName() As String = "User name(Email):"
	Public Shared Property UploadUserNameNotBlank() As String = "User name should not be blank"
	Public Shared Property UploadPassword() As String = "Password:"
	''' <summary>
	''' The default writes "Should" with a capital letter, and it is returned exactly as written.
	''' </summary>
	Public Shared Property UploadPasswordNotBlank() As String = "Password Should not be blank"
	''' <summary>
	''' A doubled quote inside a Visual Basic string is one quote character, so the text shows
	''' "Access for less secure apps" in quotes.
	''' </summary>
	Public Shared Property UploadYouTubeLoginNote() As String = "Note: You need to Enable ""Access for less secure apps"" for uploading videos to YouTube."
	''' <summary>
	''' This label describes an option; no upload behaviour is set by this property.
	''' </summary>
	Public Shared Property UploadOpenWeb() As String = "Open the video page when upload completes"
	Public Shared Property UploadSetVideoInfo() As String = "Set video info before upload"
	Public Shared Property UploadFtpServer() As String = "FTP server"
	Public Shared Property UploadFtpHostName() As String = "Host name:"
	''' <summary>
	''' The tip is display text only; no host name is checked here.
	''' </summary>
	Public Shared Property UploadFtpHostNameTip() As String = "Name or IP address of the FTP server"
	Public Shared Property UploadFtpPort() As String = "Port:"
	''' <summary>
	''' Display text only; the port number here sets nothing.
	''' </summary>
	Public Shared Property UploadFtpPortTip() As String = "Default port 21 will be used if left blank"
	Public Shared Property UploadFtpUserName() As String = "User name:"
	''' <summary>
	''' Display text only; no user name is filled in by this property.
	''' </summary>
	Public Shared Property UploadFtpUserNameTip() As String = "Anonymous User will be used if left blank"
	Public Shared Property UploadFtpPasswordTip() As String = "Password of the user, leave it blank for Anonymous User"
	Public Shared Property UploadFtpRemoteDir() As String = "Remote directory:"
	Public Shared Property UploadFtpRemoteDirTip() As String = "Root directory will be set if left blank"
	Public Shared Property UploadHostNotBlank() As String = "Host name should not be blank"
	''' <summary>
	''' The message is returned as text; whether a password is required is not decided here.
	''' </summary>
	Public Shared Property UploadPasswordNeed() As String = "Password must be specified for non-anonymous user"
	Public Shared Property UploadVideoInfo() As String = "Video info"
	Public Shared Property UploadFile() As String = "File"
	''' <summary>
	''' UploadTitle and UploadOptionalTitle both default to "Title" but load from Title and
	''' OptionalTitle, so they can differ after a load.
	''' </summary>
	Public Shared Property UploadTitle() As String = "Title"
	Public Shared Property UploadDesc() As String = "Description"
	Public Shared Property UploadTags() As String = "Tags"
	''' <summary>
	''' Doubled quotes stand for one quote, so the stored text is: Separate tags by ","
	''' </summary>
	Public Shared Property UploadTagsTip() As String = "Separate tags by "","""
	Public Shared Property UploadCategory() As String = "Category:"
	Public Shared Property UploadPublic() As String = "Public"
	Public Shared Property UploadPrivate() As String = "Private"
	''' <summary>
	''' Successful and Failed are separate status texts; which one applies is not recorded here.
	''' </summary>
	Public Shared Property UploadSuccessful() As String = "Uploading successful"
	Public Shared Property UploadFailed() As String = "Uploading failed"
	Public Shared Property UploadWaiting() As String = "Waiting for uploading"
	Public Shared Property UploadUploading() As String = "Uploading"
	Public Shared Property UploadCheckNetwork() As String = "Please check the network connection with the server"
	Public Shared Property UploadPermissionDenied() As String = "Permission denied"
	Public Shared Property UploadAuthFailed() As String = "Authentication failed"

	''' <summary>
	''' [#Website#] stays in the text for the caller to replace.
	''' </summary>
	Public Shared Property UploadImageTitle() As String = "Upload to [#Website#]"
	''' <summary>
	''' The default is a display string only; this class makes no check behind it.
	''' </summary>
	Public Shared Property UploadImageSecurityTips() As String = "Your files are 100% safe with security protection"
	Public Shared Property UploadOptional() As String = "Optional"
	''' <summary>
	''' Shares the default "Title" with UploadTitle but is replaced from the OptionalTitle element.
	''' </summary>
	Public Shared Property UploadOptionalTitle() As String = "Title"
	Public Shared Property UploadOptionalPassword() As String = "Password"
	Public Shared Property UploadTitleTips() As String = "You may set a name for this image"
	Public Shared Property UploadPassswordTips() As String = "Require visitors to enter password to view your image"
	''' <summary>
	''' [#Twitter#] is a marker like the others and is not replaced here.
	''' </summary>
	Public Shared Property UploadShareOn() As String = "Share to [#Twitter#]"

    ''' <summary>
    ''' The default ends with "..." and has no marker, so it is returned unchanged.
    ''' </summary>
    Public Shared Property UploadYouTubeFileHelp() As String = "The file you uploaded contains only audio and no video. Click to learn more help..."
	Public Shared Property UploadNotYouTubeSupported() As String = "The file uploading might not be supported by YouTube:"
	''' <summary>
	''' UploadContinueUploading is the last text, both here and in ChangeLanguage's reading order.
	''' </summary>
	Public Shared Property UploadContinueUploading() As String = "Continue uploading?"
	#End Region
End Class
