' Keeps an editable grid list of fixation tools bound to BsFixationTools: adding asks for a name,
' checks it and appends a tool, while deleting removes the current entry.
' ShowInformationAboutListClearing carries state between delete clicks.
Imports CalculationLibrary

Public Class FrmFixationToolList
	''' <summary>
	''' Stays True until the user first confirms deleting the last entry.
	''' </summary>
	Private ShowInformationAboutListClearing As Boolean = True

	Private Sub BtnAddFixationTool_Click(sender As Object, e As EventArgs) Handles BtnAddFixationTool.Click
		PossiblyAddNewFixationTool()
	End Sub

	Private Sub BtnDeleteFixationTool_Click(sender As Object, e As EventArgs) Handles BtnDeleteFixationTool.Click
		PossiblyDeleteSelectedFixationTool()
	End Sub

	Private Sub DgvFixationTools_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DgvFixationTools.DataError
		' Invalid cell input is replaced with 0 instead of raising an error.
		DgvFixationTools.CurrentCell.Value = 0
	End Sub

	Private Sub PossiblyAddNewFixationTool()
		Dim NewFixationToolName As String = GetNameOfNewFixationTool()
		If (NameIsValid(NewFixationToolName)) Then AddFixationToolCalled(NewFixationToolName)
	End Sub

	Private Function GetNameOfNewFixationTool() As String
		Return InputBox("Spannmittelname?").Trim
	End Function

	Private Function NameIsValid(ByVal FixationToolName As String) As Boolean
		If (Ex.IsEmpty(FixationToolName)) Then
			Return False
		ElseIf (BsFixationTools.List.Cast(Of IFixationTool).Any(Function(x) x.Name = FixationToolName)) Then
			MessageBox.Show("Dieser Name ist bereits vergeben.")
			Return False
		Else
			Return True
		End If
	End Function

	Private Sub AddFixationToolCalled(ByVal FixationToolName As String)
		' New tools start with both numeric values at zero.
		BsFixationTools.Add(New FixationTool(FixationToolName, 0, 0))
	End Sub

	Private Sub PossiblyDeleteSelectedFixationTool()

		If (Ex.HasNoCurrent(BsFixationTools)) _
		 Then
			Return
		ElseIf (BsFixationTools.Count = 1 _
		   AndAlso ShowInformationAboutListClearing _
		   AndAlso MessageBox.Show("Leere Listen werden beim nächsten Programmstart durch Standardwerte wieder aufgefüllt. Soll der letzte Eintrag gelöscht werden?", "Sicherheitsfrage", MessageBoxButtons.YesNo) = DialogResult.No) _
		  Then
			Return
		ElseIf (BsFixationTools.Count = 1) _
		 Then
			ShowInformationAboutListClearing = False
		End If

		Ex.RemoveExistingCurrent(BsFixationTools)
	End Sub

End Class
