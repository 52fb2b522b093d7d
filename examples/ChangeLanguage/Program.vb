' Picks a language by name, as the recorder's language menu does, switches every text to it and
' prints a few of them.
Module Program
	Sub Main(ByVal args As String())
		Dim name As String = If(args.Length > 0, args(0), "English")
		Dim code As String = Lang.getLangCode(name)
		Console.WriteLine("Code: " & code)
		Console.WriteLine("Name: " & Lang.getLangName(code))
		AddHandler Lang.LanguageChanged, Sub() Console.WriteLine("LanguageChanged: the texts are reloaded")
		Lang.ChangeLanguage(code)
		Console.WriteLine("commRegion: " & Lang.commRegion)
		Console.WriteLine("btnOK: " & Lang.btnOK)
		Console.WriteLine("OptionsGeneral: " & Lang.OptionsGeneral)
		Console.WriteLine("RecordStart: " & Lang.RecordStart)
		Console.WriteLine("UploadToFTP: " & Lang.UploadToFTP)
	End Sub
End Module
