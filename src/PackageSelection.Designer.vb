<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class PackageSelection
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents CommandCancel As System.Windows.Forms.Button
	Public WithEvents CommandOK As System.Windows.Forms.Button
	Public WithEvents _UnityProXLS_4 As System.Windows.Forms.RadioButton
	Public WithEvents _UnityProXL_3 As System.Windows.Forms.RadioButton
	Public WithEvents _UnityProL_2 As System.Windows.Forms.RadioButton
	Public WithEvents _UnityProM_1 As System.Windows.Forms.RadioButton
	Public WithEvents _UnityProS_0 As System.Windows.Forms.RadioButton
	Public WithEvents SelectedPackage As System.Windows.Forms.GroupBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents UnityProL As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents UnityProM As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents UnityProS As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents UnityProXL As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents UnityProXLS As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PackageSelection))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.CommandCancel = New System.Windows.Forms.Button
		Me.CommandOK = New System.Windows.Forms.Button
		Me._UnityProXLS_4 = New System.Windows.Forms.RadioButton
		Me._UnityProXL_3 = New System.Windows.Forms.RadioButton
		Me._UnityProL_2 = New System.Windows.Forms.RadioButton
		Me._UnityProM_1 = New System.Windows.Forms.RadioButton
		Me._UnityProS_0 = New System.Windows.Forms.RadioButton
		Me.SelectedPackage = New System.Windows.Forms.GroupBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.UnityProL = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.UnityProM = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.UnityProS = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.UnityProXL = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.UnityProXLS = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		CType(Me.UnityProL, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UnityProM, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UnityProS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UnityProXL, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.UnityProXLS, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Text = "Unity Pro Hotfix Installer"
		Me.ClientSize = New System.Drawing.Size(312, 264)
		Me.Location = New System.Drawing.Point(4, 30)
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.MaximizeBox = True
		Me.MinimizeBox = True
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = True
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "PackageSelection"
		Me.CommandCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CancelButton = Me.CommandCancel
		Me.CommandCancel.Text = "&Cancel"
		Me.CommandCancel.Size = New System.Drawing.Size(81, 25)
		Me.CommandCancel.Location = New System.Drawing.Point(176, 224)
		Me.CommandCancel.TabIndex = 7
		Me.CommandCancel.BackColor = System.Drawing.SystemColors.Control
		Me.CommandCancel.CausesValidation = True
		Me.CommandCancel.Enabled = True
		Me.CommandCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CommandCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.CommandCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CommandCancel.TabStop = True
		Me.CommandCancel.Name = "CommandCancel"
		Me.CommandOK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CommandOK.Text = "&OK"
		Me.CommandOK.Size = New System.Drawing.Size(81, 25)
		Me.CommandOK.Location = New System.Drawing.Point(48, 224)
		Me.CommandOK.TabIndex = 6
		Me.CommandOK.BackColor = System.Drawing.SystemColors.Control
		Me.CommandOK.CausesValidation = True
		Me.CommandOK.Enabled = True
		Me.CommandOK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CommandOK.Cursor = System.Windows.Forms.Cursors.Default
		Me.CommandOK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CommandOK.TabStop = True
		Me.CommandOK.Name = "CommandOK"
		Me._UnityProXLS_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._UnityProXLS_4.Text = "Unity &Pro XLS"
		Me._UnityProXLS_4.Size = New System.Drawing.Size(209, 17)
		Me._UnityProXLS_4.Location = New System.Drawing.Point(60, 180)
		Me._UnityProXLS_4.TabIndex = 5
		Me._UnityProXLS_4.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._UnityProXLS_4.BackColor = System.Drawing.SystemColors.Control
		Me._UnityProXLS_4.CausesValidation = True
		Me._UnityProXLS_4.Enabled = True
		Me._UnityProXLS_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._UnityProXLS_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._UnityProXLS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._UnityProXLS_4.Appearance = System.Windows.Forms.Appearance.Normal
		Me._UnityProXLS_4.TabStop = True
		Me._UnityProXLS_4.Checked = False
		Me._UnityProXLS_4.Visible = True
		Me._UnityProXLS_4.Name = "_UnityProXLS_4"
		Me._UnityProXL_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._UnityProXL_3.Text = "Unity Pro &XL"
		Me._UnityProXL_3.Size = New System.Drawing.Size(209, 17)
		Me._UnityProXL_3.Location = New System.Drawing.Point(60, 156)
		Me._UnityProXL_3.TabIndex = 4
		Me._UnityProXL_3.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._UnityProXL_3.BackColor = System.Drawing.SystemColors.Control
		Me._UnityProXL_3.CausesValidation = True
		Me._UnityProXL_3.Enabled = True
		Me._UnityProXL_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._UnityProXL_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._UnityProXL_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._UnityProXL_3.Appearance = System.Windows.Forms.Appearance.Normal
		Me._UnityProXL_3.TabStop = True
		Me._UnityProXL_3.Checked = False
		Me._UnityProXL_3.Visible = True
		Me._UnityProXL_3.Name = "_UnityProXL_3"
		Me._UnityProL_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._UnityProL_2.Text = "Unity Pro &L"
		Me._UnityProL_2.Size = New System.Drawing.Size(209, 17)
		Me._UnityProL_2.Location = New System.Drawing.Point(60, 132)
		Me._UnityProL_2.TabIndex = 3
		Me._UnityProL_2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._UnityProL_2.BackColor = System.Drawing.SystemColors.Control
		Me._UnityProL_2.CausesValidation = True
		Me._UnityProL_2.Enabled = True
		Me._UnityProL_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._UnityProL_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._UnityProL_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._UnityProL_2.Appearance = System.Windows.Forms.Appearance.Normal
		Me._UnityProL_2.TabStop = True
		Me._UnityProL_2.Checked = False
		Me._UnityProL_2.Visible = True
		Me._UnityProL_2.Name = "_UnityProL_2"
		Me._UnityProM_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._UnityProM_1.Text = "Unity Pro &M"
		Me._UnityProM_1.Size = New System.Drawing.Size(209, 17)
		Me._UnityProM_1.Location = New System.Drawing.Point(60, 108)
		Me._UnityProM_1.TabIndex = 2
		Me._UnityProM_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._UnityProM_1.BackColor = System.Drawing.SystemColors.Control
		Me._UnityProM_1.CausesValidation = True
		Me._UnityProM_1.Enabled = True
		Me._UnityProM_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._UnityProM_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._UnityProM_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._UnityProM_1.Appearance = System.Windows.Forms.Appearance.Normal
		Me._UnityProM_1.TabStop = True
		Me._UnityProM_1.Checked = False
		Me._UnityProM_1.Visible = True
		Me._UnityProM_1.Name = "_UnityProM_1"
		Me._UnityProS_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._UnityProS_0.Text = "Unity Pro &S"
		Me._UnityProS_0.Size = New System.Drawing.Size(209, 17)
		Me._UnityProS_0.Location = New System.Drawing.Point(60, 84)
		Me._UnityProS_0.TabIndex = 0
		Me._UnityProS_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._UnityProS_0.BackColor = System.Drawing.SystemColors.Control
		Me._UnityProS_0.CausesValidation = True
		Me._UnityProS_0.Enabled = True
		Me._UnityProS_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._UnityProS_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._UnityProS_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._UnityProS_0.Appearance = System.Windows.Forms.Appearance.Normal
		Me._UnityProS_0.TabStop = True
		Me._UnityProS_0.Checked = False
		Me._UnityProS_0.Visible = True
		Me._UnityProS_0.Name = "_UnityProS_0"
		Me.SelectedPackage.Text = "Choose the target package "
		Me.SelectedPackage.Size = New System.Drawing.Size(257, 153)
		Me.SelectedPackage.Location = New System.Drawing.Point(24, 56)
		Me.SelectedPackage.TabIndex = 8
		Me.SelectedPackage.BackColor = System.Drawing.SystemColors.Control
		Me.SelectedPackage.Enabled = True
		Me.SelectedPackage.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SelectedPackage.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SelectedPackage.Visible = True
		Me.SelectedPackage.Padding = New System.Windows.Forms.Padding(0)
		Me.SelectedPackage.Name = "SelectedPackage"
		Me.Label1.Text = "More than one Unity Product have  been detected."
		Me.Label1.Size = New System.Drawing.Size(273, 25)
		Me.Label1.Location = New System.Drawing.Point(24, 24)
		Me.Label1.TabIndex = 1
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Enabled = True
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.UseMnemonic = True
		Me.Label1.Visible = True
		Me.Label1.AutoSize = False
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label1.Name = "Label1"
		Me.Controls.Add(CommandCancel)
		Me.Controls.Add(CommandOK)
		Me.Controls.Add(_UnityProXLS_4)
		Me.Controls.Add(_UnityProXL_3)
		Me.Controls.Add(_UnityProL_2)
		Me.Controls.Add(_UnityProM_1)
		Me.Controls.Add(_UnityProS_0)
		Me.Controls.Add(SelectedPackage)
		Me.Controls.Add(Label1)
		Me.UnityProL.SetIndex(_UnityProL_2, CType(2, Short))
		Me.UnityProM.SetIndex(_UnityProM_1, CType(1, Short))
		Me.UnityProS.SetIndex(_UnityProS_0, CType(0, Short))
		Me.UnityProXL.SetIndex(_UnityProXL_3, CType(3, Short))
		Me.UnityProXLS.SetIndex(_UnityProXLS_4, CType(4, Short))
		CType(Me.UnityProXLS, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.UnityProXL, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.UnityProS, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.UnityProM, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.UnityProL, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
