' Stand-in for the DAO database engine (outside code that can't be had here). It keeps only what
' the program calls: OpenDatabase, OpenRecordset on a table, Fields, AddNew, Update and Close. Records
' are written for real into the SQLite file that the path names, through Mono.Data.Sqlite.
Imports Mono.Data.Sqlite

Namespace DAO

    Public Class DBEngine
        ' The path may use "\" as on Windows; it is mapped to this system's separator. The other
        ' arguments (exclusive, read-only, connect string) have no meaning for SQLite.
        Public Function OpenDatabase(ByVal name As String, Optional ByVal exclusive As Object = Nothing,
                                     Optional ByVal [readOnly] As Object = Nothing, Optional ByVal connect As Object = Nothing) As Database
            Dim path As String = name.Replace("\"c, IO.Path.DirectorySeparatorChar)
            If Not IO.File.Exists(path) Then Throw New IO.FileNotFoundException("Veritabani bulunamadi: " & name, path)
            Return New Database(path)
        End Function
    End Class

    Public Class Database
        Friend ReadOnly Connection As SqliteConnection

        Friend Sub New(ByVal path As String)
            Connection = New SqliteConnection("Data Source=" & path)
            Connection.Open()
        End Sub

        Public Function OpenRecordset(ByVal name As String) As Recordset
            Return New Recordset(Me, name)
        End Function

        Public Sub Close()
            Connection.Close()
        End Sub
    End Class

    Public Class Recordset
        Private ReadOnly db As Database
        Private ReadOnly table As String
        Private ReadOnly columns As New List(Of String)
        Friend ReadOnly Buffer As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(ByVal db As Database, ByVal table As String)
            Me.db = db
            Me.table = table
            Using cmd As New SqliteCommand("PRAGMA table_info(""" & table.Replace("""", """""") & """)", db.Connection)
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        columns.Add(r.GetString(1))
                    End While
                End Using
            End Using
            If columns.Count = 0 Then Throw New ArgumentException("Tablo bulunamadi: " & table)
        End Sub

        Public ReadOnly Property Fields(ByVal name As String) As Field
            Get
                If Not columns.Exists(Function(c) String.Equals(c, name, StringComparison.OrdinalIgnoreCase)) Then
                    Throw New ArgumentException("Alan bulunamadi: " & name)
                End If
                Return New Field(Me, name)
            End Get
        End Property

        ' Starts a new record; the fields write into its buffer until Update.
        Public Sub AddNew()
            Buffer.Clear()
        End Sub

        ' Writes the new record into the table.
        Public Sub Update(Optional ByVal type As Integer = 1, Optional ByVal force As Boolean = False)
            Dim names As New List(Of String)(Buffer.Keys)
            Using cmd As New SqliteCommand(db.Connection)
                cmd.CommandText = "INSERT INTO """ & table & """ (" & String.Join(", ", names.ConvertAll(Function(n) """" & n & """")) &
                                  ") VALUES (" & String.Join(", ", names.ConvertAll(Function(n) "?")) & ")"
                For Each n In names
                    cmd.Parameters.Add(New SqliteParameter With {.Value = If(Buffer(n), DBNull.Value)})
                Next
                cmd.ExecuteNonQuery()
            End Using
            Buffer.Clear()
        End Sub

        ' Records are written at Update, so closing only drops a record not yet written.
        Public Sub Close()
            Buffer.Clear()
        End Sub
    End Class

    Public Class Field
        Private ReadOnly owner As Recordset
        Private ReadOnly name As String

        Friend Sub New(ByVal owner As Recordset, ByVal name As String)
            Me.owner = owner
            Me.name = name
        End Sub

        Public Property Value As Object
            Get
                Dim v As Object = Nothing
                owner.Buffer.TryGetValue(name, v)
                Return v
            End Get
            Set(ByVal v As Object)
                owner.Buffer(name) = v
            End Set
        End Property
    End Class

End Namespace
