' Dialog that puts its instruction text in place when it loads and closes from either OK or
' Cancel, since both handlers only call Close. Its reset button hands the form itself to a new
' MolWtCtrl.
Imports System.Windows.Forms
Public Class SetAmbiguousAtoms
	Inherits System.Windows.Forms.Form

	Public Sub New()
		InitializeComponent()
	End Sub

	Private Sub SetAmbiguousAtoms_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		'Initialize contents
		lblDescription.Text = "Select the desired interpretation for each two letter ambiguous atom combination. To save these settings permanently click the Save Configuration button in the Set Configuration dialog box."
	End Sub

	''' <summary>
	''' OK applies nothing here and closes the form exactly as Cancel does.
	''' </summary>
	Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
		'Close form
		Me.Close()
	End Sub

	Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
		'Close form
		Me.Close()
	End Sub

	Private Sub cmdResetValues_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResetValues.Click
		Dim ctrlMolWt As MolWtCtrl
		ctrlMolWt = New MolWtCtrl
		' A fresh MolWtCtrl is built on each click and is given this dialog as its argument.
		ctrlMolWt.SetAmbiguousAtomsToDefault(Me)
	End Sub

End Class
