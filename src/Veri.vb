' The project's own data layer, written in place of the generated typed DataSet code that the first
' commit lacks: each database is a SQLite file under the current directory, made from its schema
' script (shipped beside the code and embedded in the program) when the file is missing.
Imports Mono.Data.Sqlite

Public Module Veri

    ' The text of an embedded schema script, such as "bilsem_data" for bilsem_data.sql.
    Public Function Sema(ByVal semaAdi As String) As String
        Using s = GetType(Veri).Assembly.GetManifestResourceStream("DalneFen." & semaAdi & ".sql"), r As New IO.StreamReader(s)
            Return r.ReadToEnd()
        End Using
    End Function

    ' Adds the table that the schema script defines to the DataSet, with its columns in the
    ' script's order; INTEGER columns hold Integer, the rest String. A table that the script
    ' does not define has no columns.
    Public Function TabloEkle(ByVal ds As DataSet, ByVal semaAdi As String, ByVal tabloAdi As String) As DataTable
        Dim m = Regex.Match(Sema(semaAdi), "CREATE TABLE " & tabloAdi & " \((.*?)\);")
        Dim tablo As New DataTable(tabloAdi)
        For Each kolon In If(m.Success, m.Groups(1).Value.Split(","c), {})
            Dim parca = kolon.Trim().Split(" "c)
            tablo.Columns.Add(parca(0).Trim(""""c), If(parca(1) = "INTEGER", GetType(Integer), GetType(String)))
        Next
        ds.Tables.Add(tablo)
        Return tablo
    End Function

    ' Opens the database file; "\" in its name is mapped to this system's separator.
    Public Function Baglan(ByVal dosya As String, ByVal semaAdi As String) As SqliteConnection
        Dim yol = IO.Path.Combine(Environment.CurrentDirectory, dosya.Replace("\"c, IO.Path.DirectorySeparatorChar))
        Dim yeni = Not IO.File.Exists(yol)
        If yeni Then IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(yol))
        Dim baglanti As New SqliteConnection("Data Source=" & yol)
        baglanti.Open()
        If yeni Then
            Using komut As New SqliteCommand(Sema(semaAdi), baglanti)
                komut.ExecuteNonQuery()
            End Using
        End If
        Return baglanti
    End Function

End Module

' What every TableAdapter shares. The table is the one the class is named after, as
' "MebbisTableAdapter" works on Mebbis.
Public MustInherit Class SqliteTableAdapter
    Private ReadOnly dosya As String
    Private ReadOnly semaAdi As String
    Protected ReadOnly tablo As String

    Public Property ClearBeforeFill As Boolean = True

    Protected Sub New(ByVal dosya As String, ByVal semaAdi As String)
        Me.dosya = dosya
        Me.semaAdi = semaAdi
        tablo = Me.GetType().Name.Replace("TableAdapter", "")
    End Sub

    Public Function Fill(ByVal dataTable As DataTable) As Integer
        If ClearBeforeFill Then dataTable.Clear()
        Using baglanti = Baglan(dosya, semaAdi), adapter As New SqliteDataAdapter("SELECT * FROM " & tablo, baglanti)
            Return adapter.Fill(dataTable)
        End Using
    End Function

    ' Adds one row; the values follow the table's column order.
    Public Function Insert(ByVal ParamArray degerler() As Object) As Integer
        Return Calistir("INSERT INTO " & tablo & " VALUES (" & String.Join(", ", Enumerable.Repeat("?", degerler.Length)) & ")", degerler)
    End Function

    ' Removes every row of the table.
    Public Function tumunusil() As Integer
        Return Calistir("DELETE FROM " & tablo)
    End Function

    Protected Function Calistir(ByVal sql As String, ByVal ParamArray degerler() As Object) As Integer
        Using baglanti = Baglan(dosya, semaAdi), komut = KomutHazirla(sql, baglanti, degerler)
            Return komut.ExecuteNonQuery()
        End Using
    End Function

    ' The first value of a query; Nothing when it is NULL.
    Protected Function Deger(ByVal sql As String, ByVal ParamArray degerler() As Object) As Object
        Using baglanti = Baglan(dosya, semaAdi), komut = KomutHazirla(sql, baglanti, degerler)
            Dim sonuc = komut.ExecuteScalar()
            Return If(TypeOf sonuc Is DBNull, Nothing, sonuc)
        End Using
    End Function

    Private Shared Function KomutHazirla(ByVal sql As String, ByVal baglanti As SqliteConnection, ByVal degerler() As Object) As SqliteCommand
        Dim k As New SqliteCommand(sql, baglanti)
        For Each d In degerler
            k.Parameters.Add(New SqliteParameter With {.Value = If(d, DBNull.Value)})
        Next
        Return k
    End Function
End Class

' What both TableAdapterManagers hold of the designers' settings; nothing here calls UpdateAll.
Public MustInherit Class SqliteTableAdapterManager
    Public Enum UpdateOrderOption
        InsertUpdateDelete = 0
    End Enum

    Public Property UpdateOrder As UpdateOrderOption
    Public Property BackupDataSetBeforeUpdate As Boolean
    Public Property Connection As IDbConnection
End Class
