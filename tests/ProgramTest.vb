Imports System.Reflection
Imports Microsoft.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test works on its own copy of the shipped database, which DataDirectory points at, in its
''' own working folder, where the program writes its "C:\Documents and Settings\..." files.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected ReadOnly Folder As String
    Private ReadOnly previousFolder As String = Environment.CurrentDirectory

    Protected Sub New()
        Folder = Path.Combine(Path.GetTempPath(), "nbnd-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FoodNbND.sdf"), Path.Combine(Folder, "FoodNbND.sdf"))
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Environment.CurrentDirectory = Folder
    End Sub

    ''' <summary>The name under which the program writes a file of its Application Data folder.</summary>
    Protected Shared Function AppDataFile(ByVal name As String) As String
        Return "C:\Documents and Settings\" & Environment.UserName & "\Application Data\Naughty but Nice Diet\" & name
    End Function

    ''' <summary>Runs SQL on the test's database, with values as @p0, @p1, ...; returns the first value.</summary>
    Protected Function Sql(ByVal text As String, ByVal ParamArray values() As Object) As Object
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(Folder, "FoodNbND.sdf"))
            connection.Open()
            Using command As SqliteCommand = connection.CreateCommand()
                command.CommandText = text
                For i As Integer = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Runs action and answers each message box that it shows; returns their texts.</summary>
    Protected Shared Function MessagesShownBy(ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim answerer As New Timer With {.Interval = 50}
        AddHandler answerer.Tick,
            Sub()
                For Each shown As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    Dim text As FieldInfo = shown.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If text IsNot Nothing AndAlso shown.Visible Then
                        texts.Add(CStr(text.GetValue(shown)))
                        shown.Close()
                    End If
                Next
            End Sub
        answerer.Start()
        Try
            action()
        Finally
            answerer.Dispose()
        End Try
        Return texts
    End Function

    ''' <summary>Raises a control's event as a user's click would, through its Handles clause.</summary>
    Protected Shared Sub Raise(ByVal control As Object, ByVal onEvent As String, ByVal e As EventArgs)
        control.GetType().GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, New Object() {e})
    End Sub

    Protected Shared Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().SingleOrDefault()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each shown As Form In Application.OpenForms.Cast(Of Form)().ToList()
            shown.Dispose()
        Next
        Environment.CurrentDirectory = previousFolder
        SqliteConnection.ClearAllPools()
        Directory.Delete(Folder, True)
    End Sub
End Class
