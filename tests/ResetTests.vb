''' <summary>The Reset button's window, FormReset.</summary>
Public Class ResetTests
    Inherits ProgramTest

    ''' <summary>
    ''' This counts foods that differ from the reset defaults.
    ''' </summary>
    Private Const Changed As String = "SELECT COUNT(*) FROM Food WHERE MinValue <> 0 OR UseThis <> 'y'"

    Private ReadOnly form As New FormReset

    Public Sub New()
        ' The rows are changed before Show, so the form's Load reads them; the two patterns match
        ' three foods, as the count of 3 below shows.
        Sql("UPDATE Food SET MinValue = 0.5, UseThis = 'n' WHERE Food LIKE 'Milk%' OR Food LIKE 'Egg%'")
        form.Show()
    End Sub

    <Fact>
    Public Sub ItsButtonSetsEveryFoodsMinimumTo0AndUsesItAgain()
        ' The click resets every row, saves and closes the form.
        form.ButtonReset.PerformClick()

        Assert.True(form.IsDisposed)
        Assert.Equal(0L, Sql(Changed))
        ' MaxValue is left alone, so Egg keeps 1.5.
        Assert.Equal(1.5, Sql("SELECT MaxValue FROM Food WHERE Food LIKE 'Egg%'"))
    End Sub

    <Fact>
    Public Sub ClosingItAnyOtherWayChangesNothing()
        ' Closing without the button leaves all three changed foods as they were.
        form.Close()

        Assert.Equal(3L, Sql(Changed))
    End Sub
End Class
