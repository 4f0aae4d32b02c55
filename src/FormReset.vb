''' <summary>
''' Returns every food to its defaults. Load fills the Food table, and the button sets each row's
''' minimum to 0 and UseThis to "y". The button then writes the table back through the adapter and
''' closes the window. Closing any other way writes nothing.
''' </summary>
Public Class FormReset

    Private Sub FormReset_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.FoodTableAdapter.Fill(Me.FoodNbNDDataSetFormReset.Food)
    End Sub

    Private Sub ButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        ' The defaults that FoodDataSetFormFood gives a new food.
        For Each row As DataRow In Me.FoodNbNDDataSetFormReset.Food.Rows
            row("MinValue") = 0
            row("UseThis") = "y"
        Next
        Me.FoodTableAdapter.Update(Me.FoodNbNDDataSetFormReset.Food)
        Me.Close()
    End Sub
End Class
