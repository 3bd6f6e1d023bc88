Option Strict Off
Option Explicit On

''' <summary>
''' The program's start: shows the package selection and writes the outcome on standard output.
''' </summary>
Module MainModule
	' Set by PackageSelection (VB6 Variants, hence Object): the chosen edition code, and whether
	' the user backed out.
	Public PackageSelected As Object
	Public PackageSelectionCanceled As Object
	
	Public Sub Main()
		Dim Dialog As New PackageSelection
		Dialog.ShowDialog()
		If PackageSelectionCanceled Then
			System.Console.WriteLine("Package selection canceled")
		Else
			System.Console.WriteLine(PackageSelected)
		End If
	End Sub
End Module
