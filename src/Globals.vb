Module Globals
	' Indexed like ValuesForm.tbInput and its Limits rows.
	Public UserVariable(32) As Double
	' Set once the values have been read from Palladium.dat or saved there.
	Public DataLoadedFlag As Boolean
	' When set, CheckInput traps its errors.
	Public Eflag As Boolean
	' Characteristic compaction time (s), distance (m) and velocity (m/s).
	Public CharT As Double
	Public CharZ As Double
	Public CharV As Double
	
	Public Sub Main()
		System.Windows.Forms.Application.Run(MainForm)
	End Sub
End Module
