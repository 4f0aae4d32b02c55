''' <summary>Produce Diet (FormCalculate) and its windows Food Amounts and Nutrient Totals.</summary>
Public Class DietTests
    Inherits ProgramTest

    ''' <summary>
    ''' These are the nutrient columns shared by Food, RDA and NutrientAmounts;
    ''' AssertTheDietMeetsTheRda checks each of them.
    ''' </summary>
    Private Shared ReadOnly Nutrients() As String = {"Energy", "Protein", "Fat", "Carbohydrate", "Fibre", "Sugars", "Calcium", "Iron", "Magnesium", "Phosphorus", "Potassium", "Sodium", "Zinc", "Vitamin_C", "Thiamin", "Riboflavin", "Niacin", "Pantothenic_acid", "Vitamin_B6", "Folic_acid", "Vitamin_B12", "Vitamin_A", "Vitamin_E", "Vitamin_D"}

    ''' <summary>Opens Produce Diet as the main window's button does; returns the messages it shows.</summary>
    Private Shared Function ProduceDiet() As List(Of String)
        ' Show returns at once, and the message-answering timer collects any boxes raised while
        ' the form is shown.
        Return MessagesShownBy(Sub() Call New FormCalculate().Show())
    End Function

    Private Function Amount(ByVal food As String) As Double
        ' The prefix match lets "Almonds" find "Almonds, ..., 100 g"; ExecuteScalar returns only
        ' the first matching row's amount.
        Return CDbl(Sql("SELECT Amount FROM Food WHERE Food LIKE @p0", food & "%"))
    End Function

    ''' <summary>Each food's amount lies within its minimum and maximum, and each nutrient's total
    ''' (its sum over the foods, which NutrientAmounts must hold) meets the RDA.</summary>
    Private Sub AssertTheDietMeetsTheRda()
        ' The 0.00001 slack absorbs floating-point rounding in the stored amounts, so an amount a
        ' hair past a bound still passes.
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM Food WHERE Amount < MinValue - 0.00001 OR Amount > MaxValue + 0.00001"))
        For Each nutrient As String In Nutrients
            ' Foods whose UseThis is not 'y' are left out, so an unused food's amount must not
            ' count toward the total.
            Dim total As Double = CDbl(Sql("SELECT SUM(" & nutrient & " * Amount) FROM Food WHERE UseThis = 'y'"))
            ' The tolerance is relative plus absolute: for a total of 1800 it is 1800 × 0.000001 +
            ' 0.0001 = 0.0019.
            Assert.Equal(total, CDbl(Sql("SELECT " & nutrient & " FROM NutrientAmounts")), total * 0.000001 + 0.0001)
            ' The lower bound allows a 0.001% shortfall, so an RDA of 1800 accepts 1799.982; there
            ' is no upper limit.
            Assert.InRange(total, CDbl(Sql("SELECT " & nutrient & " FROM RDA")) * 0.99999, Double.MaxValue)
        Next
    End Sub

    <Fact>
    Public Sub ProduceDietWritesAmountsWhoseTotalsMeetTheRda()
        Assert.Empty(ProduceDiet())

        AssertTheDietMeetsTheRda()
        ' Chicken breast ends at 2.0, which the Food Amounts test shows in red as its maximum.
        Assert.Equal(2.0, Amount("Chicken breast"), 5)
        Assert.Equal(0.2353, Amount("Almonds"), 4)
    End Sub

    <Fact>
    Public Sub AFoodNotUsedGetsNothingAMinimumIsMetAndAMaximumOfZeroLeavesTheFoodOut()
        ' Amount = 3 gives the unused food a leftover amount, so the check below shows the
        ' calculation clears it to 0.
        Sql("UPDATE Food SET UseThis = 'n', Amount = 3 WHERE Food LIKE 'Yogurt%'")
        ' Banana's result is exactly 1.2, so this minimum is the binding limit, not a value the
        ' diet would reach anyway.
        Sql("UPDATE Food SET MinValue = 1.2 WHERE Food LIKE 'Banana%'")
        Sql("UPDATE Food SET MaxValue = 0 WHERE Food LIKE 'Chicken%'")

        Assert.Empty(ProduceDiet())

        AssertTheDietMeetsTheRda()
        Assert.Equal(0.0, Amount("Yogurt"))
        Assert.Equal(1.2, Amount("Banana"), 5)
        Assert.Equal(0.0, Amount("Chicken"))
    End Sub

    <Fact>
    Public Sub ProduceDietSaysNoDietIsPossibleWhenTheChosenFoodsCannotMeetTheRda()
        ' Without almonds the other foods, even at their maximums, give too little vitamin E.
        Sql("UPDATE Food SET UseThis = 'n' WHERE Food LIKE 'Almonds%'")

        ' This is the only message, and no weight warning follows it.
        Assert.Equal({"No diet possible. Try adding more foods."}, ProduceDiet())
    End Sub

    <Fact>
    Public Sub ProduceDietWarnsWhenTheDietHasOver230GramsOfCarbohydrate()
        ' Pinning these starchy foods at their maximums pushes carbohydrate above 230 g while
        ' energy stays under 2000, and the test expects exactly the weight warning.
        Sql("UPDATE Food SET MinValue = MaxValue WHERE Food LIKE 'Bread%' OR Food LIKE 'Potato%' OR Food LIKE 'Oats%'")

        Assert.Equal({"You are unlikely to lose weight with the choices you have made."}, ProduceDiet())
        Assert.InRange(CDbl(Sql("SELECT Carbohydrate FROM NutrientAmounts")), 230.001, 1000)
        Assert.InRange(CDbl(Sql("SELECT Energy FROM NutrientAmounts")), 0, 2000)
    End Sub

    <Fact>
    Public Sub FoodAmountsListsTheDietByNameWithAmountsAtTheirMaximumRedAndAboveTheirMinimumGreen()
        ProduceDiet()
        ' ProduceDiet leaves FormCalculate open, so it is found among the open forms.
        Dim calculate As FormCalculate = OpenForm(Of FormCalculate)()
        calculate.ButtonViewFoods.PerformClick()
        Dim form As FormViewFoods = OpenForm(Of FormViewFoods)()

        Dim rows As List(Of DataGridViewRow) = form.FoodAmountDataGridView.Rows.Cast(Of DataGridViewRow)().ToList()
        Dim names As List(Of String) = rows.Select(Function(r) CStr(r.Cells(0).Value)).ToList()
        ' Only foods with a positive amount are listed; 0-amount foods, such as unused ones, are
        ' absent.
        Assert.Equal(CLng(Sql("SELECT COUNT(*) FROM Food WHERE Amount > 0")), names.Count)
        ' The names must already be in ordinal order, which is a case-sensitive comparison by
        ' character code.
        Assert.Equal(names.OrderBy(Function(n) n, StringComparer.Ordinal), names)
        ' This looks up a food's amount-cell colour by name prefix; Single throws if the prefix
        ' matches no row or several rows.
        Dim colour As Func(Of String, Color) = Function(food) rows.Single(Function(r) CStr(r.Cells(0).Value).StartsWith(food)).Cells(1).Style.ForeColor
        Assert.Equal(Color.Red, colour("Chicken breast"))
        Assert.Equal(Color.LimeGreen, colour("Almonds"))
        ' Orange keeps the default colour, matching neither the red rule nor the green rule.
        Assert.Equal(Color.Empty, colour("Orange"))
        Assert.True(form.LabelRed.Visible)
        Assert.True(form.LabelGreen.Visible)
    End Sub

    <Fact>
    Public Sub NutrientTotalsShowsTheTotalsThatProduceDietWrote()
        ProduceDiet()
        OpenForm(Of FormCalculate)().ButtonViewNutrients.PerformClick()
        Dim form As FormNutrientTotals = OpenForm(Of FormNutrientTotals)()

        ' The displayed text is parsed back and compared to 4 decimals, so display rounding within
        ' that passes.
        Assert.Equal(CDbl(Sql("SELECT Iron FROM NutrientAmounts")), CDbl(form.IronTextBox1.Text), 4)
        ' The diet's energy lands on the RDA's 1800 exactly and is shown without decimals.
        Assert.Equal("1800", form.EnergyTextBox1.Text)
    End Sub
End Class
