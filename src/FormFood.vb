''' <summary>
''' A data-entry window for the rows of the Food table in a typed dataset, shown through
''' FoodBindingSource and its navigator. On load the table adapter fills the table. The navigator's
''' Save button runs a check of every row and, if the rows pass, writes all changes back and closes
''' the window. Handlers on the Food and UseThis text boxes switch the navigator off while a box's
''' length is out of range. Load and save both catch SQL errors, pause, and offer a retry that calls
''' the same method again. Most of the remaining handlers have empty bodies.
''' </summary>
Public Class FormFood

    ''' <summary>
    ''' Runs before the user sees the window, so the grid and boxes start out filled from the
    ''' database.
    ''' </summary>
    Private Sub FormFood_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' This line of code loads data into the 'FoodDataSetFormFood.Food' table. You can move, or remove it, as needed.
        TableAdapterFill()

    End Sub

    ''' <summary>
    ''' A retry calls this method again from inside its own Catch. The cycle repeats until a fill
    ''' succeeds, the user picks Cancel, or a different error number comes back.
    ''' </summary>
    Private Sub TableAdapterFill()
        Try
            ' Loads the database rows into the Food DataTable that FoodBindingSource and the bound
            ' controls display.
            Me.FoodTableAdapter.Fill(Me.FoodDataSetFormFood.Food)
        Catch ex As System.Data.SqlClient.SqlException
            ' These error numbers get a one second pause and, if the user chooses to retry, another
            ' fill attempt. Any other SQL error is shown to the user and the table is left as it was.
            If ex.Number = -2 Or ex.Number = 15372 Or ex.Number = 4064 Then
                ' The pause blocks the UI thread, so the window does not respond for that second.
                Threading.Thread.Sleep(1000) 'Wait 1 second and try again.
                If MessageBox.Show("The database did not respond. Try loading again?", "Problem", MessageBoxButtons.RetryCancel) = DialogResult.Retry Then TableAdapterFill()
            Else
                ' The error text and number are shown together. The window stays open with
                ' whatever rows the table already held.
                MessageBox.Show(ex.Message & " " & ex.Number & ". You need to Turn Off your computer and then back on. Please report this error to support@example.com.", "Problem")
            End If
        End Try
    End Sub

    Private Sub LinkLabelNutrientInformation_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelNutrientInformation.LinkClicked
        ' Each click creates a new, modeless instance, so repeated clicks open several windows.
        Dim FormNutrientInformation As New FormNutrientInformation
        FormNutrientInformation.Show()
    End Sub

    Private Sub FoodBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FoodBindingNavigatorSaveItem.Click

        ' All saving goes through FoodTableAdapterUpdate, so a retry after a timeout reuses the
        ' same checks.
        FoodTableAdapterUpdate()

    End Sub

    ''' <summary>
    ''' Stops at the first row that fails a check, shows one message and saves nothing. The window
    ''' stays open so the user can correct the value. Only when every row passes are all pending
    ''' inserts, edits and deletes sent in one Update call.
    ''' </summary>
    Private Sub FoodTableAdapterUpdate()
        Try
            ' Forces validation of the focused control, so a value still being typed reaches the
            ' binding.
            Me.Validate()
            ' Commits the current row edit into the DataTable. Without this, the last edit would
            ' be missing from both the checks below and the Update.
            FoodBindingSource.EndEdit()
            For Each FoodRow As DataRow In Me.FoodDataSetFormFood.Food.Rows
                ' Reading the fields of a row marked Deleted throws in ADO.NET, so deleted rows
                ' are skipped. They are still sent as deletes by Update.
                If FoodRow.RowState <> DataRowState.Deleted Then
                    ' Checks columns by position, 2 through 27 inclusive, which is 26 columns.
                    ' Columns 0 and 1 are not checked. Example: a row with -5 in column 10 shows
                    ' "... a negative value (-5)." and the save stops.
                    For ColumnNum As Int16 = 2 To 27
                        If FoodRow(ColumnNum) < 0 Then
                            MessageBox.Show("In '" & FoodRow("Food") & "' you have entered a negative value (" & FoodRow(ColumnNum) & ").", "Error")
                            ' Leaves before Update, so no row at all is written, including rows
                            ' that passed.
                            Exit Sub
                        End If
                    Next

                    ' Example: MinValue 100 with MaxValue 50 is rejected. Equal values pass,
                    ' because only strictly smaller is refused.
                    If FoodRow("MaxValue") < FoodRow("MinValue") Then
                        MessageBox.Show("For '" & FoodRow("Food") & "' you have set the Maximum Amount to less than the Minimum Amount.", "Error")
                        Exit Sub
                    End If

                End If
            Next
            ' Reached only after every non-deleted row passed both checks.
            FoodTableAdapter.Update(Me.FoodDataSetFormFood.Food)

            ' The window closes only after a successful Update. Every error path leaves it open.
            Me.Close()

        Catch ex As ArgumentException
            ' The column is found by its name starting at character 19 of the exception text, so
            ' this depends on the exact message wording. Other ArgumentExceptions show their message.
            If ex.Message.Substring(19, 7) = "UseThis" Then
                MessageBox.Show("The length of 'Use this food' is too long. Enter y or n.", "Error")
            ElseIf ex.Message.Substring(19, 4) = "Food" Then
                ' The 50-character limit here matches the one FoodTextBox_TextChanged enforces
                ' while typing.
                MessageBox.Show("The length of 'Food' is too long. The maximum is 50.", "Error")
            Else
                ' Any other argument error is shown with its own text, and nothing is saved.
                MessageBox.Show(ex.Message, "Error")
            End If

        Catch ex As SqlClient.SqlException
            ' A retry reruns the whole method, including Validate and the row checks, after a one
            ' second pause, if the user chooses to retry.
            If ex.Message.Substring(0, 15) = "Timeout expired" Or ex.Number = 15372 Then
                ' Blocks the UI thread for the pause, as the load retry does.
                Threading.Thread.Sleep(1000) 'Wait 1 second (1000 milliseconds) before trying the update again.
                If MessageBox.Show("The database did not respond. Try saving again?", "Problem", MessageBoxButtons.RetryCancel) = DialogResult.Retry Then
                    ' The rerun starts from Validate again, so any edits made since the first
                    ' attempt are checked before the second Update.
                    FoodTableAdapterUpdate()
                End If
            Else
                ' Other SQL errors end the save. The dataset keeps its unsaved changes and the
                ' window stays open.
                MessageBox.Show(ex.Message & " " & ex.Number & ". You need to Turn Off your computer and then back on. Please report this error to support@example.com.", "Problem")
            End If
        End Try
    End Sub

    Private Sub FoodBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub FoodBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Example: 51 characters disable the navigator and show a message. The message appears again
    ''' on each further keystroke while the length stays above 50. Clearing the box disables the
    ''' navigator silently. Any length from 1 to 50 turns it back on. The navigator's Enabled flag
    ''' is shared with the UseThis handler, and each handler sets it from its own box alone.
    ''' </summary>
    Private Sub FoodTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FoodTextBox.TextChanged
        'If the column is empty or too long the navigator has to be disabled.
        If FoodTextBox.TextLength > 50 Then
            FoodBindingNavigator.Enabled = False
            MessageBox.Show("The length of 'Food' is too long. The maximum is 50.", "Error")
        End If
        If FoodTextBox.TextLength = 0 Then
            FoodBindingNavigator.Enabled = False
        End If
        ' Re-enables only when it is currently off, and only for a length from 1 to 50.
        If FoodTextBox.TextLength > 0 And FoodTextBox.TextLength <= 50 And Not (FoodBindingNavigator.Enabled) Then
            FoodBindingNavigator.Enabled = True
        End If
    End Sub

    Private Sub Vitamin_ATextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Vitamin_ETextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Vitamin_DTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub MinValueTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub UseThisTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub UseThisLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub MinValueLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Vitamin_DLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub EnergyLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Vitamin_ELabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Vitamin_ALabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Vitamin_B12TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Vitamin_B12Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Folic_acidTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Folic_acidLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Vitamin_B6TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Vitamin_B6Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Pantothenic_acidTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Pantothenic_acidLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub NiacinTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub NiacinLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub RiboflavinTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub RiboflavinLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ThiaminTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ThiaminLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Vitamin_CTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Vitamin_CLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ZincTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ZincLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub SodiumTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub SodiumLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PotassiumTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PotassiumLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PhosphorusTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PhosphorusLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub MagnesiumTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub MagnesiumLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub IronTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub IronLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub CalciumTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub CalciumLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub SugarsTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub SugarsLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub FibreTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub FibreLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub CarbohydrateTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub CarbohydrateLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub FatTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub FatLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ProteinTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ProteinLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub EnergyTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Wired to the event but empty. The MaxValue against MinValue check happens only at save time.
    ''' </summary>
    Private Sub MaxValueTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaxValueTextBox.TextChanged
    End Sub

    Private Sub MaxValueLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Allows exactly one character and does not check which one, so "x" still re-enables the
    ''' navigator. Example: typing "ye" gives length 2, which disables the navigator and shows the
    ''' message. Deleting back to "y" re-enables it.
    ''' </summary>
    Private Sub UseThisTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UseThisTextBox.TextChanged
        If UseThisTextBox.TextLength > 1 Then
            FoodBindingNavigator.Enabled = False
            MessageBox.Show("'Use this food' should only have the value y or n.", "Error")
        End If
        If UseThisTextBox.TextLength = 0 Then
            ' An empty box disables the navigator without a message, as the Food handler does.
            FoodBindingNavigator.Enabled = False
        End If
        If UseThisTextBox.TextLength = 1 And Not (FoodBindingNavigator.Enabled) Then
            FoodBindingNavigator.Enabled = True
        End If
    End Sub

    Private Sub UseThisLabel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Wired to the add button but empty. Any new row comes from the navigator's own add behaviour.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Like the nutrient link, this opens a new modeless window on every click.
        Dim FormMinValue As New FormMinValue
        FormMinValue.Show()
    End Sub

    ''' <summary>
    ''' Wired to the binding source's CurrentChanged event but empty. Moving between records runs no
    ''' code here.
    ''' </summary>
    Private Sub FoodBindingSource_CurrentChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles FoodBindingSource.CurrentChanged
    End Sub

End Class
