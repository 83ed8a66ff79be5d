' Stand-in for the VB6 compatibility library, which is not to be had here: only the member
' that ValuesForm calls, VB6.Format, handed on to Microsoft.VisualBasic's Strings.Format.
Namespace VB6
	Public Module FormatFunctions
		Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
			Return Strings.Format(Expression, Style)
		End Function
	End Module
End Namespace
