''' <summary>
''' Fills the FoodAmount and Food tables when the form loads, then colours the amount cell of
''' matching grid rows. An amount at or above MaxValue turns red, one just above MinValue turns
''' green, and the matching legend label is shown.
''' </summary>
Public Class FormViewFoods

    Private Sub FormViewFoods_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.FoodAmountTableAdapter.Fill(Me.FoodDataSetFormViewFoods.FoodAmount)
        Me.FoodTableAdapter.Fill(Me.FoodDataSetFormViewFoods.Food)
        Dim rowAmount As DataRow
        Dim rowGrid As DataGridViewRow
        For Each rowAmount In Me.FoodDataSetFormViewFoods.FoodAmount.Rows 'colour amounts
            ' Rows whose MinValue equals MaxValue are never coloured.
            If Not rowAmount.Item("MinValue") = rowAmount.Item("MaxValue") Then
                If rowAmount.Item("Amount") >= rowAmount.Item("MaxValue") Then
                    'red colouring
                    For Each rowGrid In FoodAmountDataGridView.Rows
                        ' Grid rows are matched by the food in their first cell.
                        If rowGrid.Cells(0).Value = rowAmount.Item("Food") Then
                            rowGrid.Cells(1).Style.ForeColor = Color.Red
                        End If
                    Next
                    LabelRed.Visible = True
                ElseIf rowAmount.Item("Amount") > rowAmount.Item("MinValue") * 1.000001 Then
                    'Green colouring
                    For Each rowGrid In FoodAmountDataGridView.Rows
                        ' Reached only when Amount exceeds MinValue times 1.000001, so an Amount
                        ' of 50 with MinValue 50 stays uncoloured.
                        If rowGrid.Cells(0).Value = rowAmount.Item("Food") Then
                            rowGrid.Cells(1).Style.ForeColor = Color.LimeGreen
                        End If
                    Next
                    ' The legend label appears only if at least one amount was coloured green.
                    LabelGreen.Visible = True
                End If
            End If
        Next
    End Sub
End Class
