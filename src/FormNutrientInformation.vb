''' <summary>
''' Information window; FormFooda's nutrient link opens it to show units in
''' LabelNutrientInformation.
''' </summary>
Public Class FormNutrientInformation

End Class
