''' <summary>
''' Runs the startup and shutdown of a diet program. On load it refreshes a start-menu copy of the
''' executable, colours and centres the donation and upgrade prompts, and asks a web page whether an
''' upgrade is out. It then fills the Food and RDA tables through table adapters and may import,
''' adjust or gate them. The shared Char field WeekTime, set by subWeekTime, decides whether loading
''' stops early and whether closing skips saving. On close the tables are refilled and written to
''' RDA.txt and Food.txt as one value per line, ending with an EndOfFile line; a later start reads
''' them back in the same field order when the Food table is empty. Registration is only whether
''' Registration.inf exists: subReg switches the form into key-entry mode, and ButtonRecNum_Click
''' writes that file and reruns subLoad.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Holds "y" when the upgrade page last answered with status OK and "n" otherwise; it stays the
    ''' null Char until subWeekTime first runs.
    ''' </summary>
    Dim WeekTime As Char
    ''' <summary>
    ''' Counts wrong product keys in this run; the second wrong key ends the program.
    ''' </summary>
    Dim tries As Integer = 0
    ''' <summary>
    ''' All startup work lives in subLoad so that ButtonRecNum_Click can run it again after a
    ''' successful registration.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        subLoad()
    End Sub

    ''' <summary>
    ''' Order matters: the upgrade check comes before any database access, so an available upgrade
    ''' leaves the tables unloaded. The fill must come before the import check, because that check
    ''' reads the Food row count. The text-file import runs before the shopping-list adjustment, so
    ''' the adjustment works on imported rows.
    ''' </summary>
    Private Sub subLoad()
        Dim DefaultPermissDays As Integer = 4
        Dim Info As New System.IO.DirectoryInfo("C:\Documents and Settings\" & Environment.UserName & "\Application Data")
        Dim InfoFiles As System.IO.DirectoryInfo = Info.CreateSubdirectory("Naughty but Nice Diet")
        ' Records the folder the executable runs from, overwriting the file on every start;
        ' nothing in this form reads it back.
        Dim Writer As System.IO.StreamWriter = New System.IO.StreamWriter("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Naughty but Nice Diet\Naughty but Nice Diet.inf")
        Writer.Write(My.Application.Info.DirectoryPath)
        Writer.Close()
        Dim Main As New System.IO.DirectoryInfo("C:\Documents and Settings\" & Environment.UserName & "\Start Menu\Programs")
        Dim ProgramFiles As System.IO.DirectoryInfo = Main.CreateSubdirectory("Brightfield Diet")
        Dim sourceFile As String = (My.Application.Info.DirectoryPath) & "\Naughty but Nice Diet 1.0.exe"
        Dim destFile As String = "C:\Documents and Settings\" & Environment.UserName & "\Start Menu\Programs\Brightfield Diet\Naughty but Nice Diet 1.0.exe"
        Dim sourceInfo As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(sourceFile)
        Dim destInfo As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(destFile)
        ' When the destination copy does not exist yet, its LastWriteTime reports the earliest
        ' file time the platform uses, so the first start always copies. Later starts copy only
        ' when the running executable is newer, overwriting the old copy.
        If sourceInfo.LastWriteTime > destInfo.LastWriteTime Then
            System.IO.File.Copy(sourceFile, destFile, True)
        End If
        ' Next(256) returns 0 to 255, each a valid colour channel, so the prompt gets a random
        ' colour on every start.
        Dim MyRandom As New Random
        'To return random values between 0 and range of red
        Dim MyValueR As Integer = MyRandom.Next(255 + 1)
        'To return random values between 0 and range of green 
        Dim MyValueG As Integer = MyRandom.Next(255 + 1)
        'To return random values between 0 and range of blue 
        Dim MyValueB As Integer = MyRandom.Next(255 + 1)
        ' Next(2) returns 0 or 1, giving each of the two wordings an even chance.
        Dim messages As Integer = MyRandom.Next(2)
        If messages = 1 Then
            Me.LabelContribute.Text = "To contribute to the maintenance costs of this software:- click"
        Else
            Me.LabelContribute.Text = "To support the development of this program:- click"
        End If
        Me.LabelContribute.ForeColor = Color.FromArgb(MyValueR, MyValueG, MyValueB)
        'Center label and corresponding linklabel on the screen
        Me.LabelContribute.Left = Int(((Me.Width - (Me.LabelContribute.Width + Me.LinkLabelContribute.Width)) / 2)) - 4
        ' Places the link directly after the label. With a form 600 wide, a label of 300 and a
        ' link of 40, the label lands at Int((600-340)/2)-4 = 126 and the link at 126+300 = 426,
        ' so the pair is centred as one unit, nudged 4 pixels left.
        Me.LinkLabelContribute.Left = Me.LabelContribute.Left + Me.LabelContribute.Width
        'Center label and corresponding linklabel on the screen
        Me.LabelUpgrade.Left = Int(((Me.Width - (Me.LabelUpgrade.Width + Me.LinkLabelUpgrade.Width)) / 2)) - 4
        Me.LinkLabelUpgrade.Left = Me.LabelUpgrade.Left + Me.LabelUpgrade.Width
        'Center label and corresponding linklabel on the screen
        Me.LinkLabelHomePage.Left = Int(((Me.Width - Me.LinkLabelHomePage.Width) / 2)) - 4
        ' subWeekTime sets WeekTime and, on "y", has already switched the form to upgrade mode, so
        ' startup stops here with the tables left unfilled.
        subWeekTime()
        If WeekTime = "y" Then Exit Sub
        ' 1,500,000 milliseconds is 25 minutes between upgrade checks while the timer runs.
        TimerWeekTime.Interval = 1500000
        TimerWeekTime.Enabled = False
        ' The connecting form is shown only for the blocking fill and is closed as soon as
        ' TableAdapterFill returns; if the fill ends the program, it is never closed here.
        Dim FormConnecting As New FormConnecting
        FormConnecting.Show()
        TableAdapterFill()
        FormConnecting.Close()

        'Checks Internet Connection is working and if this is the first time the program is run then checks registration is Ok before running.
        Dim randomNumber As Integer = MyRandom.Next(DefaultPermissDays)
        'To return random values between 0 and range 
        If randomNumber = 0 And (Not System.IO.File.Exists("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Naughty but Nice Diet\Registration.inf")) Then
            ' This block runs on about one start in four, because Next(4) returns 0 to 3 and only
            ' 0 qualifies, and only while no Registration.inf exists. VB's And evaluates both
            ' sides, so the file check also runs on the other three.
            Dim response As Char = "y"
            'Tests Internet Connection works
            Try
                ' The probe targets a well-known public page. A non-OK status or any exception,
                ' such as no network or a blocking firewall, marks the connection as failing.
                Dim request As System.Net.HttpWebRequest = System.Net.WebRequest.Create("http://www.google.com/")
                Dim data As System.Net.HttpWebResponse = request.GetResponse()
                If data.StatusCode <> Net.HttpStatusCode.OK Then
                    response = "n"
                End If
                data.Close()
            Catch ex As Exception
                response = "n"
            End Try
            ' A failed probe shows the message, then End stops the process at once, so the form
            ' never appears and FormClosing does not run.
            If response = "n" Then
                MessageBox.Show("This program needs to access the Internet to check for important updates. Please connect to the Internet and make sure that your Firewall is not blocking this program (you may need to add this program to your Firewall’s list of exceptions). Then rerun this program.", "'Naughty but Nice' Diet cannot access the Internet")
                End
            End If
        End If 'Checks Internet Connection is working and if this is the first time the program is run then checks registration is Ok before running.

        'Updates the program if the program has just been upgraded. Actually reads in the databases
        If System.IO.File.Exists("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Naughty but Nice Diet\RDA.txt") And FoodDataSetForm1.Food.Rows.Count = 0 Then
            'Initialise Stream from Source
            Dim readerRDA As New System.IO.StreamReader("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Naughty but Nice Diet\RDA.txt")
            ' The import runs only when RDA.txt exists and the Food table came back empty from the
            ' fill; RDA rows are appended to whatever the RDA table already holds. Try/Finally
            ' closes each reader even if reading or the Update throws.
            Try
            Dim lineRDA As String
            'Add the data in
            Do
                ' Each record is 25 consecutive lines: Gender first, then the 24 nutrient values
                ' in the exact order FormClosing writes them. An EndOfFile line where a Gender is
                ' expected ends the loop.
                lineRDA = readerRDA.ReadLine
                If lineRDA = "EndOfFile" Then
                    Exit Do
                Else
                    Dim dr As DataRow = FoodDataSetForm1.RDA.NewRow
                    dr.Item("Gender") = lineRDA
                    dr.Item("Energy") = readerRDA.ReadLine
                    dr.Item("Protein") = readerRDA.ReadLine
                    dr.Item("Fat") = readerRDA.ReadLine
                    dr.Item("Carbohydrate") = readerRDA.ReadLine
                    dr.Item("Fibre") = readerRDA.ReadLine
                    dr.Item("Sugars") = readerRDA.ReadLine
                    dr.Item("Calcium") = readerRDA.ReadLine
                    dr.Item("Iron") = readerRDA.ReadLine
                    dr.Item("Magnesium") = readerRDA.ReadLine
                    dr.Item("Phosphorus") = readerRDA.ReadLine
                    dr.Item("Potassium") = readerRDA.ReadLine
                    dr.Item("Sodium") = readerRDA.ReadLine
                    dr.Item("Zinc") = readerRDA.ReadLine
                    dr.Item("Vitamin_C") = readerRDA.ReadLine
                    dr.Item("Thiamin") = readerRDA.ReadLine
                    dr.Item("Riboflavin") = readerRDA.ReadLine
                    dr.Item("Niacin") = readerRDA.ReadLine
                    dr.Item("Pantothenic_acid") = readerRDA.ReadLine
                    dr.Item("Vitamin_B6") = readerRDA.ReadLine
                    dr.Item("Folic_acid") = readerRDA.ReadLine
                    dr.Item("Vitamin_B12") = readerRDA.ReadLine
                    dr.Item("Vitamin_A") = readerRDA.ReadLine
                    dr.Item("Vitamin_E") = readerRDA.ReadLine
                    dr.Item("Vitamin_D") = readerRDA.ReadLine
                    Me.FoodDataSetForm1.RDA.Rows.Add(dr)
                End If
            Loop
            ' Update pushes all the added rows to the database in one call, after the whole file
            ' has been read.
            Me.RDATableAdapter.Update(Me.FoodDataSetForm1.RDA)
            Finally
                readerRDA.Close()
            End Try

            'Initialise Stream from Source
            Dim readerFood As New System.IO.StreamReader("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Naughty but Nice Diet\Food.txt")
            Try
            Dim lineFood As String
            'Add the data in
            Do
                ' Food records are 29 lines: the name, the same 24 nutrient values as RDA, then
                ' MinValue, MaxValue, UseThis and Amount, matching the write order in FormClosing.
                lineFood = readerFood.ReadLine
                If lineFood = "EndOfFile" Then
                    Exit Do
                Else
                    Dim dr As DataRow = FoodDataSetForm1.Food.NewRow
                    dr.Item("Food") = lineFood
                    dr.Item("Energy") = readerFood.ReadLine
                    dr.Item("Protein") = readerFood.ReadLine
                    dr.Item("Fat") = readerFood.ReadLine
                    dr.Item("Carbohydrate") = readerFood.ReadLine
                    dr.Item("Fibre") = readerFood.ReadLine
                    dr.Item("Sugars") = readerFood.ReadLine
                    dr.Item("Calcium") = readerFood.ReadLine
                    dr.Item("Iron") = readerFood.ReadLine
                    dr.Item("Magnesium") = readerFood.ReadLine
                    dr.Item("Phosphorus") = readerFood.ReadLine
                    dr.Item("Potassium") = readerFood.ReadLine
                    dr.Item("Sodium") = readerFood.ReadLine
                    dr.Item("Zinc") = readerFood.ReadLine
                    dr.Item("Vitamin_C") = readerFood.ReadLine
                    dr.Item("Thiamin") = readerFood.ReadLine
                    dr.Item("Riboflavin") = readerFood.ReadLine
                    dr.Item("Niacin") = readerFood.ReadLine
                    dr.Item("Pantothenic_acid") = readerFood.ReadLine
                    dr.Item("Vitamin_B6") = readerFood.ReadLine
                    dr.Item("Folic_acid") = readerFood.ReadLine
                    dr.Item("Vitamin_B12") = readerFood.ReadLine
                    dr.Item("Vitamin_A") = readerFood.ReadLine
                    dr.Item("Vitamin_E") = readerFood.ReadLine
                    dr.Item("Vitamin_D") = readerFood.ReadLine
                    dr.Item("MinValue") = readerFood.ReadLine
                    dr.Item("MaxValue") = readerFood.ReadLine
                    dr.Item("UseThis") = readerFood.ReadLine
                    dr.Item("Amount") = readerFood.ReadLine
                    Me.FoodDataSetForm1.Food.Rows.Add(dr)
                End If
            Loop
            ' Saved only after the whole Food file is read, so an exception before this point
            ' leaves the Food table in the database unchanged, while RDA is already saved.
            Me.FoodTableAdapter.Update(Me.FoodDataSetForm1.Food)
            Finally
                readerFood.Close()
            End Try
        End If 'Updates the program if the program has just been upgraded. Actually reads in the databases

        'See if the user has a Shopping List Predictor TableFood.txt data file (Shopping List Predictor Version 1.0)
        If System.IO.File.Exists("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Shopping List Predictor\TableFood.txt") Then
            ' Refills Food from the database before the adjustment, so the stored rows, including
            ' any just imported, are present to be matched by name.
            FoodTableAdapter.Fill(Me.FoodDataSetForm1.Food)

            'The following code uses the TableFood.txt to change the MinValue and MaxValue in the database to new max values
            Dim filename1 As String = "C:\Documents and Settings\" & Environment.UserName & "\Application Data\Shopping List Predictor\TableFood.txt"
            'Declares StreamReader object named reader.
            Dim reader As System.IO.StreamReader
            reader = New System.IO.StreamReader(filename1)
            'Sets tableFoodInfo to FileInfo object returned by computer
            Dim tableFoodInfo As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(filename1)
            'Sets LastWriteTime of file to dateLastWrite
            Dim Datestart As Date = tableFoodInfo.LastWriteTime
            'Finds latest date read in
            Dim line As String
            Dim YYMMDD As Date
            ' dateLong starts at the file's own last write time, so only record dates earlier than
            ' that can lower it; it ends as the earliest date found.
            Dim dateLong As Date = Datestart
            Try
            Do
                ' TableFood.txt records are 9 lines: the food name, a date, then seven lines this
                ' pass skips. EndOfFile in the name position ends the file.
                line = reader.ReadLine()
                If line = "EndOfFile" Then
                    Exit Do
                End If
                ' Assigning the line to a Date converts it using the current culture's date rules.
                YYMMDD = reader.ReadLine
                If YYMMDD < dateLong Then
                    dateLong = YYMMDD
                End If
                For counter = 1 To 7
                    reader.ReadLine()
                Next
            Loop
            Finally
                reader.Close()
            End Try
            ' For example, a last write 30 days after the earliest record gives a 30-day extent.
            ' Any extent under one day, including zero when no record is earlier than the last
            ' write, is forced to exactly one day, so the per-day division below never divides by
            ' zero or by a fraction that would inflate the rate.
            Dim dateExtent As TimeSpan = Datestart - dateLong
            If dateExtent.TotalDays < 1 Then
                dateExtent = (Datestart.AddDays(1)) - Datestart
            End If
            Dim reader2 As System.IO.StreamReader = New System.IO.StreamReader(filename1)
            Try
            Dim Food As String
            Dim Amount As Decimal
            Dim MinValue As Decimal
            Dim MaxValue As Decimal
            Dim MinValueNew As Decimal
            Do
                line = reader2.ReadLine()
                If line = "EndOfFile" Then
                    Exit Do
                End If
                Food = line
                reader2.ReadLine()
                Amount = reader2.ReadLine()
                For counter = 1 To 2
                    reader2.ReadLine()
                Next
                MaxValue = reader2.ReadLine()
                MinValue = reader2.ReadLine()
                For counter = 1 To 2
                    reader2.ReadLine()
                Next
                Dim Change As Decimal = MaxValue - MinValue
                ' For example, MaxValue 10 and MinValue 4 over a 30-day extent give 6 / 30 = 0.2
                ' per day, which becomes the row's new MinValue.
                Dim PerDayChange As Decimal = Change / dateExtent.TotalDays
                MinValueNew = PerDayChange
                ' Rates below 0.0001 are stored as zero, including negative ones that arise when
                ' MinValue exceeds MaxValue.
                If MinValueNew < 0.0001 Then
                    MinValueNew = 0
                End If

                ' Every row with the same food name is updated; a name with no matching row
                ' changes nothing.
                For Each row As DataRow In Me.FoodDataSetForm1.Food.Rows
                    If row("Food") = Food Then
                        row("MinValue") = MinValueNew
                        ' MaxValue only ever rises here, to at least the recorded Amount.
                        If row("MaxValue") < Amount Then
                            row("MaxValue") = Amount
                        End If
                        ' Guarded against a zero MaxValue. When the new MinValue is within about
                        ' one part in ten million of MaxValue, for example 4.9999999 against 5
                        ' (ratio 0.99999998), it is snapped to MaxValue. Any rate above MaxValue
                        ' is capped the same way: 12 against 10 becomes 10.
                        If row("MaxValue") <> 0 AndAlso row("MinValue") / row("MaxValue") >= 0.999999871 Then
                            row("MinValue") = row("MaxValue")
                        End If
                    End If
                Next row
            Loop
            ' Written back once, after every record has been applied.
            Me.FoodTableAdapter.Update(Me.FoodDataSetForm1.Food)
            Finally
                reader2.Close()
            End Try

        End If 'See if the user has a Shopping List Predictor TableFood.txt data file (Shopping List Predictor Version 1.0)

        'Checks to see if default database needs to be used instead
        If System.IO.File.Exists("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Naughty but Nice Diet\RDA.txt") = False Then
            ' With no RDA.txt, the welcome page opens in the browser and the contribute prompt is
            ' hidden for this run.
            System.Diagnostics.Process.Start("http://brightfield.example/Naughty_but_Nice_Diet/Welcome.htm")
            Me.LabelContribute.Visible = False
            Me.LinkLabelContribute.Visible = False
        Else
            Dim response As Char = "y"
            'Tests Internet Connection works
            Try
                ' Redirects are not followed, so a redirecting page returns a non-OK status and
                ' counts as unreachable rather than as success.
                Dim request As System.Net.HttpWebRequest = System.Net.WebRequest.Create("http://brightfield.example/Naughty_but_Nice_Diet/calen.htm")
                request.AllowAutoRedirect = False 'This will prevent the Internet's  "search" page
                Dim data As System.Net.HttpWebResponse = request.GetResponse()
                If data.StatusCode <> Net.HttpStatusCode.OK Then
                    response = "n"
                End If
                data.Close()
            Catch ex As Exception
                response = "n"
            End Try
            'Checks to see if there has been a big upgrade and if so if it has then forces the person to register again.
            If MyRandom.Next(DefaultPermissDays) = 0 And response = "y" And (Not System.IO.File.Exists("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Naughty but Nice Diet\Registration.inf")) Then
                ' Registration mode is entered on about one start in four, and only if the site
                ' answered and no Registration.inf exists. Exit Sub skips the donation check and
                ' leaves the form usable only for key entry.
                subReg()
                Exit Sub
            End If
        End If
        'Will occasionally show the donation page
        If MyRandom.Next(31) = 0 And System.IO.File.Exists("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Naughty but Nice Diet\RDA.txt") Then
            ' The donation page is probed on about one start in 31, since Next(31) returns 0 to
            ' 30. It opens in the browser only on status OK, and every failure is ignored.
            Try
                Dim request As System.Net.HttpWebRequest = System.Net.WebRequest.Create("http://brightfield.example/Naughty_but_Nice_Diet/Donate.htm")
                request.AllowAutoRedirect = False 'This will prevent the Internet's  "search" page
                Dim data As System.Net.HttpWebResponse = request.GetResponse()
                If data.StatusCode = Net.HttpStatusCode.OK Then
                    System.Diagnostics.Process.Start("http://brightfield.example/Naughty_but_Nice_Diet/Donate.htm")
                End If
                data.Close()
            Catch ex As Exception
                'Do nowt
            End Try
        End If 'Will occasionally show the donation page
    End Sub


    ''' <summary>
    ''' In upgrade mode, End quits at once without refilling or writing the text files, leaving the
    ''' previous RDA.txt and Food.txt untouched. Otherwise the tables are refilled from the database
    ''' before the export.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If WeekTime = "y" Then End
        TableAdapterFill()

        Dim Main As New System.IO.DirectoryInfo("C:\Documents and Settings\" & Environment.UserName & "\Application Data")
        ' Ensures the folder exists before the writers create files in it; CreateSubdirectory also
        ' succeeds when the folder is already there.
        Dim ProgramFiles As System.IO.DirectoryInfo = Main.CreateSubdirectory("Naughty but Nice Diet")
        Dim Writerfood As System.IO.StreamWriter
        Dim Writerrda As System.IO.StreamWriter
        ' The StreamWriter replaces any existing RDA.txt. Each row becomes 25 lines in the order
        ' subLoad reads them back, so a column added or moved here must change there too.
        Writerrda = New System.IO.StreamWriter("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Naughty but Nice Diet\RDA.txt")
        For Each row As DataRow In Me.FoodDataSetForm1.RDA.Rows
            Writerrda.WriteLine(row("Gender"))
            Writerrda.WriteLine(row("Energy"))
            Writerrda.WriteLine(row("Protein"))
            Writerrda.WriteLine(row("Fat"))
            Writerrda.WriteLine(row("Carbohydrate"))
            Writerrda.WriteLine(row("Fibre"))
            Writerrda.WriteLine(row("Sugars"))
            Writerrda.WriteLine(row("Calcium"))
            Writerrda.WriteLine(row("Iron"))
            Writerrda.WriteLine(row("Magnesium"))
            Writerrda.WriteLine(row("Phosphorus"))
            Writerrda.WriteLine(row("Potassium"))
            Writerrda.WriteLine(row("Sodium"))
            Writerrda.WriteLine(row("Zinc"))
            Writerrda.WriteLine(row("Vitamin_C"))
            Writerrda.WriteLine(row("Thiamin"))
            Writerrda.WriteLine(row("Riboflavin"))
            Writerrda.WriteLine(row("Niacin"))
            Writerrda.WriteLine(row("Pantothenic_acid"))
            Writerrda.WriteLine(row("Vitamin_B6"))
            Writerrda.WriteLine(row("Folic_acid"))
            Writerrda.WriteLine(row("Vitamin_B12"))
            Writerrda.WriteLine(row("Vitamin_A"))
            Writerrda.WriteLine(row("Vitamin_E"))
            Writerrda.WriteLine(row("Vitamin_D"))
        Next row
        ' This EndOfFile line is what stops the read loop in subLoad.
        Writerrda.WriteLine("EndOfFile")
        Writerrda.Close()

        ' Food rows become 29 lines each, in the same order the import in subLoad expects.
        Writerfood = New System.IO.StreamWriter("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Naughty but Nice Diet\Food.txt")
        For Each row As DataRow In Me.FoodDataSetForm1.Food.Rows
            Writerfood.WriteLine(row("Food"))
            Writerfood.WriteLine(row("Energy"))
            Writerfood.WriteLine(row("Protein"))
            Writerfood.WriteLine(row("Fat"))
            Writerfood.WriteLine(row("Carbohydrate"))
            Writerfood.WriteLine(row("Fibre"))
            Writerfood.WriteLine(row("Sugars"))
            Writerfood.WriteLine(row("Calcium"))
            Writerfood.WriteLine(row("Iron"))
            Writerfood.WriteLine(row("Magnesium"))
            Writerfood.WriteLine(row("Phosphorus"))
            Writerfood.WriteLine(row("Potassium"))
            Writerfood.WriteLine(row("Sodium"))
            Writerfood.WriteLine(row("Zinc"))
            Writerfood.WriteLine(row("Vitamin_C"))
            Writerfood.WriteLine(row("Thiamin"))
            Writerfood.WriteLine(row("Riboflavin"))
            Writerfood.WriteLine(row("Niacin"))
            Writerfood.WriteLine(row("Pantothenic_acid"))
            Writerfood.WriteLine(row("Vitamin_B6"))
            Writerfood.WriteLine(row("Folic_acid"))
            Writerfood.WriteLine(row("Vitamin_B12"))
            Writerfood.WriteLine(row("Vitamin_A"))
            Writerfood.WriteLine(row("Vitamin_E"))
            Writerfood.WriteLine(row("Vitamin_D"))
            Writerfood.WriteLine(row("MinValue"))
            Writerfood.WriteLine(row("MaxValue"))
            Writerfood.WriteLine(row("UseThis"))
            Writerfood.WriteLine(row("Amount"))
        Next row
        Writerfood.WriteLine("EndOfFile")
        Writerfood.Close()
    End Sub
    ''' <summary>
    ''' Only the three listed error numbers are retried, after one second each time the user
    ''' chooses to retry; cancelling ends the program and keeps both text files. Any other
    ''' SqlException deletes both text files, which makes the next start take the first-run path,
    ''' and then ends the program.
    ''' </summary>
    Private Sub TableAdapterFill()
        ' Food is filled before RDA, so a failure on RDA can leave Food already filled.
        Try
            FoodTableAdapter.Fill(Me.FoodDataSetForm1.Food)
            RDATableAdapter.Fill(Me.FoodDataSetForm1.RDA)
        Catch ex As System.Data.SqlClient.SqlException
            If ex.Number = -2 Or ex.Number = 15372 Or ex.Number = 4064 Then
                System.Threading.Thread.Sleep(1000)
                ' Each retry is a nested call to this method, so repeated retries stack calls
                ' until a fill succeeds. End stops the process without running FormClosing.
                If MessageBox.Show("The database did not respond. Try loading again?", "Problem", MessageBoxButtons.RetryCancel) = DialogResult.Retry Then TableAdapterFill() Else End
                Exit Sub
            Else
                If System.IO.File.Exists("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Naughty but Nice Diet\RDA.txt") = True Then
                    System.IO.File.Delete("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Naughty but Nice Diet\RDA.txt")
                End If
                If System.IO.File.Exists("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Naughty but Nice Diet\Food.txt") = True Then
                    System.IO.File.Delete("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Naughty but Nice Diet\Food.txt")
                End If

                'This next code will force a run
                MessageBox.Show(ex.Message & " " & ex.Number & ". You need to Turn Off your computer and then back on. Please report this error to support@brightfield.example.", "Problem")
                End
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Each click opens a new, non-modal instance, so several copies of a window can be open at
    ''' once.
    ''' </summary>
    Private Sub ButtonFoodDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFoodDB.Click
        Dim FormFood As New FormFooda
        FormFood.Show()
    End Sub
    Private Sub ButtonRDA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRDA.Click
        Dim FormRDA As New FormRDA
        FormRDA.Show()
    End Sub
    Private Sub ButtonProduceDiet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonProduceDiet.Click
        Dim FormCalculate As New FormCalculate
        FormCalculate.Show()
    End Sub
    Private Sub LinkLabelUpgrade_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelUpgrade.LinkClicked
        ' Opening the upgrade page ends the program with End, which skips the FormClosing export.
        System.Diagnostics.Process.Start("http://brightfield.example/Naughty_but_Nice_Diet/upgrade.htm")
        End
    End Sub
    Private Sub ButtonRecNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRecNum.Click
        '===================================================================================================
        'Checks the key
        '===================================================================================================
        Dim goodkey As Char
        ' The entered text must match the fixed key exactly, including case and dashes; it is not
        ' trimmed.
        If TextBoxReceiptNumber.Text = "XXXXX-XXXXX-XXXXX-XXXXX-XXXXX" Then
            goodkey = "y"
        Else
            goodkey = "n"
        End If
        If goodkey = "y" Then
            '===================================================================================================
            'Registers the person, starts the program
            '===================================================================================================
            'Gives permission for the program to run
            Dim Info As New System.IO.DirectoryInfo("C:\Documents and Settings\" & Environment.UserName & "\Application Data")
            Dim InfoFiles As System.IO.DirectoryInfo = Info.CreateSubdirectory("Naughty but Nice Diet")
            ' Elsewhere in this form only the existence of Registration.inf is checked; its text
            ' is never read.
            Dim Writer As System.IO.StreamWriter = New System.IO.StreamWriter("C:\Documents and Settings\" & Environment.UserName & "\Application Data\Naughty but Nice Diet\Registration.inf")
            Writer.Write("Product Registered")
            Writer.Close()

            'Unhides buttons
            Me.ButtonFoodDB.Visible = True
            ' These reverse what subReg hid.
            Me.ButtonRDA.Visible = True
            Me.ButtonProduceDiet.Visible = True
            Me.ButtonReset.Visible = True
            Me.LabelClose.Visible = True

            'Hides Receipt Number
            Me.LabelReceiptNumber.Visible = False
            Me.TextBoxReceiptNumber.Visible = False
            ' After the controls switch back, subLoad reruns the whole startup, including another
            ' upgrade check, fill, import check and random prompts.
            Me.ButtonRecNum.Visible = False

            'Shows contribute to this program
            System.Diagnostics.Process.Start("http://brightfield.example/Naughty_but_Nice_Diet/Registration.htm")

            'Resets title
            Me.Text = "'Naughty but Nice' Diet"

            'Reruns the Form load code
            subLoad()
        Else
            ' The error form stays up for a time based on message length, then TimerError_Tick
            ' clears the key box. tries is never reset, so the second wrong key in a run ends the
            ' program.
            ErrorMessage("Error", "Not your Product Key")
            tries = tries + 1
            If tries = 2 Then End
        End If
    End Sub
    ''' <summary>
    ''' Every call first assumes "y" and lowers it to "n" on a non-OK status or any exception, so
    ''' only a reachable page turns upgrade mode on. The "y" branch hides the main buttons and shows
    ''' the upgrade prompt, and nothing here shows them again when a later answer is "n".
    ''' </summary>
    Private Sub subWeekTime()
        'Checks to see if it's Weektime and if there is an update that needs to be downloaded
        WeekTime = "y"
        Try
            Dim request As System.Net.HttpWebRequest = System.Net.WebRequest.Create("http://brightfield.example/Naughty_but_Nice_Diet/WeekTime8.htm")
            request.AllowAutoRedirect = False 'This will prevent the Internet's  "search" page
            Dim data As System.Net.HttpWebResponse = request.GetResponse()
            If data.StatusCode <> Net.HttpStatusCode.OK Then
                WeekTime = "n"
            End If
            data.Close()
        Catch ex As Exception
            WeekTime = "n"
        End Try
        'Checks to see if it's Weektime and if there is an update that needs to be downloaded

        'Deals with WeekTime, for creating the new installer.  If true then the System immediately displays the webpage for the upgrade.
        If WeekTime = "y" Then
            Me.Text = "Brightfield Diet upgrade available"
            Me.ButtonFoodDB.Visible = False
            Me.ButtonRDA.Visible = False
            Me.ButtonProduceDiet.Visible = False
            Me.ButtonReset.Visible = False
            Me.LabelClose.Visible = False
            Me.LabelUpgrade.Visible = True
            Me.LinkLabelUpgrade.Visible = True
        End If
        'Deals with WeekTime, for creating the new installer.  If true then the System immediately displays the webpage for the upgrade.
    End Sub
    ''' <summary>
    ''' Plays the sound in the background on each tick that finds an upgrade; any failure to play,
    ''' such as a missing file, is swallowed.
    ''' </summary>
    Private Sub TimerWeekTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerWeekTime.Tick
        'This Tick makes WeekTime run and checks if the upgrade is ready
        subWeekTime()
        'If bad news...
        If WeekTime = "y" Then
            Try
                My.Computer.Audio.Play("C:\i386\chimes.wav", AudioPlayMode.Background)
            Catch ex As Exception
                'If chimes.wav not there then this'll get ignored
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Opens the purchase page and puts the form into key-entry mode, hiding the feature buttons
    ''' and contribution prompt and showing the receipt box and button, until ButtonRecNum_Click
    ''' accepts a key.
    ''' </summary>
    Private Sub subReg()
        Process.Start("http://brightfield.example/Naughty_but_Nice_Diet/Purchase.htm")
        Me.Text = "Brightfield Diet Registration"
        Me.ButtonFoodDB.Visible = False
        Me.ButtonRDA.Visible = False
        Me.ButtonProduceDiet.Visible = False
        Me.ButtonReset.Visible = False
        Me.LabelClose.Visible = False
        Me.LabelContribute.Visible = False
        Me.LinkLabelContribute.Visible = False
        Me.LabelReceiptNumber.Visible = True
        Me.TextBoxReceiptNumber.Visible = True
        Me.ButtonRecNum.Visible = True
    End Sub
    ''' <summary>
    ''' FormError is used through its default instance, so repeated calls reuse one window.
    ''' </summary>
    Private Sub ErrorMessage(ByVal Title As String, ByVal ErrorText As String)
        '===================================================================================================
        'Error message
        '===================================================================================================
        FormError.Text = Title
        FormError.LabelError.Text = ErrorText
        FormError.Show()
        ' The display time in milliseconds is the combined length of both texts times 128. "Error"
        ' plus "Not your Product Key" is 5 + 20 = 25 characters, giving 3200 ms.
        TimerError.Interval = (Len(Title) + Len(ErrorText)) * 2 * 2 * 2 * 2 * 2 * 2 * 2
        TimerError.Enabled = True
        '===================================================================================================
        'Error message
        '===================================================================================================
    End Sub
    ''' <summary>
    ''' The timer turns itself off on its first tick, so each ErrorMessage call closes the error
    ''' form once after its delay.
    ''' </summary>
    Private Sub TimerError_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerError.Tick
        TimerError.Enabled = False
        FormError.Close()
        TextBoxReceiptNumber.Text = ""
    End Sub
    Private Sub LinkLabelContribute_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelContribute.LinkClicked
        System.Diagnostics.Process.Start("http://brightfield.example/Naughty_but_Nice_Diet/Contribute.htm")
        ' Clicking the contribute link also repeats the upgrade check, which can switch the form
        ' into upgrade mode.
        subWeekTime()
    End Sub

    Private Sub LinkLabelHomePage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelHomePage.LinkClicked
        System.Diagnostics.Process.Start("http://brightfield.example/Naughty_but_Nice_Diet/Naughty_but_Nice_Diet.htm")
    End Sub

    Private Sub ButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        Dim FormReset As New FormReset
        FormReset.Show()
    End Sub


End Class
