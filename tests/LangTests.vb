' Every test that changes Lang's shared texts stands in this one class, so that xunit runs them
' one after another.
Public Class LangTests
	' The English defaults, read before any test of this class loads a file.
	Private Shared ReadOnly Defaults As Dictionary(Of String, String) = Texts()

	Private Shared Function Texts() As Dictionary(Of String, String)
		Return GetType(Lang).GetProperties().ToDictionary(Function(p) p.Name, Function(p) CStr(p.GetValue(Nothing)))
	End Function

	' Counts LanguageChanged while it calls ChangeLanguage from the given folder, then puts the
	' folder back.
	Private Shared Function ChangeLanguageFrom(directory As String, code As String) As Integer
		Dim raised As Integer = 0
		Dim handler As Lang.LanguageChangedEventHandler = Sub() raised += 1
		Dim shipped As String = LanguageInfo.LanguageDirectory
		AddHandler Lang.LanguageChanged, handler
		Try
			LanguageInfo.LanguageDirectory = directory
			Lang.ChangeLanguage(code)
		Finally
			LanguageInfo.LanguageDirectory = shipped
			RemoveHandler Lang.LanguageChanged, handler
		End Try
		Return raised
	End Function

	' A folder beside the tests holding xx.xml: the shipped en.xml with "xx " before every text.
	Private Shared Function OtherLanguageFolder() As String
		Dim folder As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "xx")
		IO.Directory.CreateDirectory(folder)
		Dim file As XDocument = XDocument.Load(IO.Path.Combine(LanguageInfo.LanguageDirectory, "en.xml"))
		For Each text As XElement In file.Descendants().Where(Function(e) Not e.HasElements)
			text.Value = "xx " & text.Value
		Next
		file.Save(IO.Path.Combine(folder, "xx.xml"))
		Return folder
	End Function

	<Fact>
	Public Sub GetLangCode_GivesTheListedCode_AndEnForAnyOtherName()
		Assert.Equal("de", Lang.getLangCode("German"))
		Assert.Equal("en", Lang.getLangCode("Klingon"))
		Assert.Equal("en", Lang.getLangCode("English"))
		Assert.Equal("en", Lang.getLangCode(Nothing))
	End Sub

	<Fact>
	Public Sub GetLangName_GivesTheName_AndEnglishForAnUnknownCode()
		Assert.Equal("German", Lang.getLangName("de"))
		Assert.Equal("English", Lang.getLangName("xx"))
	End Sub

	<Fact>
	Public Sub ChangeLanguage_WithAFile_LoadsEveryTextAndRaisesTheEventOnce()
		Assert.Equal(1, ChangeLanguageFrom(OtherLanguageFolder(), "xx"))
		For Each loaded In Texts()
			Assert.Equal("xx " & Defaults(loaded.Key), loaded.Value)
		Next
	End Sub

	<Fact>
	Public Sub ChangeLanguage_WithNoFile_KeepsTheTextsAndStillRaisesTheEvent()
		Dim before As Dictionary(Of String, String) = Texts()
		Assert.Equal(1, ChangeLanguageFrom(AppDomain.CurrentDomain.BaseDirectory, "zz"))
		Assert.Equal(before, Texts())
	End Sub

	<Fact>
	Public Sub ChangeLanguage_ToTheShippedEnglish_RestoresEveryDefault()
		ChangeLanguageFrom(OtherLanguageFolder(), "xx")
		Assert.Equal("xx " & Defaults("btnOK"), Lang.btnOK)
		Assert.Equal(1, ChangeLanguageFrom(LanguageInfo.LanguageDirectory, "en"))
		Assert.Equal(Defaults, Texts())
	End Sub
End Class
