Module FileAccess
	' Reads Key from Section of the program's settings file (INI form: [SECTION], key=value, beside
	' the program). A key that is not there reads as an empty string.
	Public Function GetSetting(ByVal Section As String, ByVal Key As String) As String
		Dim InSection As Boolean
		For Each Line As String In System.IO.File.ReadAllLines(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "P24QP.ini"))
			Line = Trim(Line)
			If Line.StartsWith("[") Then
				InSection = (StrComp(Line, "[" & Section & "]", CompareMethod.Text) = 0)
			ElseIf InSection And InStr(Line, "=") > 0 Then
				If StrComp(Trim(Left(Line, InStr(Line, "=") - 1)), Key, CompareMethod.Text) = 0 Then Return Trim(Mid(Line, InStr(Line, "=") + 1))
			End If
		Next
		Return ""
	End Function
End Module
