' Test helpers: each test works in a new temporary folder (the program's current directory, so a
' new bilsem_data.MDB is made there), and the message boxes that the forms open are answered.

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public MustInherit Class TestOrtami
    Implements IDisposable

    Private ReadOnly eskiKlasor As String = Environment.CurrentDirectory
    Protected ReadOnly Klasor As String = Path.Combine(Path.GetTempPath(), "dalnefen-" & Guid.NewGuid().ToString("N"))

    ' The captions of the message boxes shown, in order.
    Protected ReadOnly Basliklar As New List(Of String)
    ' The answer given to the next message boxes.
    Protected Cevap As DialogResult = DialogResult.OK
    ' What the test does in the next window of type DiyalogTipi that a form opens modally.
    Protected DiyalogTipi As Type
    Protected Diyalog As Action(Of Form)
    Private WithEvents Zamanlayici As New Timer With {.Interval = 20}

    Protected Sub New()
        ' The program's users work in Turkish: UCase maps i to İ there.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("tr-TR")
        Directory.CreateDirectory(Klasor)
        Environment.CurrentDirectory = Klasor
        Zamanlayici.Start()
    End Sub

    Private Sub Zamanlayici_Tick(sender As Object, e As EventArgs) Handles Zamanlayici.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Basliklar.Add(f.Text)
                f.DialogResult = Cevap
            ElseIf Diyalog IsNot Nothing AndAlso f.GetType() Is DiyalogTipi AndAlso f.Visible Then
                ' Run from the message loop, not inside Tick, so that the timer still answers
                ' the message boxes the action opens.
                f.BeginInvoke(Diyalog, f)
                Diyalog = Nothing
            End If
        Next
    End Sub

    ' Shows a form the way Form1 does, without waiting for it to close.
    Protected Function Ac(Of T As Form)(form As T) As T
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' Raises a control's event the way a click or a double-click of the user does.
    Protected Shared Sub Olay(kontrol As Control, yontem As String, e As EventArgs)
        kontrol.GetType().GetMethod(yontem, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(kontrol, {e})
    End Sub

    ' A user's double-click on a grid row: the row becomes the current one first.
    Protected Shared Sub CiftTikla(grid As DataGridView, satir As Integer, Optional sutun As Integer = 0)
        grid.CurrentCell = grid.Rows(satir).Cells(sutun)
        Olay(grid, "OnCellDoubleClick", New DataGridViewCellEventArgs(sutun, satir))
    End Sub

    Protected Shared Function Veri(ad As String) As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "veri", ad)
    End Function

    ' Runs SQL on a database of the program in the test folder (made from its schema when missing).
    Protected Function Sorgu(sql As String, Optional dosya As String = "bilsem_data.MDB", Optional semaAdi As String = "bilsem_data") As List(Of String)
        Dim satirlar As New List(Of String)
        Using baglanti = Baglan(dosya, semaAdi), komut = baglanti.CreateCommand()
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
        ' The default instances that are hidden, not closed, too (m_Form7 and the like).
        For Each alan In GetType(My.MyProject.MyForms).GetFields()
            CType(alan.GetValue(My.MyProject.Forms), Form)?.Dispose()
        Next
        Environment.CurrentDirectory = eskiKlasor
        Directory.Delete(Klasor, True)
    End Sub
End Class
