''' <summary>
''' Where Lang.ChangeLanguage looks for its language files. The program that uses the library may
''' point it elsewhere; Lang adds the "\" and the file name itself.
''' </summary>
Public Class LanguageInfo
	Public Shared Property LanguageDirectory() As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Language")
End Class
