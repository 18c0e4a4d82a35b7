' Updates one pupil's details. Form5 fills it on a double-click on its pupil list: TextBox1 to
' TextBox5 keep the stored values (name, class, day, courses, number), the other controls take the
' new ones, and the save button replaces the stored record with the edited one.
Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form5 fills these read-only boxes with the stored row. When saving, their trimmed text
    ''' becomes the WHERE values of sil. If a value differs from the stored one in any way besides
    ''' outer spaces, the old row stays in place while the edited row is still inserted.
    ''' </summary>
    Friend TextBox1 As New TextBox With {.ReadOnly = True}
    Friend TextBox2 As New TextBox With {.ReadOnly = True}
    Friend TextBox3 As New TextBox With {.ReadOnly = True}
    ''' <summary>
    ''' Shows the stored course list one per line; Button1_Click joins its lines back with "~", the
    ''' separator used in the saved choices.
    ''' </summary>
    Friend TextBox4 As New TextBox With {.ReadOnly = True, .Multiline = True, .Height = 60}
    Friend TextBox5 As New TextBox With {.ReadOnly = True}
    Friend TextBox6 As New TextBox
    Friend ComboBox6 As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}
    Friend ComboBox7 As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}
    Friend ComboBox11 As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}
    ''' <summary>
    ''' Nothing in this class fills its items, so Button4 does nothing while this list is empty.
    ''' </summary>
    Friend ComboBox8 As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}
    Friend WithEvents Button4 As New Button With {.Text = "DERS EKLE"}
    ''' <summary>
    ''' With AllowUserToAddRows off, Rows holds only the courses that were added, so the count saved
    ''' with the record equals the courses shown.
    ''' </summary>
    Friend WithEvents DataGridView2 As New DataGridView With {.AllowUserToAddRows = False, .ReadOnly = True, .RowHeadersVisible = False, .ColumnCount = 1, .Height = 110}
    Friend WithEvents Button1 As New Button With {.Text = "KAYDET", .Height = 30}

    Public Sub New()
        Text = "OGRENCI BILGILERINI GUNCELLE"
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(560, 330)
        ComboBox6.Items.AddRange({"1. SINIF", "2. SINIF", "3. SINIF", "4. SINIF", "5. SINIF", "6. SINIF", "7. SINIF", "8. SINIF", "9. SINIF", "10. SINIF", "11. SINIF", "12. SINIF"})
        ComboBox7.Items.AddRange({"PAZARTESİ", "SALI", "ÇARŞAMBA", "PERŞEMBE", "CUMA", "CUMARTESİ", "PAZAR"})
        ComboBox11.Items.AddRange({"SABAH", "ÖĞLE", "AKŞAM"})
        DataGridView2.Columns(0).HeaderText = "DERSLERİ"
        DataGridView2.Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        ' The four arrays are paired by index: row i puts solda(i) and eski(i) on the left and
        ' sagda(i) and yeni(i) on the right. For example, i = 0 puts TextBox5 beside the BİLSEM NO
        ' label at y = 10, with TextBox6 across from it.
        Dim solda = {"BİLSEM NO", "ADI SOYADI", "SINIFI", "GÜNÜ", "DERSLERİ"}
        Dim sagda = {"ADI SOYADI", "SINIFI", "GÜNÜ", "PERYODU", "DERS"}
        Dim eski() As Control = {TextBox5, TextBox1, TextBox2, TextBox3, TextBox4}
        Dim yeni() As Control = {TextBox6, ComboBox6, ComboBox7, ComboBox11, ComboBox8}
        For i = 0 To 4
            Controls.Add(New Label With {.Text = solda(i), .Location = New Point(10, 13 + 30 * i), .AutoSize = True})
            ' Each control keeps its own height; TextBox4, placed at i = 4, starts at y = 130 and,
            ' being 60 high, reaches y = 190.
            eski(i).SetBounds(100, 10 + 30 * i, 160, eski(i).Height)
            Controls.Add(New Label With {.Text = sagda(i), .Location = New Point(280, 13 + 30 * i), .AutoSize = True})
            yeni(i).SetBounds(370, 10 + 30 * i, 180, yeni(i).Height)
        Next
        Button4.SetBounds(370, 160, 180, 25)
        DataGridView2.SetBounds(370, 190, 180, 110)
        Button1.SetBounds(10, 290, 120, 30)
        Controls.AddRange(eski)
        Controls.AddRange(yeni)
        Controls.AddRange({Button4, DataGridView2, Button1})
    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        If ComboBox8.Items.Count = 0 Then Exit Sub
        ' The chosen course, trimmed. The loop below compares it with each listed course, also
        ' trimmed, so a course can appear in the list only once.
        Dim secilensecim As String = Trim(ComboBox8.Text)
        For Each satir As DataGridViewRow In DataGridView2.Rows
            If Trim(satir.Cells(0).Value) = secilensecim Then
                MsgBox(secilensecim & " Adlı Ders, Zaten Listenize Eklenmiş Durumdadır.", , "UYARI")
                Exit Sub
            End If
        Next
        DataGridView2.Rows.Add(secilensecim)
    End Sub

    Private Sub DataGridView2_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView2.CellDoubleClick
        If DataGridView2.Rows.Count = 0 Then Exit Sub
        ' The double-clicked row is the current one, so that row is removed; the count check above
        ' keeps CurrentRow from being read on an empty grid.
        DataGridView2.Rows.RemoveAt(DataGridView2.CurrentRow.Index)
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' The number comes from read-only TextBox5, so it never changes; both the delete and the
        ' insert use it.
        Dim donenbilsemno As String = Trim(TextBox5.Text)
        Dim donenadsoyad As String = Trim(TextBox6.Text)
        If Len(donenbilsemno) = 0 Then
            MsgBox("Ogrencinizin Bilsem Numarası Bilgisini Boş Birakmissiniz. Lutfen Doldurunuz.", , "UYARI")
            Exit Sub
        End If
        If Len(donenadsoyad) = 0 Then
            MsgBox("Ogrencinizin Adi Soyadi Bilgisini Boş Birakmissiniz. Lutfen Doldurunuz.", , "UYARI")
            Exit Sub
        End If

        ' The period is stored as one letter, as Form5 stores it.
        Dim donenperyodu As String = Trim(ComboBox11.Text)
        ' Example: "ÖĞLE" becomes "Ö", and with the day "SALI" the stored day is "SALI Ö".
        If donenperyodu = "SABAH" Then donenperyodu = "S"
        If donenperyodu = "ÖĞLE" Then donenperyodu = "Ö"
        If donenperyodu = "AKŞAM" Then donenperyodu = "A"
        Dim dersler As New List(Of String)
        For Each satir As DataGridViewRow In DataGridView2.Rows
            dersler.Add(Trim(satir.Cells(0).Value))
        Next

        ' The old row is removed first, matched on all five stored values. TextBox4's lines "A"
        ' and "B" become "A~B", the same form that Insert writes below.
        Form5.OgrencilerTableAdapter.sil(Trim(TextBox1.Text), Trim(TextBox2.Text), donenbilsemno, Trim(TextBox3.Text), Trim(TextBox4.Text).Replace(Environment.NewLine, "~"))
        ' Values are positional, so their order must follow the ogrenciler columns: name, class,
        ' day with period, choices joined by "~", their count, and number. Two courses give "A~B"
        ' and 2.
        Form5.OgrencilerTableAdapter.Insert(donenadsoyad, Trim(ComboBox6.Text), Trim(ComboBox7.Text) + " " + donenperyodu, String.Join("~", dersler), dersler.Count, donenbilsemno)
        ' Reloads Form5's table so its grid shows the edit; Fill clears the table first while
        ' ClearBeforeFill keeps its default True. The grid is then re-sorted by its second column.
        Form5.OgrencilerTableAdapter.Fill(Form5.Bilsem_dataDataSet1.ogrenciler)
        Form5.OgrencilerDataGridView.Sort(Form5.OgrencilerDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
        Close()
    End Sub

End Class
