' Test helpers: each test works in a new temporary folder (the program's current directory, so a
' new bilsem_data.MDB is made there), and the message boxes that the forms open are answered.
Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public MustInherit Class TestOrtami
    Implements IDisposable

    Private ReadOnly eskiKlasor As String = Environment.CurrentDirectory
    Protected ReadOnly Klasor As String = Path.Combine(Path.GetTempPath(), "dalnefen-" & Guid.NewGuid().ToString("N"))

    ' The captions of the message boxes shown, in order.
    Protected ReadOnly Basliklar As New List(Of String)
    ' The answer given to the next message boxes.
    Protected Cevap As DialogResult = DialogResult.OK
    Private WithEvents Zamanlayici As New Timer With {.Interval = 20}

    Protected Sub New()
        Directory.CreateDirectory(Klasor)
        Environment.CurrentDirectory = Klasor
        Zamanlayici.Start()
    End Sub

    Private Sub Zamanlayici_Tick(sender As Object, e As EventArgs) Handles Zamanlayici.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Basliklar.Add(f.Text)
                f.DialogResult = Cevap
            End If
        Next
    End Sub

    ' Shows a form the way Form1 does, without waiting for it to close.
    Protected Function Ac(Of T As Form)(form As T) As T
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Protected Function Sorgu(sql As String) As List(Of String)
        Dim satirlar As New List(Of String)
        Using baglanti As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(Klasor, "bilsem_data.MDB")), komut = baglanti.CreateCommand()
            baglanti.Open()
            komut.CommandText = sql
            Using okuyucu = komut.ExecuteReader()
                While okuyucu.Read()
                    satirlar.Add(String.Join("|", Enumerable.Range(0, okuyucu.FieldCount).Select(Function(i) Convert.ToString(okuyucu.GetValue(i)))))
                End While
            End Using
        End Using
        Return satirlar
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Zamanlayici.Dispose()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Environment.CurrentDirectory = eskiKlasor
        Directory.Delete(Klasor, True)
    End Sub
End Class
