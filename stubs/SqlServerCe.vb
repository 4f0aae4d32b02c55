' Stand-in for SQL Server Compact's System.Data.SqlServerCe, which is Windows-only and served by
' no registry here. It holds only the members that the program's TableAdapters call and hands the
' real work to SQLite through Microsoft.Data.Sqlite.
Imports System.IO
Imports Microsoft.Data.Sqlite

Namespace System.Data.SqlServerCe

    ''' <summary>
    ''' A SQLite connection. "Data Source=|DataDirectory|\FoodNbND.sdf" means the file FoodNbND.sdf
    ''' in the folder that the AppDomain's "DataDirectory" names, else in the program's own folder.
    ''' A missing file is an error, not a new empty database.
    ''' </summary>
    Public Class SqlCeConnection
        Inherits SqliteConnection

        Public Overrides Property ConnectionString As String
            Get
                Return MyBase.ConnectionString
            End Get
            Set(value As String)
                Dim builder As New SqliteConnectionStringBuilder(value)
                If builder.DataSource.StartsWith("|DataDirectory|") Then
                    Dim folder As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                    If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
                    Dim rest As String = builder.DataSource.Substring("|DataDirectory|".Length).TrimStart("\"c, "/"c)
                    builder.DataSource = Path.Combine(folder, rest.Replace("\"c, Path.DirectorySeparatorChar))
                End If
                builder.Mode = SqliteOpenMode.ReadWrite
                MyBase.ConnectionString = builder.ToString()
            End Set
        End Property
    End Class

    Public Class SqlCeCommand
        Inherits SqliteCommand
    End Class

    Public Class SqlCeParameter
        Inherits SqliteParameter

        Private _sourceVersion As DataRowVersion

        Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal value As Object)
            MyBase.New(parameterName, value)
            ' Size 0 leaves the size to the value, as SQL Server Compact does; SQLite would cut the text to 0.
            If size <> 0 Then Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
        End Sub

        ''' <summary>Which version of the row (Original for the key in WHERE) the adapter reads.</summary>
        Public Overrides Property SourceVersion As DataRowVersion
            Get
                Return _sourceVersion
            End Get
            Set(value As DataRowVersion)
                _sourceVersion = value
            End Set
        End Property
    End Class

    ''' <summary>Fills tables from, and writes their changes back through, SqlCeCommands.</summary>
    Public Class SqlCeDataAdapter
        Inherits Common.DbDataAdapter
    End Class

End Namespace
