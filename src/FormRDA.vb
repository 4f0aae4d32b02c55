' Loads the RDA table into a typed dataset when the form opens, lets the user edit it through a
' binding navigator, and writes the changes back on save. Loading and saving both catch
' SqlException, and for certain conditions they wait a second and offer Retry or Cancel, calling
' themselves again on Retry. Saving checks that columns 2 through 25 hold no negative value,
' updates the table, then closes the form. The Gender text box enables the navigator only while
' its text is 1 to 50 characters long.
Imports System.Data.SqlClient
Public Class FormRDA

    Private Sub FormRDA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TableAdapterFill()
    End Sub

    Private Sub TableAdapterFill()
        Try
            Me.RDATableAdapter.Fill(Me.FoodDataSetFormRDA.RDA)
        Catch SQLExcept As SqlException
            ' Repeatedly retry
            If SQLExcept.Number = -2 Or SQLExcept.Number = 15372 Or SQLExcept.Number = 4064 Then
                ' Each retry waits one second and, if the user chooses to retry, calls Fill again
                ' until it succeeds or another error number arrives.
                Threading.Thread.Sleep(1000)
                ' Retry recurses, so each failed attempt adds a stack frame; Cancel leaves the
                ' table as it stood.
                If MessageBox.Show("The database did not respond. Try loading again?", "Problem", MessageBoxButtons.RetryCancel) = DialogResult.Retry Then Call TableAdapterFill()
            Else
                ' For any other error number the message is shown once and no further load is
                ' attempted.
                MessageBox.Show(SQLExcept.Message & " " & SQLExcept.Number & ". You need to Turn Off your computer and then back on. Please report this error to helpdesk@mail.example.", "Problem")
            End If
        End Try

    End Sub

    Private Sub RDABindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RDABindingNavigatorSaveItem.Click
        Call RDATableAdapterUpdate()
    End Sub

    Private Sub RDATableAdapterUpdate()

        ' so delete the existing first row to avoid 'EOF' problem later
        Try
            ' Any exception here, such as the index being out of range on a short table, is
            ' swallowed so the save still proceeds.
            Me.FoodDataSetFormRDA.RDA.Rows(1).Delete()
        Catch ex As Exception
        End Try

        Try
            ' Validate and EndEdit push pending edits from the bound controls into the rows, so
            ' the check below sees the current values.
            Me.Validate()
            Me.RDABindingSource.EndEdit()

            Dim row As System.Data.DataRow
            Dim i As Int16
            ' no negative values allowed
            For Each row In Me.FoodDataSetFormRDA.RDA.Rows
                ' Deleted rows are skipped because reading their fields raises an exception.
                If row.RowState <> DataRowState.Deleted Then
                    ' Columns are checked by index, so columns 0 and 1 are never checked. A row
                    ' with -3 in column 5 stops at this message before Update, and no row is
                    ' written.
                    For i = 2 To 25
                        If row(i) < 0 Then
                            MessageBox.Show("You have entered a negative value (" & row(i) & ").", "Error")
                            Exit Sub
                        End If
                    Next i
                End If
            Next row

            ' The form closes only when Update succeeds, because any exception jumps to a handler
            ' first.
            Me.RDATableAdapter.Update(Me.FoodDataSetFormRDA.RDA)
            Me.Close()

        Catch fte As System.ArgumentException
            ' This message appears for any ArgumentException raised in the try block, whatever its
            ' source.
            MessageBox.Show("The length of 'Person type' is too long. The maximum is 50.", "Error")

        Catch SQLExcept As SqlException

            If SQLExcept.Message.Substring(0, 15) = "Timeout expired" Or SQLExcept.Number = 15372 Then
                Threading.Thread.Sleep(1000)
                ' If the user chooses to retry, the whole routine reruns, including the row delete
                ' and the negative check.
                If MessageBox.Show("The database did not respond. Try saving again?", "Problem", MessageBoxButtons.RetryCancel) = DialogResult.Retry Then
                    RDATableAdapterUpdate()
                End If
            Else
                MessageBox.Show(SQLExcept.Message & " " & SQLExcept.Number & ". You need to Turn Off your computer and then back on. Please report this error to helpdesk@mail.example.", "Problem")
            End If
        End Try
    End Sub

    Private Sub LinkLabelRDAInformation_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelRDAInformation.LinkClicked
        Dim RDAInformation As New FormRDAInformation
        RDAInformation.Show()
    End Sub

    Private Sub GenderTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenderTextBox.TextChanged
        If GenderTextBox.TextLength > 50 Then
            ' Disabling the navigator also disables its Save button, so the toolbar cannot save a
            ' name that is too long or empty.
            RDABindingNavigator.Enabled = False
            MessageBox.Show("The length of 'Person type' is too long. The maximum is 50.", "Error")
        End If

        If GenderTextBox.TextLength = 0 Then
            RDABindingNavigator.Enabled = False
        End If

        ' With 51 characters the navigator is disabled. Deleting one character brings the length
        ' to 50 and enables it again.
        If GenderTextBox.TextLength > 0 And GenderTextBox.TextLength <= 50 And Not RDABindingNavigator.Enabled Then
            RDABindingNavigator.Enabled = True
        End If
    End Sub
End Class
