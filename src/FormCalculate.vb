' Builds a diet from the foods marked for use: it loads the food, RDA and nutrient-total tables,
' finds each food's amount by simplex pivoting, and then saves the amounts and the nutrient totals
' they produce. Load runs TableAdapterFill and then Calculate, and the shared NoSolution flag,
' which either one can set, makes Load close the form. Calculate writes its coefficients to a
' temporary text file as blocks ending in "#", reads them back into a matrix, deletes the file and
' then pivots. The buttons open other forms to view the results.
Imports System.Data.SqlClient
Imports System.IO
Public Class FormCalculate
    ''' <summary>
    ''' Set when loading fails, a retry is cancelled, no pivot row exists or saving the amounts
    ''' fails.
    ''' </summary>
    Dim NoSolution As Boolean = False
    Private Sub FormCalculate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RDATableAdapter.Fill(Me.FoodDataSetFormCalculate.RDA)
        Me.NutrientAmountsTableAdapter.Fill(Me.FoodDataSetFormCalculate.NutrientAmounts)
        Me.FoodTableAdapter.Fill(Me.FoodDataSetFormCalculate.Food)
        TableAdapterFill()
        If Not NoSolution Then Calculate()
        If NoSolution = True Then Me.Close() : Exit Sub
        ' Row 0 of NutrientAmounts holds the totals that Calculate has just written, so this
        ' warning reflects the solved diet.
        If Me.FoodDataSetFormCalculate.NutrientAmounts.Rows(0).Item("Energy") > 2000 Or Me.FoodDataSetFormCalculate.NutrientAmounts.Rows(0).Item("Carbohydrate") > 230 Then MessageBox.Show("You are unlikely to lose weight with the choices you have made.", "WARNING!")
    End Sub
    Private Sub TableAdapterFill()
        Try
            Me.FoodTableAdapter.Fill(Me.FoodDataSetFormCalculate.Food)
            Me.RDATableAdapter.Fill(Me.FoodDataSetFormCalculate.RDA)
            Me.NutrientAmountsTableAdapter.Fill(Me.FoodDataSetFormCalculate.NutrientAmounts)
        Catch sqlExc As SqlException
            ' These error numbers are retried after one second if the user chooses to retry. Any
            ' other error shows two messages, and it or a cancelled retry marks the diet as not
            ' possible, so Load closes the form without calculating.
            If sqlExc.Number = -2 Or sqlExc.Number = 15372 Or sqlExc.Number = 4064 Then
                System.Threading.Thread.Sleep(1000) 'wait 1 sec
                ' Retry calls this method again, so loading repeats until a fill succeeds, another
                ' error number occurs or the user cancels.
                If MessageBox.Show("The database did not respond. Try loading again?", "Problem", MessageBoxButtons.RetryCancel) = DialogResult.Retry Then TableAdapterFill() Else NoSolution = True
            Else
                MessageBox.Show(sqlExc.Message & " " & sqlExc.Number & ". You need to Turn Off your computer and then back on.")
                MessageBox.Show(sqlExc.Message & " " & sqlExc.Number & ". Please report this error to support@nutrition.example.")
                NoSolution = True
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Each used food gets a matrix row, and a bottom objective row is added. Each constraint gets
    ''' a column: column 0 holds each food's object value, columns 1 to 24 the nutrients, then one
    ''' column per Min or Max limit, one slack column per food and a last column for ratios. When
    ''' pivoting ends, the bottom row under the slack columns gives the food amounts.
    ''' </summary>
    Private Sub Calculate()
        'This routine uses Simplex methods to calculate the nutrient amounts
        Dim Sw As New StreamWriter("C:\Documents and Settings\" & System.Environment.UserName & "\Application Data\Naughty but Nice Diet\Data.txt")
        Dim Sr As StreamReader
        ' A blank header gives the first block the same shape as the named blocks: header, one
        ' value per used food, a constant, then "#".
        Sw.WriteLine(" ")

        'Fill Data.txt with Simplex data
        Dim FoodID As Integer
        Dim K, NoOfRows, NoOfColumns, NoOfMinMax As Int16
        Dim J, R As Int16
        Dim NutrientTotal, Value As Double

        Try
        'Data.txt gets what conbines to be the object row
        For Each ROW1 As DataRow In Me.FoodDataSetFormCalculate.Food.Rows
            ' Every loop tests UseThis the same way and walks Food in the same order, so each used
            ' food keeps one position in every block and in the matrix.
            If ROW1.Item("UseThis") = "Y" Or ROW1.Item("UseThis") = "y" Then
                ' Fibre is subtracted only if it does not exceed carbohydrate. For example, energy
                ' 100, carbohydrate 20, fibre 5, protein 10, fat 3 and sugars 4 give 112; with
                ' fibre 25 they give 117.
                If ROW1.Item("Carbohydrate") >= ROW1.Item("Fibre") Then
                    Value = ROW1.Item("Energy") + ROW1.Item("Carbohydrate") - ROW1.Item("Fibre") - ROW1.Item("Protein") + ROW1.Item("Fat") + ROW1.Item("Sugars")
                Else
                    Value = ROW1.Item("Energy") + ROW1.Item("Carbohydrate") - ROW1.Item("Protein") + ROW1.Item("Fat") + ROW1.Item("Sugars")
                End If
                Sw.WriteLine(Value)
            End If
        Next
        Sw.WriteLine(0) 'If available calories = 0 then food amounts will be zero.
        Sw.WriteLine("#")

        'Data.txt gets matrix rows
        For K = 2 To 25
            Sw.WriteLine("RDA " & K - 1)
            For Each ROW1 As DataRow In Me.FoodDataSetFormCalculate.Food.Rows 'K is the column no. A foods without amounts equals zero.
                If ROW1.Item("UseThis") = "Y" Or ROW1.Item("UseThis") = "y" Then Sw.WriteLine(ROW1.Item(K))
            Next
            Sw.WriteLine(-Me.FoodDataSetFormCalculate.RDA.Rows(0).Item(K))
            Sw.WriteLine("#")
        Next

        'Data.txt gets Min lines
        For Each ROW1 As DataRow In Me.FoodDataSetFormCalculate.Food.Rows
            ' Only minimums above zero get a block, which puts 1 at the limited food and uses the
            ' negated minimum as its constant.
            If (ROW1.Item("UseThis") = "Y" Or ROW1.Item("UseThis") = "y") And ROW1.Item("MinValue") > 0 Then
                FoodID = ROW1.Item("FoodID")
                Sw.WriteLine("Min " & ROW1.Item("Food"))
                For Each ROW2 As DataRow In Me.FoodDataSetFormCalculate.Food.Rows
                    If ROW2.Item("UseThis") = "Y" Or ROW2.Item("UseThis") = "y" Then
                        If ROW2.Item("FoodID") = FoodID Then
                            Sw.WriteLine(1)
                        Else
                            Sw.WriteLine(0)
                        End If
                    End If
                Next
                Sw.WriteLine(-ROW1.Item("MinValue"))
                Sw.WriteLine("#")
            End If
        Next

        'Data.txt gets Max lines
        For Each ROW1 As DataRow In Me.FoodDataSetFormCalculate.Food.Rows
            ' A negative maximum adds no block, while a maximum of zero does; the block puts -1 at
            ' the food and uses the maximum as its constant.
            If (ROW1.Item("UseThis") = "Y" Or ROW1.Item("UseThis") = "y") And ROW1.Item("MaxValue") >= 0 Then
                FoodID = ROW1.Item("FoodID")
                Sw.WriteLine("Max " & ROW1.Item("Food"))
                For Each ROW2 As DataRow In Me.FoodDataSetFormCalculate.Food.Rows
                    If ROW2.Item("UseThis") = "Y" Or ROW2.Item("UseThis") = "y" Then
                        If ROW2.Item("FoodID") = FoodID Then
                            Sw.WriteLine(-1)
                        Else
                            Sw.WriteLine(0)
                        End If
                    End If
                Next
                Sw.WriteLine(ROW1.Item("MaxValue"))
                Sw.WriteLine("#")
            End If
        Next
        Finally
            Sw.Close()
        End Try

        ' These counts must match the blocks written above. For example, 3 used foods with one Min
        ' and two Max limits give NoOfMinMax 27, 32 columns and 4 rows, with slack columns 28 to
        ' 30 and ratios in column 31.
        R = 0 'R is no. of rows for the simplex matrix 
        NoOfMinMax = 0
        For Each ROW As DataRow In Me.FoodDataSetFormCalculate.Food.Rows
            If ROW.Item("UseThis") = "Y" Or ROW.Item("UseThis") = "y" Then
                R = R + 1
                If ROW.Item("MinValue") > 0 Then NoOfMinMax = NoOfMinMax + 1
                If ROW.Item("MaxValue") >= 0 Then NoOfMinMax = NoOfMinMax + 1
            End If
        Next
        NoOfMinMax = NoOfMinMax + 24 ' 24 = 25 RDAs - the object row. (RDA totals are found in equations to be satisfyed.)
        NoOfColumns = R + NoOfMinMax + 2 'one extra col for object coefficient and one for results
        NoOfRows = R + 1
        Dim Matrix(0 To NoOfRows - 1, 0 To NoOfColumns - 1) As Double

        Sr = New StreamReader("C:\Documents and Settings\" & System.Environment.UserName & "\Application Data\Naughty but Nice Diet\Data.txt")
        Try
        'Fill matrix
        For J = 0 To NoOfMinMax 'get object row and RDA rows
            ' Each block fills one column: its header and "#" are skipped, and the R food values
            ' plus the constant fill rows 0 to R, each multiplied by 1.1111.
            Sr.ReadLine()
            For K = 0 To R
                Matrix(K, J) = Sr.ReadLine
                Matrix(K, J) = Matrix(K, J) * 1.1111
            Next
            Sr.ReadLine()
        Next
        For J = NoOfMinMax + 1 To NoOfColumns - 2 'get Min and Max rows
            Sr.ReadLine()
            For K = 0 To R
                ' Row K gets its 1 in column NoOfMinMax+1+K, so the slack columns form an identity
                ' over rows 0 to R-1, and the bottom row stays zero in them.
                If J - K = NoOfMinMax + 1 Then
                    Matrix(K, J) = 1
                Else
                    Matrix(K, J) = 0
                End If
            Next
            Sr.ReadLine()
        Next
        Finally
            Sr.Close()
            ' The file is deleted in Finally, so it is removed even when reading fails.
            File.Delete("C:\Documents and Settings\" & System.Environment.UserName & "\Application Data\Naughty but Nice Diet\Data.txt")
        End Try

        'calculate simplex pivot
        Dim MostNeg, Ratio, RatioMin, Pivot As Double
        Dim NIterate, RatioMinRow, NoSolutionCount As Int16
        Dim MostNegx As Int16
        Dim Check2 As Boolean
        NoSolutionCount = 0
        NIterate = 0
        Do
            NIterate = NIterate + 1
            MostNeg = 0.0
            ' Column 0, which holds the right-hand side, and the ratio column are left out of this
            ' scan.
            For J = 1 To NoOfMinMax + R 'find column with most negative Z-coefficient
                If Matrix(R, J) < MostNeg Then
                    MostNeg = Matrix(R, J)
                    MostNegx = J
                End If
            Next J
            If MostNeg = 0 Then MessageBox.Show("MostNegx is 0") 'just to check
            If MostNeg = 0 Then MessageBox.Show("NIterate " & NIterate)
            ' A row whose entry in the entering column is not positive gets ratio 0, which the
            ' searches below skip.
            For K = 0 To R - 1 'calculate ratios of the result column to the most negative column
                If Matrix(K, MostNegx) > 0 Then
                    Matrix(K, NoOfMinMax + R + 1) = Matrix(K, 0) / Matrix(K, MostNegx)
                Else
                    Matrix(K, NoOfMinMax + R + 1) = 0
                End If
            Next K
            RatioMin = 0.0
            For K = 0 To R - 1 'look for smallest ratio
                If Matrix(K, NoOfMinMax + R + 1) > RatioMin Then
                    RatioMin = Matrix(K, NoOfMinMax + R + 1)
                    RatioMinRow = K
                    Exit For
                Else
                    NoSolutionCount = NoSolutionCount + 1
                End If
            Next K
            ' A ratio of 0 here means no row has a positive ratio, so there is no pivot row.
            If RatioMin = 0 Then
                MessageBox.Show("No diet possible. Try adding more foods.")
                NoSolution = True
                Exit Sub
            End If
            ' The strict comparison keeps the earlier row when ratios tie.
            For K = 0 To R - 1
                If Matrix(K, NoOfMinMax + R + 1) > 0 And Matrix(K, NoOfMinMax + R + 1) < RatioMin Then
                    RatioMin = Matrix(K, NoOfMinMax + R + 1)
                    RatioMinRow = K
                End If
            Next K
            ' Dividing by the pivot puts a 1 in the entering column; subtracting multiples of that
            ' row then clears the column in every other row, the bottom row included. The ratio
            ' column is not updated.
            Pivot = Matrix(RatioMinRow, MostNegx)
            For J = 0 To NoOfMinMax + R '***divide the Pivot row by the Pivot
                Matrix(RatioMinRow, J) = Matrix(RatioMinRow, J) / Pivot
            Next J
            For K = 0 To RatioMinRow - 1
                'Ratio is the divisor in each row used for zeroing that row
                Ratio = Matrix(K, MostNegx)
                For J = 0 To NoOfMinMax + R
                    Matrix(K, J) = Matrix(K, J) - Ratio * Matrix(RatioMinRow, J)
                Next J
            Next K
            For K = RatioMinRow + 1 To R
                Ratio = Matrix(K, MostNegx)
                For J = 0 To NoOfMinMax + R
                    Matrix(K, J) = Matrix(K, J) - Ratio * Matrix(RatioMinRow, J)
                Next J
            Next K
            Check2 = True
            For J = 1 To NoOfMinMax + R
                If Matrix(R, J) < 0 Then Check2 = False : Exit For
            Next J
        Loop Until Check2 = True
        ' J starts just before the first slack column, so the first used food reads column
        ' NoOfMinMax+1 and the next one reads the following column. Values at or below 0.00001 are
        ' stored as 0.
        J = NoOfMinMax
        For Each ROW As DataRow In Me.FoodDataSetFormCalculate.Food.Rows
            If ROW.Item("UseThis") = "Y" Or ROW.Item("UseThis") = "y" Then
                J = J + 1 'J is column
                If Matrix(R, J) > 0.00001 Then
                    ROW.Item("Amount") = Matrix(R, J)
                Else
                    ROW.Item("Amount") = 0
                End If
            Else
                ROW.Item("Amount") = 0
            End If
        Next
        ' On a save error the totals below are not written.
        Try
            FoodTableAdapter.Update(Me.FoodDataSetFormCalculate.Food)
        Catch ex As System.Data.SqlClient.SqlException
            MessageBox.Show("No diet possible. Try adding more foods.")
            NoSolution = True
            Exit Sub
        End Try

        ' Nutrient K is taken from Food column K+1, the same columns used for the RDA blocks. It
        ' is multiplied by column index 29, summed over the used foods and stored in column K of
        ' NutrientAmounts row 0.
        For K = 1 To 24 ' Y row for NutrientAmounts table get written to
            NutrientTotal = 0
            For Each ROW2 As DataRow In Me.FoodDataSetFormCalculate.Food.Rows 'go down the Food table
                If ROW2.Item("UseThis") = "Y" Or ROW2.Item("UseThis") = "y" Then
                    NutrientTotal = NutrientTotal + (ROW2.Item(K + 1) * ROW2.Item(29))
                End If
            Next
            Me.FoodDataSetFormCalculate.NutrientAmounts.Rows(0).Item(K) = NutrientTotal
        Next
        NutrientAmountsTableAdapter.Update(Me.FoodDataSetFormCalculate.NutrientAmounts)
    End Sub

    ''' <summary>
    ''' Each click opens a new non-modal form and leaves this one open.
    ''' </summary>
    Private Sub ButtonViewFoods_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonViewFoods.Click
        Dim ObjFormViewFoods As New FormViewFoods()
        ObjFormViewFoods.Show()
    End Sub
    Private Sub ButtonViewNutrients_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonViewNutrients.Click
        Dim ObjFormNutrientTotals As New FormNutrientTotals()
        ObjFormNutrientTotals.Show()
    End Sub

    ''' <summary>
    ''' Validate and EndEdit commit any pending edits before the update sends the Food table.
    ''' </summary>
    Private Sub FoodBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.FoodBindingSource.EndEdit()
        Me.FoodTableAdapter.Update(Me.FoodDataSetFormCalculate.Food)
    End Sub

End Class
