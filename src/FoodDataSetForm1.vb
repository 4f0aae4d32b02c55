''' <summary>
''' Form1's typed DataSet. Its tables Food and RDA, with their columns, are those of
''' FoodDataSetFormCalculate.
''' </summary>
Public Class FoodDataSetForm1
    Inherits FoodDataSetFormCalculate
End Class
