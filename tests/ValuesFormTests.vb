Imports System.Reflection
Imports Palladium
Imports Xunit

' Windows Forms wants one thread, and the globals are shared.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The tests drive the real forms the way a user does, through button clicks, key presses and focus
''' changes, and check both the text shown and the shared UserVariable array.
''' </summary>
Public Class ValuesFormTests
	Implements IDisposable
	
	Private ReadOnly DataFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Palladium.dat")
	
	''' <summary>
	''' Each test starts with no data file and DataLoadedFlag cleared, so a saved value from an
	''' earlier test cannot fill the dialog.
	''' </summary>
	Public Sub New()
		DataLoadedFlag = False
		IO.File.Delete(DataFile)
	End Sub
	
	Public Sub Dispose() Implements IDisposable.Dispose
		' ToArray takes a copy first, because closing a form removes it from OpenForms during the
		' loop.
		For Each OpenForm As Form In Application.OpenForms.Cast(Of Form)().ToArray()
			OpenForm.Close()
		Next
		IO.File.Delete(DataFile)
	End Sub
	
	' Opens the dialog as the user does, with the main window's button.
	Private Function OpenDialog() As ValuesForm
		' Show raises Load, which finds no DataFile because the constructor deleted it.
		Dim Main As New MainForm
		Main.Show()
		Main.cmdInputParameters.PerformClick()
		' Single fails the test if the click opened no dialog or more than one.
		Return Application.OpenForms.OfType(Of ValuesForm)().Single()
	End Function
	
	' Raises KeyPress as typing does; returns whether the key was discarded.
	Private Function Press(ByVal Box As TextBox, ByVal Key As Char) As Boolean
		Dim Args As New KeyPressEventArgs(Key)
		' OnKeyPress is protected, so reflection calls it; the box's KeyPress handlers get these
		' same args and may set Handled.
		GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Box, {Args})
		Return Args.Handled
	End Function
	
	' Runs the action, closing each "Error" message box it shows; returns how many there were.
	Private Function MessageBoxesClosed(ByVal Action As Action) As Integer
		Dim Count As Integer
		' The handler raises Count inside each tick, so Count includes every box closed while
		' Action ran.
		Using Closer As New Timer With {.Interval = 100}
			AddHandler Closer.Tick, Sub()
				For Each Box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(F) F.Text = "Error").ToArray()
					Box.Close()
					Count += 1
				Next
			End Sub
			Closer.Start()
			' Action runs on this thread; the timer is disposed when it returns, so Count is final
			' when it is returned.
			Action()
		End Using
		Return Count
	End Function
	
	<Fact>
	Public Sub Start_ButtonOpensTheFilledDialogAgainAfterItIsClosed()
		Dim Dialog As ValuesForm = OpenDialog()
		Assert.Equal({"Initial Magma", "Partition Coefs.", "Compaction", "Other"}, Dialog.SSTab1.TabPages.Cast(Of TabPage)().Select(Function(Page) Page.Text.Trim()))
		Dialog.Close()
		
		Application.OpenForms.OfType(Of MainForm)().Single().cmdInputParameters.PerformClick()
		Dim Again As ValuesForm = Application.OpenForms.OfType(Of ValuesForm)().Single()
		' The second click makes a new dialog instead of showing the closed one again, and the new
		' dialog is filled the same way.
		Assert.NotSame(Dialog, Again)
		Assert.Equal("500.00", Again.tb6.Text)
	End Sub
	
	<Fact>
	Public Sub Opening_FormatsEachBoxByItsIndexAndStoresItsValue()
		Dim Dialog As ValuesForm = OpenDialog()
		Assert.Equal("0.010000", Dialog.tb0.Text)
		Assert.Equal("10.00", Dialog.tb5.Text)
		' Each box is formatted by its index, for example six decimals for tb0, two for tb5,
		' exponent form for tb23 and none for tb31.
		Assert.Equal("5.00E+14", Dialog.tb23.Text)
		Assert.Equal("1", Dialog.tb31.Text)
		Assert.Equal(0.01, UserVariable(0))
		Assert.Equal(500000000000000.0, UserVariable(23))
	End Sub
	
	<Fact>
	Public Sub Enter_StoresTheValueAndMovesToTheNextBox_TheLastWrapsToTheFirst()
		Dim Dialog As ValuesForm = OpenDialog()
		Dialog.tb6.Focus()
		Dialog.tb6.Text = "750"
		' Cr is the Enter key: the value is stored and shown again in two-decimal form, and focus
		' moves on to tb7.
		Press(Dialog.tb6, ControlChars.Cr)
		Assert.Equal(750.0, UserVariable(6))
		Assert.Equal("750.00", Dialog.tb6.Text)
		Assert.True(Dialog.tb7.Focused)
		
		Dialog.tb32.Focus()
		' tb32 is the last box, so Enter wraps round to tb0.
		Press(Dialog.tb32, ControlChars.Cr)
		Assert.True(Dialog.tb0.Focused)
	End Sub
	
	<Fact>
	Public Sub TabOrLeaving_StoresTheValueAndLeavesFocusAlone()
		Dim Dialog As ValuesForm = OpenDialog()
		Dialog.tb6.Focus()
		Dialog.tb6.Text = "750"
		' Tab stores the value but, unlike Enter, does not move focus.
		Press(Dialog.tb6, ControlChars.Tab)
		Assert.Equal(750.0, UserVariable(6))
		Assert.True(Dialog.tb6.Focused)
		
		Dialog.tb6.Text = "800"
		' Leaving the box also stores the value and reformats the text.
		Dialog.tb7.Focus()
		Assert.Equal(800.0, UserVariable(6))
		Assert.Equal("800.00", Dialog.tb6.Text)
		Assert.True(Dialog.tb7.Focused)
	End Sub
	
	<Fact>
	Public Sub EnteringABox_SelectsAllItsText()
		Dim Dialog As ValuesForm = OpenDialog()
		' The selection is cleared first, so a full selection afterwards can only come from
		' entering the box.
		Dialog.tb5.Select(0, 0)
		Dialog.tb5.Focus()
		Assert.Equal(Dialog.tb5.Text, Dialog.tb5.SelectedText)
	End Sub
	
	<Fact>
	Public Sub KeyFilter_DiscardsKeysOutsideOkKeys()
		Dim Dialog As ValuesForm = OpenDialog()
		' Handled is set to True for a discarded key, here "x"; digits, "e", minus and point are
		' all kept.
		Assert.True(Press(Dialog.tb0, "x"c))
		For Each Key As Char In "0e-."
			Assert.False(Press(Dialog.tb0, Key))
		Next
	End Sub
	
	<Fact>
	Public Sub IllegalEntry_IsReportedAndResetToTheDefault()
		Dim Dialog As ValuesForm = OpenDialog()
		' Each bad entry gives exactly one message box, and the box and its stored value go back
		' to the default.
		For Each Entry As String In {"1-2", "0.5"}
			Dialog.tb22.Text = Entry
			Assert.Equal(1, MessageBoxesClosed(Sub() Press(Dialog.tb22, ControlChars.Tab)))
			Assert.Equal("10.00", Dialog.tb22.Text)
			Assert.Equal(10.0, UserVariable(22))
		Next
		
		' A default below 0.005 is reset whole, so the box and the figures that divide by it stay valid.
		Dialog.tb24.Text = "0.5"
		Assert.Equal(1, MessageBoxesClosed(Sub() Press(Dialog.tb24, ControlChars.Tab)))
		Assert.Equal("0.0015", Dialog.tb24.Text)
		' No message on the second Tab shows that the reset value passes the check.
		Assert.Equal(0, MessageBoxesClosed(Sub() Press(Dialog.tb24, ControlChars.Tab)))
		' The figures match those shown on opening, so they were worked out from the reset value.
		Assert.Equal({"82.16", "65.64"}, {Dialog.Label32.Text, Dialog.Label33.Text})
	End Sub
	
	<Fact>
	Public Sub EmptyBox_IsFilledWithItsDefault()
		Dim Dialog As ValuesForm = OpenDialog()
		' An emptied box takes its default silently and shows it in its own format.
		Dialog.tb25.Text = ""
		Press(Dialog.tb25, ControlChars.Tab)
		Assert.Equal("1000.00", Dialog.tb25.Text)
		Assert.Equal(1000.0, UserVariable(25))
		
		Dialog.tb2.Text = ""
		Assert.Equal(0, MessageBoxesClosed(Sub() Press(Dialog.tb2, ControlChars.Tab)))
		Assert.Equal("0.000500", Dialog.tb2.Text)
	End Sub
	
	<Fact>
	Public Sub CompactionFigures_FollowTheViscosityBoxes()
		Dim Dialog As ValuesForm = OpenDialog()
		Assert.Equal({"82.16", "65.64", "1.25E+00"}, {Dialog.Label32.Text, Dialog.Label33.Text, Dialog.Label36.Text})
		Dialog.tb23.Text = "1e15"
		Press(Dialog.tb23, ControlChars.Tab)
		Assert.Equal({"116.19", "92.83"}, {Dialog.Label32.Text, Dialog.Label33.Text})
	End Sub
	
	<Fact>
	Public Sub Save_WritesTheValuesThatTheNextDialogAndStartReadBack()
		Dim Dialog As ValuesForm = OpenDialog()
		Dialog.tb6.Text = "750"
		Press(Dialog.tb6, ControlChars.Tab)
		Dialog.cmdSave.PerformClick()
		' The file holds the round-trip form, so 750 is saved as "750" on the line at index 6.
		Assert.Equal("750", IO.File.ReadAllLines(DataFile)(6))
		Dialog.Close()
		
		Application.OpenForms.OfType(Of MainForm)().Single().cmdInputParameters.PerformClick()
		Assert.Equal("750.00", Application.OpenForms.OfType(Of ValuesForm)().Single().tb6.Text)
		
		' Clearing the flag and the value first proves that a new MainForm's Load reads them back
		' from the file.
		DataLoadedFlag = False
		UserVariable(6) = 0
		Dim Restarted As New MainForm
		Restarted.Show()
		Assert.True(DataLoadedFlag)
		Assert.Equal(750.0, UserVariable(6))
	End Sub
	
End Class
