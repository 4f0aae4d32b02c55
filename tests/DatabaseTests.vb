''' <summary>
''' Checks that the generated TableAdapters read the shipped database through the SQLite-backed
''' connection, finding fourteen foods, one RDA row, a known food name and the RDA energy.
''' </summary>
Public Class DatabaseTests
    Inherits ProgramTest

    <Fact>
    Public Sub TheProgramsTableAdaptersFillFoodAndRdaFromTheShippedDatabase()
        Dim data As New FoodDataSetForm1
        Assert.Equal(14, New FoodDataSetForm1TableAdapters.FoodTableAdapter().Fill(data.Food))
        Assert.Equal(1, New FoodDataSetForm1TableAdapters.RDATableAdapter().Fill(data.RDA))
        Assert.Equal("Spinach, raw, 100 g", data.Food.Select("FoodID = 4")(0)("Food"))
        Assert.Equal(1800.0F, data.RDA(0).Energy)
    End Sub
End Class
