''' <summary>The RDA button's window, FormRDA, on the shipped RDA row.</summary>
Public Class RdaTests
    Inherits ProgramTest

    ''' <summary>
    ''' Each test gets a fresh form over its own database copy; the constructor shows it so its Load
    ''' fills RDA.
    ''' </summary>
    Private ReadOnly form As New FormRDA

    Public Sub New()
        form.Show()
    End Sub

    Private Function Save() As List(Of String)
        Return MessagesShownBy(Sub() form.RDABindingNavigatorSaveItem.PerformClick())
    End Function

    <Fact>
    Public Sub SaveDataWritesTheRowAndCloses()
        ' RDA(0) is the single shipped row.
        form.FoodDataSetFormRDA.RDA(0)("Iron") = 8
        form.FoodDataSetFormRDA.RDA(0)("Gender") = "Man 19-30"

        ' No message means the checks passed and the row was saved.
        Assert.Empty(Save())

        Assert.True(form.IsDisposed)
        Assert.Equal(8.0, Sql("SELECT Iron FROM RDA"))
        Assert.Equal("Man 19-30", Sql("SELECT Gender FROM RDA"))
    End Sub

    <Fact>
    Public Sub SaveDataRefusesANegativeValueAndAPersonTypeOfTheWrongLengthDisablesTheNavigator()
        form.FoodDataSetFormRDA.RDA(0)("Zinc") = -2
        ' Unlike Food Data's message, this one names no food, since the form holds only one row.
        Assert.Equal({"You have entered a negative value (-2)."}, Save())
        Assert.False(form.IsDisposed)
        ' The refused save wrote nothing, so Zinc keeps its shipped value of 8.
        Assert.Equal(8.0, Sql("SELECT Zinc FROM RDA"))

        ' 51 characters is one over the 50 limit, so a message shows and the navigator is
        ' disabled.
        Assert.Equal({"The length of 'Person type' is too long. The maximum is 50."}, MessagesShownBy(Sub() form.GenderTextBox.Text = New String("x"c, 51)))
        Assert.False(form.RDABindingNavigator.Enabled)
        ' An empty person type also keeps the navigator disabled.
        form.GenderTextBox.Text = ""
        Assert.False(form.RDABindingNavigator.Enabled)
        form.GenderTextBox.Text = "Woman"
        Assert.True(form.RDABindingNavigator.Enabled)
    End Sub

    <Fact>
    Public Sub ItsLinkOpensTheRdaInformation()
        ' Raise calls the protected OnLinkClicked, so the Handles-bound handler opens the
        ' information window.
        Raise(form.LinkLabelRDAInformation, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(form.LinkLabelRDAInformation.Links(0)))

        Assert.Contains("one person type's recommended daily allowance", OpenForm(Of FormRDAInformation)().LabelRDAInformation.Text)
    End Sub
End Class
