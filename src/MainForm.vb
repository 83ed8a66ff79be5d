Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
	' The values of the Input Parameters dialog are saved here, one a line.
	Private ReadOnly DataFile As String = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Palladium.dat")
	
	''' <summary>
	''' Fills UserVariable from DataFile when the file exists, so the dialog later opens with the
	''' saved values; with no file, the values and DataLoadedFlag stay as they were.
	''' </summary>
	Private Sub MainForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		If Not System.IO.File.Exists(DataFile) Then Exit Sub
		
		Dim Lines() As String = System.IO.File.ReadAllLines(DataFile)
		Dim I As Short
		
		For I = 0 To 32
			UserVariable(I) = Double.Parse(Lines(I), System.Globalization.CultureInfo.InvariantCulture)
		Next I
		DataLoadedFlag = True
	End Sub
	
	Private Sub cmdInputParameters_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdInputParameters.Click
		ValuesForm.Show()
	End Sub
	
	Public Sub SaveData()
		Dim Lines(32) As String
		Dim I As Short
		
		For I = 0 To 32
			' The "R" format writes a Double that parses back to the same value, so a save
			' followed by a load changes nothing.
			Lines(I) = UserVariable(I).ToString("R", System.Globalization.CultureInfo.InvariantCulture)
		Next I
		System.IO.File.WriteAllLines(DataFile, Lines)
	End Sub
	
End Class
