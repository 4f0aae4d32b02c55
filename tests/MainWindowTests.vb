''' <summary>
''' The main window's own jobs that a test reaches without its Load, whose random internet check
''' can end the process: the save at close and the wrong product key.
''' </summary>
Public Class MainWindowTests
    Inherits ProgramTest

    <Fact>
    Public Sub ClosingWritesBothTablesAsTheDatabaseHoldsThemToRdaTxtAndFoodTxt()
        Sql("UPDATE Food SET Energy = 400 WHERE Food LIKE 'Oats%'")

        Using form As New Form1
            ' Raising OnFormClosing runs the close handler without showing the form, so Load and
            ' its internet check never run.
            Raise(form, "OnFormClosing", New FormClosingEventArgs(CloseReason.UserClosing, False))
        End Using

        ' The literal Windows path is read just as the program writes it; elsewhere it names a
        ' file in the test's working folder.
        Dim rda() As String = File.ReadAllLines(AppDataFile("RDA.txt"))
        Assert.Equal({"Woman 19-30", "1800", "46"}, rda.Take(3))
        ' Skipping 23 lines leaves exactly 3, so RDA.txt has 26 lines: the person type, 24
        ' nutrients and the EndOfFile marker.
        Assert.Equal({"15", "15", "EndOfFile"}, rda.Skip(23))
        Dim food() As String = File.ReadAllLines(AppDataFile("Food.txt"))
        ' There is one line per value: 14 foods × 29 lines + the marker = 407 lines.
        Assert.Equal(14 * 29 + 1, food.Length)
        Assert.Equal({"Oats, rolled, dry, 100 g", "400"}, food.Take(2))
        Assert.Equal({"0", "1", "y", "0", "Milk, 2% fat, with vitamins A and D, 100 g"}, food.Skip(25).Take(5))
        Assert.Equal("EndOfFile", food.Last())
    End Sub

    <Fact>
    Public Sub AWrongProductKeyShowsItsMessageUntilTheTimerClearsTheBox()
        Using form As New Form1
            form.TextBoxReceiptNumber.Text = "AAAAA-BBBBB-CCCCC-DDDDD-EEEEE"
            Raise(form.ButtonRecNum, "OnClick", EventArgs.Empty)

            Dim shown As FormError = OpenForm(Of FormError)()
            Assert.Equal("Error", shown.Text)
            Assert.Equal("Not your Product Key", shown.LabelError.Text)
            ' The error window stays up for 3200 ms before the timer's tick clears it.
            Assert.Equal(3200, form.TimerError.Interval)
            Assert.True(form.TimerError.Enabled)

            ' One tick closes the error window, stops the timer and empties the key box, and no
            ' registration file is written.
            Raise(form.TimerError, "OnTick", EventArgs.Empty)

            Assert.True(shown.IsDisposed)
            Assert.False(form.TimerError.Enabled)
            Assert.Equal("", form.TextBoxReceiptNumber.Text)
            Assert.False(File.Exists(AppDataFile("Registration.inf")))
        End Using
    End Sub
End Class
