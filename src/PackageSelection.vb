Option Strict Off
Option Explicit On

''' <summary>
''' Records the chosen edition in PackageSelected and whether the user backed out in
''' PackageSelectionCanceled; both values are set only after Load has run.
''' </summary>
Friend Class PackageSelection
	Inherits System.Windows.Forms.Form
	Private Sub Option1_Click()
		
	End Sub
	
	Private Sub CommandCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandCancel.Click
		
		'UPGRADE_WARNING: Couldn't resolve default property of object PackageSelectionCanceled. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		PackageSelectionCanceled = True
		Me.Close()
		
	End Sub
	
	''' <summary>
	''' The flag is set before Close so it already holds its final value while the form closes.
	''' </summary>
	Private Sub CommandOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandOK.Click
		'UPGRADE_WARNING: Couldn't resolve default property of object PackageSelectionCanceled. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		PackageSelectionCanceled = False
		Me.Close()
		
	End Sub
	
	Private Sub PackageSelection_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Escape is treated the same as Cancel.
		If KeyAscii = System.Windows.Forms.Keys.Escape Then
			'UPGRADE_WARNING: Couldn't resolve default property of object PackageSelectionCanceled. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			PackageSelectionCanceled = True
			Me.Close()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' These defaults mean closing by the window's close box counts as a cancel, and OK with
	''' nothing checked returns "S", since every radio button starts unchecked.
	''' </summary>
	Private Sub PackageSelection_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		'UPGRADE_WARNING: Couldn't resolve default property of object PackageSelectionCanceled. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		PackageSelectionCanceled = True
		'UPGRADE_WARNING: Couldn't resolve default property of object PackageSelected. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		PackageSelected = "S"
		
	End Sub
	
	Private Sub UnityProL_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UnityProL.CheckedChanged
		' CheckedChanged also fires when a button loses its check, so only the newly checked one
		' may set PackageSelected. Checked is resolved late-bound on an Object, which needs Option
		' Strict Off.
		If eventSender.Checked Then
			'UPGRADE_WARNING: Couldn't resolve default property of object PackageSelected. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			PackageSelected = "L"
		End If
	End Sub
	
	''' <summary>
	''' Same rule as UnityProL.
	''' </summary>
	Private Sub UnityProS_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UnityProS.CheckedChanged
		If eventSender.Checked Then
			'UPGRADE_WARNING: Couldn't resolve default property of object PackageSelected. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			PackageSelected = "S"
		End If
	End Sub
	
	Private Sub UnityProM_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UnityProM.CheckedChanged
		If eventSender.Checked Then
			'UPGRADE_WARNING: Couldn't resolve default property of object PackageSelected. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			PackageSelected = "M"
		End If
	End Sub
	
	Private Sub UnityProXL_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UnityProXL.CheckedChanged
		If eventSender.Checked Then
			'UPGRADE_WARNING: Couldn't resolve default property of object PackageSelected. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			PackageSelected = "XL"
		End If
	End Sub
	
	Private Sub UnityProXLS_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UnityProXLS.CheckedChanged
		If eventSender.Checked Then
			'UPGRADE_WARNING: Couldn't resolve default property of object PackageSelected. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
			PackageSelected = "XLS"
		End If
	End Sub
End Class
