''' <summary>
''' Loads the form's NutrientTotals and NutrientAmounts tables from their table adapters, and a save
''' handler writes edited NutrientAmounts rows back through the same adapter.
''' </summary>
Public Class FormNutrientTotals

    Private Sub NutrientAmountsBindingSource1BindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Validating and ending the edit first commit the row still being edited, so Update also
        ' sends that change.
        Me.Validate()
        Me.NutrientAmountsBindingSource1.EndEdit()
        Me.NutrientAmountsTableAdapter1.Update(Me.FoodDataSetFormNutrientTotals1.NutrientAmounts)

    End Sub

    Private Sub FormNutrientTotals_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.NutrientTotalsTableAdapter1.Fill(Me.FoodDataSetFormNutrientTotals1.NutrientTotals)
        Me.NutrientAmountsTableAdapter1.Fill(Me.FoodDataSetFormNutrientTotals1.NutrientAmounts)

    End Sub
End Class
