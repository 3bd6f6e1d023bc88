Option Strict Off
Option Explicit On

''' <summary>
''' Drives the real PackageSelection form and reads the real globals of MainModule, as Sub Main does.
''' </summary>
Public Class PackageSelectionTests
	
	''' <summary>
	''' Opens the form with Show rather than ShowDialog, so the call returns at once and the test
	''' can set buttons and click them itself.
	''' </summary>
	Private Shared Function ShowSelection() As PackageSelection
		Dim Dialog As New PackageSelection
		Dialog.Show()
		Return Dialog
	End Function
	
	<Theory>
	<InlineData("S", "_UnityProS_0")>
	<InlineData("M", "_UnityProM_1")>
	<InlineData("L", "_UnityProL_2")>
	<InlineData("XL", "_UnityProXL_3")>
	<InlineData("XLS", "_UnityProXLS_4")>
	Public Sub OKRecordsTheCheckedEdition(ByVal Code As String, ByVal ButtonName As String)
		Dim Dialog As PackageSelection = ShowSelection()
		' Controls(ButtonName) only searches the form's direct children; an unknown name gives
		' Nothing here.
		CType(Dialog.Controls(ButtonName), System.Windows.Forms.RadioButton).Checked = True
		' Clicking OK is expected to close the modeless form, which disposes it.
		Dialog.CommandOK.PerformClick()
		Assert.Equal(Code, PackageSelected)
		Assert.False(PackageSelectionCanceled)
		Assert.True(Dialog.IsDisposed)
	End Sub
	
	<Fact>
	Public Sub LosingItsCheckLeavesTheNewChoice()
		Dim Dialog As PackageSelection = ShowSelection()
		Dialog._UnityProXL_3.Checked = True
		' Checking M unchecks XL, so both buttons raise CheckedChanged, and the later choice must
		' win.
		Dialog._UnityProM_1.Checked = True
		Dialog.CommandOK.PerformClick()
		Assert.Equal("M", PackageSelected)
	End Sub
	
	<Fact>
	Public Sub CancelCountsAsCanceled()
		Dim Dialog As PackageSelection = ShowSelection()
		Dialog._UnityProXLS_4.Checked = True
		' The globals are shared by all tests, so this is cleared first to prove Cancel itself
		' sets it.
		PackageSelectionCanceled = False
		Dialog.CommandCancel.PerformClick()
		Assert.True(PackageSelectionCanceled)
		Assert.True(Dialog.IsDisposed)
	End Sub
	
	<Theory>
	<InlineData(True, "XLS")>
	<InlineData(False, "Package selection canceled")>
	Public Sub MainWritesTheOutcome(ByVal Confirm As Boolean, ByVal Expected As String)
		Dim Output As New System.IO.StringWriter
		' Main blocks in ShowDialog, so this timer acts on the dialog from inside its message
		' loop.
		Dim Closer As New System.Windows.Forms.Timer With {.Interval = 100}
		AddHandler Closer.Tick, Sub()
			' Stopped at once so the handler runs only one time.
			Closer.Stop()
			Dim Dialog As PackageSelection = System.Windows.Forms.Application.OpenForms("PackageSelection")
			Dialog._UnityProXLS_4.Checked = True
			' Close goes through the window rather than the Cancel button, and Main must still
			' report it as canceled.
			If Confirm Then Dialog.CommandOK.PerformClick() Else Dialog.Close()
		End Sub
		Dim StandardOutput As System.IO.TextWriter = System.Console.Out
		Closer.Start()
		System.Console.SetOut(Output)
		Try
			MainModule.Main()
		Finally
			' Console output is restored even if Main throws, so later tests still write to the
			' real output.
			System.Console.SetOut(StandardOutput)
		End Try
		' Trim drops the line break that WriteLine adds.
		Assert.Equal(Expected, Output.ToString().Trim())
	End Sub
End Class
