''' <summary>The Food Data button's window, FormFooda, on the shipped foods.</summary>
Public Class FoodDataTests
    Inherits ProgramTest

    ''' <summary>
    ''' xUnit builds a new instance per test, so each test gets a fresh form over its own database
    ''' copy; the constructor shows it so its Load runs.
    ''' </summary>
    Private ReadOnly form As New FormFooda

    Public Sub New()
        form.Show()
    End Sub

    Private Function Food(ByVal name As String) As DataRow
        ' This is an exact-name filter; indexing with (0) throws if no food has that name.
        Return form.FoodDataSetFormFood.Food.Select("Food = '" & name & "'")(0)
    End Function

    Private Function Save() As List(Of String)
        ' The save click runs the form's checks, and any message box it raises is answered and
        ' returned.
        Return MessagesShownBy(Sub() form.FoodBindingNavigatorSaveItem.PerformClick())
    End Function

    <Fact>
    Public Sub SaveDataWritesEveryChangeAndCloses()
        Food("Oats, rolled, dry, 100 g")("Energy") = 380
        ' Save must also carry a deleted row through to the database.
        Food("Banana, raw, 100 g").Delete()
        ' Mono's BindingSource leaves the new food last without moving to it, so the user moves there.
        form.BindingNavigatorAddNewItem.PerformClick()
        form.BindingNavigatorMoveLastItem.PerformClick()
        CType(form.FoodBindingSource.Current, DataRowView)("Food") = "Rice, white, boiled, 100 g"

        ' No message means every check passed and the save went ahead.
        Assert.Empty(Save())

        Assert.True(form.IsDisposed)
        Assert.Equal(380.0, Sql("SELECT Energy FROM Food WHERE Food = 'Oats, rolled, dry, 100 g'"))
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM Food WHERE Food = 'Banana, raw, 100 g'"))
        ' The new food was given only a name, yet it is stored with UseThis "y", the default a new
        ' food gets.
        Assert.Equal("y", Sql("SELECT UseThis FROM Food WHERE Food = 'Rice, white, boiled, 100 g'"))
    End Sub

    <Fact>
    Public Sub SaveDataRefusesANegativeValueAndAMaximumBelowTheMinimum()
        Dim oats As DataRow = Food("Oats, rolled, dry, 100 g")
        oats("Iron") = -1
        ' A negative nutrient value is refused, and the message names the food and quotes the
        ' value.
        Assert.Equal({"In 'Oats, rolled, dry, 100 g' you have entered a negative value (-1)."}, Save())
        oats("Iron") = 4
        oats("MinValue") = 2
        oats("MaxValue") = 1
        ' Once the negative value is fixed, the next check refuses a maximum below the minimum.
        Assert.Equal({"For 'Oats, rolled, dry, 100 g' you have set the Maximum Amount to less than the Minimum Amount."}, Save())

        Assert.False(form.IsDisposed)
        ' Neither refused save wrote anything: the database still holds Iron 4.25 and MinValue 0
        ' for FoodID 1, although the row in memory holds 4 and 2.
        Assert.Equal(4.25, CDbl(Sql("SELECT Iron FROM Food WHERE FoodID = 1")), 5)
        Assert.Equal(0.0, Sql("SELECT MinValue FROM Food WHERE FoodID = 1"))
    End Sub

    <Fact>
    Public Sub AFoodNameOrUseThisOfTheWrongLengthDisablesTheNavigator()
        ' 51 characters is one over the 50 limit, so a message shows and the navigator is disabled
        ' until the text is valid again.
        Assert.Equal({"The length of 'Food' is too long. The maximum is 50."}, MessagesShownBy(Sub() form.FoodTextBox.Text = New String("x"c, 51)))
        Assert.False(form.FoodBindingNavigator.Enabled)
        form.FoodTextBox.Text = "Oats"
        Assert.True(form.FoodBindingNavigator.Enabled)
        ' An empty name also disables the navigator.
        form.FoodTextBox.Text = ""
        Assert.False(form.FoodBindingNavigator.Enabled)
        form.FoodTextBox.Text = "Oats"

        ' "yy" is neither y nor n, so it is refused like an over-long name.
        Assert.Equal({"'Use this food' should only have the value y or n."}, MessagesShownBy(Sub() form.UseThisTextBox.Text = "yy"))
        Assert.False(form.FoodBindingNavigator.Enabled)
        form.UseThisTextBox.Text = "n"
        Assert.True(form.FoodBindingNavigator.Enabled)
        form.UseThisTextBox.Text = ""
        Assert.False(form.FoodBindingNavigator.Enabled)
    End Sub

    <Fact>
    Public Sub ItsLinksOpenTheNutrientAndAmountInformation()
        ' Raise calls the protected OnLinkClicked, so the handlers bound by Handles run as they
        ' would on a real click.
        Raise(form.LinkLabelNutrientInformation, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(form.LinkLabelNutrientInformation.Links(0)))
        Raise(form.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(form.LinkLabel1.Links(0)))

        Assert.Contains("mcg_RAE", OpenForm(Of FormNutrientInformation)().LabelNutrientInformation.Text)
        Assert.Contains("the most of this food", OpenForm(Of FormMinValue)().LabelMinValue.Text)
    End Sub
End Class
