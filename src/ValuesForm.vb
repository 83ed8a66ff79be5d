' An editing form for 33 numeric parameters: on load it binds text boxes tb0–tb32 into the tbInput
' array, fills a table of default, minimum and maximum per index, and, if data is already loaded,
' shows the current UserVariable values in per-index formats. Each edit passes through CheckInput,
' called from Leave, from Enter or Tab keypresses, and once per box at load. CheckInput
' range-checks the text, resets bad input to the default, stores good values in UserVariable,
' reformats them and recomputes the characteristic compaction scales from boxes 22–24.
' FormLoadedFlag keeps every handler idle until loading has finished.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class ValuesForm
	Inherits System.Windows.Forms.Form
	
	Public tbInput() As TextBox
	
	''' <summary>
	''' Column 0 is the default, column 1 the inclusive minimum and column 2 the inclusive maximum
	''' for box I.
	''' </summary>
	Private Limits(32, 2) As Single
	
	''' <summary>
	''' Set only after Load has shown the form, so Enter, Leave and KeyPress events raised while
	''' controls are set up do nothing.
	''' </summary>
	Private FormLoadedFlag As Boolean = False

       Public Sub ValuesForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		
		Dim I As Short
		
		' ReDim with upper bound 32 gives 33 slots, 0 to 32.
		ReDim tbInput(32)
		tbInput(0) = tb0
		tbInput(1) = tb1
		tbInput(2) = tb2
		tbInput(3) = tb3
		tbInput(4) = tb4
		tbInput(5) = tb5
		tbInput(6) = tb6
		tbInput(7) = tb7
		tbInput(8) = tb8
		tbInput(9) = tb9
		tbInput(10) = tb10
		tbInput(11) = tb11
		tbInput(12) = tb12
		tbInput(13) = tb13
		tbInput(14) = tb14
		tbInput(15) = tb15
		tbInput(16) = tb16
		tbInput(17) = tb17
		tbInput(18) = tb18
		tbInput(19) = tb19
		tbInput(20) = tb20
		tbInput(21) = tb21
		tbInput(22) = tb22
		tbInput(23) = tb23
		tbInput(24) = tb24
		tbInput(25) = tb25
		tbInput(26) = tb26
		tbInput(27) = tb27
		tbInput(28) = tb28
		tbInput(29) = tb29
		tbInput(30) = tb30
		tbInput(31) = tb31
		tbInput(32) = tb32
		
		Limits(0, 0) = 0 'h2o in magma
		Limits(0, 1) = 0
		Limits(0, 2) = 0.1
		
		Limits(1, 0) = 0.01
		Limits(1, 1) = 0.0001
		Limits(1, 2) = 0.1
		
		Limits(2, 0) = 0.0005
		Limits(2, 1) = 0.000001
		Limits(2, 2) = 0.01
		
		Limits(3, 0) = 0.001
		Limits(3, 1) = 0.000001
		Limits(3, 2) = 0.01
		
		Limits(4, 0) = 0.005
		Limits(4, 1) = 0
		Limits(4, 2) = 0.5
		
		Limits(5, 0) = 10
		Limits(5, 1) = 0
		Limits(5, 2) = 1000
		
		Limits(6, 0) = 500
		Limits(6, 1) = 1
		Limits(6, 2) = 10000
		
		Limits(7, 0) = 600
		Limits(7, 1) = 1
		Limits(7, 2) = 10000
		
		Limits(8, 0) = 500
		Limits(8, 1) = 1
		Limits(8, 2) = 10000
		Limits(9, 0) = 10
		Limits(9, 1) = 0
		Limits(9, 2) = 10000

           Limits(10, 0) = 10000
           Limits(10, 1) = 0
           Limits(10, 2) = 100000

           Limits(11, 0) = 0
           Limits(11, 1) = 0
           Limits(11, 2) = 1000
           Limits(12, 0) = 10
           Limits(12, 1) = 0
           Limits(12, 2) = 10000

           Limits(13, 0) = 10000
           Limits(13, 1) = 0
           Limits(13, 2) = 100000

           Limits(14, 0) = 1
           Limits(14, 1) = 0
           Limits(14, 2) = 1000
           Limits(15, 0) = 100
           Limits(15, 1) = 0
           Limits(15, 2) = 1000
           Limits(16, 0) = 800
           Limits(16, 1) = 0
           Limits(16, 2) = 2000

           Limits(17, 0) = 0
           Limits(17, 1) = 0
           Limits(17, 2) = 1000
           Limits(18, 0) = 10
           Limits(18, 1) = 0
           Limits(18, 2) = 1000
           Limits(19, 0) = 275
           Limits(19, 1) = 0
           Limits(19, 2) = 2000

           Limits(20, 0) = 10
           Limits(20, 1) = 0
           Limits(20, 2) = 1000

           Limits(21, 0) = 0.5
           Limits(21, 1) = 0.01
           Limits(21, 2) = 10

           Limits(22, 0) = 10.0#
           Limits(22, 1) = 1.0#
           Limits(22, 2) = 1000.0#

           ' The powers are computed as Double and stored as Single; the range 1e6 to 1e20 fits
           ' comfortably within Single.
           Limits(23, 0) = 5 * 10 ^ 14#
           Limits(23, 1) = 1 * 10 ^ 6#
           Limits(23, 2) = 1 * 10 ^ 20#
           Limits(24, 0) = 0.0015
           Limits(24, 1) = 0.0001
           Limits(24, 2) = 0.01
           Limits(25, 0) = 1000                       'Magma chamber height
           Limits(25, 1) = 10
           Limits(25, 2) = 10000

           Limits(26, 0) = 10                       'Vapor velocity mult
           Limits(26, 1) = 1
           Limits(26, 2) = 100

           ' Every bound in this row is negative, so zero and any positive entry fail the range
           ' check.
           Limits(27, 0) = -1
           Limits(27, 1) = -100
           Limits(27, 2) = -0.001

           Limits(28, 0) = 0.1
           Limits(28, 1) = 0.001
           Limits(28, 2) = 0.3

           Limits(29, 0) = 0.0001
           Limits(29, 1) = 0.000001
           Limits(29, 2) = 0.3

           Limits(30, 0) = 0.00001
           Limits(30, 1) = 0
           Limits(30, 2) = 0.01

           Limits(31, 0) = 1
           Limits(31, 1) = 0
           Limits(31, 2) = 50

           Limits(32, 0) = 0
           Limits(32, 1) = 0
           Limits(32, 2) = 800

           ' When no data is loaded the boxes keep their current text; the CheckInput loop below
           ' replaces empty ones with defaults.
           If DataLoadedFlag Then
               For I = 0 To 32
                   ' These format branches duplicate those in CheckInput and must stay in step: 23
                   ' and 30 scientific, 0–4, 24, 28 and 29 six decimals, 31 and 32 whole numbers,
                   ' all others "Fixed".
                   If I = 23 Or I = 30 Then
                       tbInput(I).Text = Format(UserVariable(I), "Scientific")
                   ElseIf I < 5 Or I = 24 Or (I > 27 And I < 31) Then
                       tbInput(I).Text = Format(UserVariable(I), "0.000000")
                   ElseIf I = 31 Or I = 32 Then
                       tbInput(I).Text = CInt(UserVariable(I))
                   Else
                       tbInput(I).Text = Format(UserVariable(I), "Fixed")
                   End If

               Next I
           End If
           Me.Show()

           ' Set after Show so that focus events raised by showing the form are ignored.
           FormLoadedFlag = True

           ' Passing vbTab validates each box without moving focus, and it pushes every box's
           ' value into UserVariable and the characteristic labels.
           For I = 0 To 32
               CheckInput(I, vbTab)
           Next I

       End Sub
       ''' <summary>
       ''' Selecting the whole text on entry lets typing replace the old value.
       ''' </summary>
       Private Sub tbInput_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb0.Enter, tb1.Enter, tb2.Enter, tb3.Enter, tb4.Enter, tb5.Enter, tb6.Enter, tb7.Enter, tb8.Enter, tb9.Enter, tb10.Enter, tb11.Enter, tb12.Enter, tb13.Enter, tb14.Enter, tb15.Enter, tb16.Enter, tb17.Enter, tb18.Enter, tb19.Enter, tb20.Enter, tb21.Enter, tb22.Enter, tb23.Enter, tb24.Enter, tb25.Enter, tb26.Enter, tb27.Enter, tb28.Enter, tb29.Enter, tb30.Enter, tb31.Enter, tb32.Enter
		If Not FormLoadedFlag Then Exit Sub
		
		Dim I As Byte
		
		For I = 0 To 32
			If eventSender.Equals(tbInput(I)) Then
				tbInput(I).SelectionStart = 0
				tbInput(I).SelectionLength = Len(tbInput(I).Text)
				Exit For
			End If
		Next I
		
	End Sub
	
	''' <summary>
	''' vbNullChar validates without the Enter-key focus advance.
	''' </summary>
	Private Sub tbInput_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tb0.Leave, tb1.Leave, tb2.Leave, tb3.Leave, tb4.Leave, tb5.Leave, tb6.Leave, tb7.Leave, tb8.Leave, tb9.Leave, tb10.Leave, tb11.Leave, tb12.Leave, tb13.Leave, tb14.Leave, tb15.Leave, tb16.Leave, tb17.Leave, tb18.Leave, tb19.Leave, tb20.Leave, tb21.Leave, tb22.Leave, tb23.Leave, tb24.Leave, tb25.Leave, tb26.Leave, tb27.Leave, tb28.Leave, tb29.Leave, tb30.Leave, tb31.Leave, tb32.Leave
		If Not FormLoadedFlag Then Exit Sub
		
		Dim I As Short
		
		For I = 0 To 32
			If eventSender.Equals(tbInput(I)) Then
				CheckInput(I, vbNullChar)
				Exit For
			End If
		Next I
		
	End Sub
	
	Private Sub tbInput_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tb0.KeyPress, tb1.KeyPress, tb2.KeyPress, tb3.KeyPress, tb4.KeyPress, tb5.KeyPress, tb6.KeyPress, tb7.KeyPress, tb8.KeyPress, tb9.KeyPress, tb10.KeyPress, tb11.KeyPress, tb12.KeyPress, tb13.KeyPress, tb14.KeyPress, tb15.KeyPress, tb16.KeyPress, tb17.KeyPress, tb18.KeyPress, tb19.KeyPress, tb20.KeyPress, tb21.KeyPress, tb22.KeyPress, tb23.KeyPress, tb24.KeyPress, tb25.KeyPress, tb26.KeyPress, tb27.KeyPress, tb28.KeyPress, tb29.KeyPress, tb30.KeyPress, tb31.KeyPress, tb32.KeyPress
		If Not FormLoadedFlag Then Exit Sub
		
		Dim OkKeys As String
		Dim I As Byte
		
		' Anything outside this set is swallowed, but sequences such as "1-2" can still be typed,
		' which CheckInput's IsNumeric test catches.
		OkKeys = "0123456789.,eE-." & vbBack & vbCr & vbTab
		
		For I = 0 To 32
			If sender.Equals(tbInput(I)) Then
				' Enter and Tab validate the box; Enter also moves focus to the next box.
				If e.KeyChar = vbCr Or e.KeyChar = vbTab Then
					CheckInput(I, e.KeyChar)
					Exit For
				ElseIf OkKeys.IndexOf(e.KeyChar) = -1 Then 
					e.Handled = True
					Exit For
				End If
			End If
		Next I
		
	End Sub
	
	''' <summary>
	''' Four buttons share this handler; after saving, DataLoadedFlag makes the next Load show
	''' UserVariable values.
	''' </summary>
	Private Sub cmdSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSave.Click, Command1.Click, Command2.Click, Command3.Click
		MainForm.SaveData()
		DataLoadedFlag = True
	End Sub
	
	Public Sub CheckInput(ByRef I As Short, ByRef Key As Char)
		If Not FormLoadedFlag Then Exit Sub
		
		' Errors are trapped only when Eflag is set; otherwise they propagate to the caller.
		If Eflag Then On Error GoTo LocalErr
		
		Dim deltaM1T As Single
		
		' An emptied box quietly takes its default before the range check.
		If tbInput(I).Text = "" Then
			tbInput(I).Text = Format(Limits(I, 0), "0.00####")
		End If
		
		' The key filter still lets through text such as "1-2" or "e". IsNumeric rejects it
		' before CDbl and CSng are used.
		If Not IsNumeric(tbInput(I).Text) OrElse CDbl(tbInput(I).Text) < Limits(I, 1) OrElse CDbl(tbInput(I).Text) > Limits(I, 2) Then
               ' On rejection the box is reset to its default and reselected, UserVariable(I)
               ' keeps its previous value, and Exit Sub skips the characteristic recalculation.
               Beep()
               tbInput(I).BackColor = Color.Yellow
               ' DoEvents lets the yellow background paint before the modal message box blocks.
               System.Windows.Forms.Application.DoEvents()
               MessageBox.Show("Illegal value entered!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
               tbInput(I).BackColor = Color.White
               tbInput(I).Text = Format(Limits(I, 0), "0.00####")

               tbInput(I).Focus()
               tbInput(I).SelectionStart = 0
               tbInput(I).SelectionLength = Len(tbInput(I).Text)
               Exit Sub
           Else

               Dim DisplayValue As Single

               DisplayValue = CSng(tbInput(I).Text)
               ' UserVariable gets the full double from the text. Only the displayed text goes
               ' through the Single DisplayValue.
               UserVariable(I) = CDbl(tbInput(I).Text)


               ' For example 0.00123 in box 2 becomes "0.001230", and 1500 in box 10 becomes
               ' "1500.00".
               If I = 23 Or I = 30 Then
                   tbInput(I).Text = Format(DisplayValue, "Scientific")
               ElseIf I < 5 Or I = 24 Or (I > 27 And I < 31) Then
                   tbInput(I).Text = Format(DisplayValue, "0.000000")
               ElseIf I = 31 Or I = 32 Then
                   tbInput(I).Text = CInt(DisplayValue)
               Else
                   tbInput(I).Text = Format(DisplayValue, "Fixed")
               End If

               If Key = vbCr Then

                   ' Enter on the last box wraps focus to box 0.
                   If I = 32 Then
                       I = 0
                   Else
                       I = I + 1
                   End If

                   tbInput(I).Focus()
                   tbInput(I).SelectionStart = 0
                   tbInput(I).SelectionLength = Len(tbInput(I).Text)
               End If

           End If

           'Characteristic compaction parameters

           Dim R As Single
           Dim G As Single
           Dim Mu2 As Single
           Dim Gprime As Single
           Dim Ko As Single

           R = 0.0003
           Mu2 = CSng(tbInput(23).Text)
           Ko = CSng(tbInput(24).Text)
           Gprime = CSng(tbInput(22).Text)
           G = 9.8
           deltaM1T = 300.0#

           ' The guard avoids dividing by zero; row 22's minimum of 1 already keeps valid entries
           ' positive.
           If Gprime > 0.0# Then
               ' With defaults Mu2=5e14, Ko=0.0015, Gprime=10: sqrt(3.33e18)=1.826e9, divided by
               ' 0.0003*9.8*300=0.882 gives CharT≈2.07e9; CharZ=sqrt(7.5e10)*0.0003≈82.2;
               ' CharV≈3.97e-8.
               CharT = ((Mu2 / Ko) * Gprime) ^ 0.5 / (R * G * deltaM1T)
               CharZ = (Ko * Mu2 / Gprime) ^ 0.5 * R
               CharV = CharZ / CharT

               Label32.Text = VB6.Format(CharZ, "fixed")
               ' Dividing by 31536000, the seconds in a 365-day year, shows CharT in years, about
               ' 65.6 for the defaults; Label36 shows CharV per year, about 1.25.
               Label33.Text = VB6.Format(CharT / 31536000.0#, "fixed")
               Label36.Text = VB6.Format(CharZ / CharT * 31536000.0#, "scientific")
           End If

           ' Stops the successful path from running into the error handler below.
           Exit Sub

LocalErr:
           MsgBox("Error in subroutine CheckInput", MsgBoxStyle.Exclamation)

       End Sub
	
End Class
