' Stand-in for RadioButtonArray of the VB6 compatibility library (Microsoft.VisualBasic.Compatibility),
' which is not to be had here. It holds only the members that the package selection form calls:
' each button's CheckedChanged is handed on as the array's own.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6
	Public Class RadioButtonArray
		Inherits System.ComponentModel.Component
		Implements System.ComponentModel.ISupportInitialize
		
		Public Event CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
		
		Public Sub New(ByVal Container As System.ComponentModel.IContainer)
			MyBase.New()
			Container.Add(Me)
		End Sub
		
		Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
		End Sub
		
		Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
		End Sub
		
		Public Sub SetIndex(ByVal Button As System.Windows.Forms.RadioButton, ByVal Index As Short)
			AddHandler Button.CheckedChanged, AddressOf Button_CheckedChanged
		End Sub
		
		Private Sub Button_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
			RaiseEvent CheckedChanged(sender, e)
		End Sub
	End Class
End Namespace
