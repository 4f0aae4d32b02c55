' Loads the Food table into a typed dataset when the form opens and lets the user edit it through
' a binding navigator. On save, every row is checked before changes are written back through the
' table adapter and the form closes. While the Food or UseThis text is out of range, the
' text-change handlers disable the navigator, which blocks saving until the text is corrected.
' Save failures are reported in message boxes, and SQL timeouts offer a retry. Two links open
' other forms without waiting for them.
Imports System.Data.SqlClient

Public Class FormFooda

#Region "Data Manipulation"

    Private Sub FormFooda_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The dataset's Food table filled here feeds the binding source and is the same table the
        ' save checks walk.
        Me.FoodTableAdapter.Fill(Me.FoodDataSetFormFood.Food)

    End Sub

    Private Sub FoodBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FoodBindingNavigatorSaveItem.Click
        FoodTableAdapterUpdate()

    End Sub
    Private Sub FoodTableAdapterUpdate()

        Try
            'Complete any pending edits
            Me.Validate()
            ' EndEdit pushes the values still in the controls into the current row, so the checks
            ' below and the update see them.
            Me.FoodBindingSource.EndEdit()

            'Check the data
            Dim f As Int16
            Dim drv As DataRow
            'Check to make sure user has not entered a negative value.
            For Each drv In FoodDataSetFormFood.Food.Rows
                ' Deleted rows are skipped because their field values can't be read through the
                ' current row version.
                If drv.RowState <> DataRowState.Deleted Then
                    ' Columns 2 through 27 are checked by index. For example, -1 in column 5 stops
                    ' the loop at f = 5 and shows -1; one bad row cancels the whole save.
                    f = 2
                    While f <= 27
                        If drv(f) < 0 Then
                            MessageBox.Show("In '" & drv.Item("Food") & "' you have entered a negative value (" & drv(f) & ").", "Error")
                            Exit Sub
                        Else
                            f = f + 1
                        End If
                    End While

                    'Check to make sure maximum amounts are no less than minimum amounts.
                    If drv("MaxValue") < drv("MinValue") Then
                        'error
                        MessageBox.Show("For '" & drv.Item("Food") & "' you have set the Maximum Amount to less than the Minimum Amount.", "Error")
                        ' Leaving here writes nothing and keeps the form open with the edits still
                        ' in the dataset, so the user can correct them and save again.
                        Exit Sub
                    End If

                End If
            Next

            'Save Data
            Me.FoodTableAdapter.Update(FoodDataSetFormFood.Food)
            ' The form closes only after Update returns; any exception leaves it open.
            Me.Close()

        Catch ex As ArgumentException
            ' The offending column is identified from fixed text in the exception message,
            ' starting at character 19: seven characters for UseThis, four for Food.
            If ex.Message.Substring(19, 7) = "UseThis" Then
                MessageBox.Show("The length of 'Use this food' is too long. Enter y or n.", "Error")
            ElseIf ex.Message.Substring(19, 4) = "Food" Then
                MessageBox.Show("The length of 'Food' is too long. The maximum is 50.", "Error")
            Else
                MessageBox.Show(ex.Message, "Error")
            End If


        Catch ex As SqlException
            ' A timeout or error 15372 waits one second and then, if the user chooses to retry,
            ' reruns the whole save, checks included, by calling itself.
            If ex.Message.Substring(0, 15) = "Timeout expired" Or ex.Number = 15372 Then
                System.Threading.Thread.Sleep(1000)
                If MessageBox.Show("The database did not respond. Try saving again?", "Problem", MessageBoxButtons.RetryCancel) = DialogResult.Retry Then
                    FoodTableAdapterUpdate()
                End If

            Else
                ' Any other SQL error shows its message and number, with no retry offered.
                MessageBox.Show(ex.Message & " " & ex.Number & ". You need to Turn Off your computer and then back on. Please report this error to dietsupport@mail.example.", "Problem")
            End If

        End Try

    End Sub

    Private Sub FoodTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FoodTextBox.TextChanged
        If FoodTextBox.TextLength > 50 Then
            ' A disabled navigator takes its save button with it, so a Food name longer than 50
            ' characters can't be submitted.
            FoodBindingNavigator.Enabled = False
            MessageBox.Show("The length of 'Food' is too long. The maximum is 50.", "Error")
        End If

        If FoodTextBox.TextLength = 0 Then
            FoodBindingNavigator.Enabled = False
        End If


        ' The navigator is re-enabled only when the length is back between 1 and 50.
        If FoodTextBox.TextLength > 0 And FoodTextBox.TextLength <= 50 And FoodBindingNavigator.Enabled = False Then
            FoodBindingNavigator.Enabled = True
        End If


    End Sub

    Private Sub UseThisTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UseThisTextBox.TextChanged
        ' Exactly one character is accepted; both an empty box and a longer one disable the
        ' navigator.
        If UseThisTextBox.TextLength > 1 Then
            FoodBindingNavigator.Enabled = False
            MessageBox.Show("'Use this food' should only have the value y or n.", "Error")

        End If

        If UseThisTextBox.TextLength = 0 Then
            FoodBindingNavigator.Enabled = False
        End If

        If UseThisTextBox.TextLength = 1 And FoodBindingNavigator.Enabled = False Then
            FoodBindingNavigator.Enabled = True
        End If


    End Sub

    Private Sub LinkLabelNutrientInformation_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelNutrientInformation.LinkClicked
        ' Each click creates a new, non-modal instance, so several copies can be open at once.
        Dim FormNutrientInformation As New FormNutrientInformation

        FormNutrientInformation.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' As with the nutrient link, every click opens another independent form.
        Dim FormMinValue As New FormMinValue
        FormMinValue.Show()
    End Sub

#End Region

End Class
