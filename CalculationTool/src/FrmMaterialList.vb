' Lets the user add and remove entries in the material list bound to BsMaterials. Adding asks for
' a name and a density in two input boxes, checks them, and only then appends a new Material.
' Deleting removes the current entry and asks for confirmation before the last remaining entry is
' removed, but only the first time.
Imports CalculationLibrary

Public Class FrmMaterialList

    ''' <summary>
    ''' Becomes False once the user confirms removing the last entry, so later removals of a last
    ''' entry go ahead without asking.
    ''' </summary>
    Private ShowInformationAboutListClearing As Boolean = True

    Private Sub BtnAddMaterial_Click(sender As Object, e As EventArgs) Handles BtnAddMaterial.Click
        PossiblyAddNewMaterial()
    End Sub

    Private Sub BtnDeleteMaterial_Click(sender As Object, e As EventArgs) Handles BtnDeleteMaterial.Click
        PossiblyDeleteSelectedMaterial()
    End Sub

    Private Sub PossiblyAddNewMaterial()
        Dim MaterialPack = GetMaterialPack()
        If MaterialDataAreValid(MaterialPack) Then
            AddNewMaterial(MaterialPack)
        End If
    End Sub

    Private Function GetMaterialPack() As (String, Double)
        Dim Name = InputBox("Materialname?")
        Dim Density = Ex.ParseToDouble(InputBox("Dichte?"))
        Return (Name, Density)
    End Function

    ''' <summary>
    ''' An empty name is rejected without a message, and a name already in the list is rejected with
    ''' one. A density of zero or below, such as 0 or -7.8, is rejected without a message.
    ''' </summary>
    Private Function MaterialDataAreValid(MaterialPack As (Name As String, Density As Double)) As Boolean
        If Ex.IsEmpty(MaterialPack.Name) Then
            Return False
        ElseIf BsMaterials.Cast(Of IMaterial)().Any(Function(x) x.Name = MaterialPack.Name) Then
            MessageBox.Show("Dieser Name ist bereits vergeben.")
            Return False
        End If
        Return MaterialPack.Density > 0
    End Function

    Private Sub AddNewMaterial(MaterialPack As (Name As String, Density As Double))
        BsMaterials.Add(New Material(MaterialPack.Name, MaterialPack.Density))
    End Sub

    Private Sub PossiblyDeleteSelectedMaterial()
        If Ex.HasNoCurrent(BsMaterials) Then
            Return
        End If

        ' The warning only applies when exactly one entry is left, because removing it leaves the
        ' list empty.
        If BsMaterials.Count = 1 Then
            If ShowInformationAboutListClearing Then
                If MessageBox.Show("Leere Listen werden beim nächsten Programmstart durch Standardwerte wieder aufgefüllt. Soll der letzte Eintrag gelöscht werden?", "Sicherheitsfrage", MessageBoxButtons.YesNo) = DialogResult.No Then
                    Return
                End If
                ShowInformationAboutListClearing = False
            End If
        End If
        Ex.RemoveExistingCurrent(BsMaterials)
    End Sub
End Class
