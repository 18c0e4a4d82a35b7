' Form5 (OGRENCI KAYIT ISLEMLERI) with Form6 and Form7: each job through the real forms, the
' Excel stand-in and the data layer on a new database.
Public Class Form5Tests
    Inherits TestOrtami

    ''' <summary>
    ''' The three catalogue courses are stored first, as course names read or entered are matched
    ''' against these rows.
    ''' </summary>
    Private Function Form5Ac() As Form5
        Sorgu("INSERT INTO verilen_dersler VALUES ('MATEMATİK'), ('FEN'), ('RESİM')")
        Return Ac(My.MyProject.Forms.Form5)
    End Function

    ' The test workbook: rows 2 to 5, courses in E to F, the number in G.
    Private Function ExcelOku(f As Form5, dosya As String) As Form5
        ' NumericUpDown2 and NumericUpDown3 bound rows 2 to 5, and ComboBox9 index 6, counting
        ' from A at 0, is column G.
        f.TextBox1.Text = Veri(dosya)
        f.NumericUpDown2.Value = 2
        f.NumericUpDown3.Value = 5
        f.ComboBox9.SelectedIndex = 6
        f.Button2.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub ExceldenOgrencilerOkunur()
        ' Four sheet rows give three pupils; the last field counts the ~-joined courses, 2 for
        ' MATEMATİK~FEN.
        Dim f = ExcelOku(Form5Ac(), "ogrenciler.xlsx")
        Assert.Equal({"ISLEM BASARILI"}, Basliklar)
        Dim satirlar = f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))).ToList()
        ' The course names take the catalogue's spelling; the empty row is skipped.
        Assert.Equal({"1001|Ali Kaya|5. SINIF|SALI S|MATEMATİK~FEN|2",
                      "1002|Ayşe Demir|5. SINIF|PAZARTESİ Ö|FEN|1",
                      "1003|Mehmet Can|12. SINIF|CUMA A|MATEMATİK|1"}, satirlar)
    End Sub

    <Fact>
    Public Sub ExcelOkumasiHatalardaReddedilir()
        Dim f = Form5Ac()
        ' Four presses meet four refusals: no file chosen, rows 5 to 5, ComboBox4 at index 5, and
        ' a workbook with a course outside the catalogue.
        f.Button2.PerformClick()
        f.TextBox1.Text = Veri("ogrenciler.xlsx")
        f.NumericUpDown2.Value = 5
        f.NumericUpDown3.Value = 5
        f.Button2.PerformClick()
        f.NumericUpDown2.Value = 2
        f.ComboBox4.SelectedIndex = 5
        f.Button2.PerformClick()
        f.ComboBox4.SelectedIndex = 4
        ExcelOku(f, "bilinmeyen_ders.xlsx")
        Assert.Equal({"Excel Dosyasi Secilmemis", "UYARI", "UYARI", "UYARI"}, Basliklar)
        ' A refused read leaves DataGridView1 empty.
        Assert.Equal(0, f.DataGridView1.Rows.Count)
    End Sub

    <Fact>
    Public Sub OkunanlarUcSecenekleKaydedilir()
        Sorgu("INSERT INTO ogrenciler VALUES ('Ali Eski', '4. SINIF', 'CUMA S', 'FEN', 1, '1001')")
        Dim f = Form5Ac()

        ' The default option skips numbers already stored: 1001 keeps Ali Eski and only the two
        ' new pupils are added, 3 rows in all.
        ExcelOku(f, "ogrenciler.xlsx").Button3.PerformClick()
        Assert.Equal(3, Sorgu("SELECT * FROM ogrenciler").Count)
        Assert.Equal({"Ali Eski"}, Sorgu("SELECT adi_soyadi FROM ogrenciler WHERE numarasi = '1001'"))

        ' RadioButton2 replaces the stored row of a number, so 1001 now holds the sheet's pupil
        ' and the count stays 3.
        f.RadioButton2.Checked = True
        ExcelOku(f, "ogrenciler.xlsx").Button3.PerformClick()
        Assert.Equal({"Ali Kaya|5. SINIF|SALI S|MATEMATİK~FEN|2|1001"}, Sorgu("SELECT * FROM ogrenciler WHERE numarasi = '1001'"))
        Assert.Equal(3, Sorgu("SELECT * FROM ogrenciler").Count)

        ' RadioButton3 adds every pupil read whatever the number, 3 more for 6 rows, and the grid
        ' is reloaded to match.
        f.RadioButton3.Checked = True
        ExcelOku(f, "ogrenciler.xlsx").Button3.PerformClick()
        Assert.Equal(6, Sorgu("SELECT * FROM ogrenciler").Count)
        Assert.Equal(6, f.OgrencilerDataGridView.Rows.Count)
    End Sub

    <Fact>
    Public Sub OgrenciElleEklenir()
        Dim f = Form5Ac()
        f.ComboBox8.SelectedIndex = 1
        f.Button4.PerformClick()
        f.Button4.PerformClick()
        f.ComboBox8.SelectedIndex = 0
        f.Button4.PerformClick()
        f.ComboBox8.SelectedIndex = 2
        f.Button4.PerformClick()
        ' The double-click on row 2 of the course list leaves the two courses stored below.
        CiftTikla(f.DataGridView2, 2)
        ' Button18 is refused first with no number and then with no name.
        f.Button18.PerformClick()
        f.TextBox2.Text = "77"
        f.Button18.PerformClick()
        f.TextBox6.Text = "Can Er"
        f.ComboBox6.SelectedIndex = 6
        f.ComboBox7.SelectedIndex = 2
        f.ComboBox11.SelectedIndex = 1
        f.Button18.PerformClick()
        Assert.Equal({"UYARI", "UYARI", "UYARI"}, Basliklar)
        Assert.Equal({"Can Er|7. SINIF|ÇARŞAMBA Ö|FEN~MATEMATİK|2|77"}, Sorgu("SELECT * FROM ogrenciler"))

        ' A number already stored asks first.
        f.TextBox2.Text = "77"
        f.TextBox6.Text = "Can Er"
        ' No keeps the single row; Yes stores a second row with the same number.
        Cevap = DialogResult.No
        f.Button18.PerformClick()
        Assert.Equal(1, Sorgu("SELECT * FROM ogrenciler").Count)
        Cevap = DialogResult.Yes
        f.Button18.PerformClick()
        Assert.Equal(2, Sorgu("SELECT * FROM ogrenciler").Count)
    End Sub

    <Fact>
    Public Sub SecilenVeTumOgrencilerSilinir()
        Sorgu("INSERT INTO ogrenciler VALUES ('A', '5. SINIF', 'SALI S', 'FEN', 1, '1'), ('B', '5. SINIF', 'SALI S', 'FEN', 1, '2'), ('C', '6. SINIF', 'CUMA A', '', 0, '3')")
        Dim f = Form5Ac()
        ' Row 1 of the grid is B; No leaves three rows and Yes deletes B alone.
        f.OgrencilerDataGridView.CurrentCell = f.OgrencilerDataGridView.Rows(1).Cells(1)
        Cevap = DialogResult.No
        f.Button5.PerformClick()
        Assert.Equal(3, Sorgu("SELECT * FROM ogrenciler").Count)
        Cevap = DialogResult.Yes
        f.Button5.PerformClick()
        Assert.Equal({"A", "C"}, Sorgu("SELECT adi_soyadi FROM ogrenciler"))

        ' Cevap is still Yes, so any confirmation Button6 asks for is accepted.
        f.Button6.PerformClick()
        Assert.Empty(Sorgu("SELECT * FROM ogrenciler"))
        Assert.Equal(0, f.OgrencilerDataGridView.Rows.Count)
    End Sub

    <Fact>
    Public Sub OgrenciForm6IleGuncellenir()
        ' Two rows share number 1001 on different days, so the result shows whether the update
        ' reaches only the clicked row.
        Sorgu("INSERT INTO ogrenciler VALUES ('Ali Kaya', '5. SINIF', 'SALI Ö', 'MATEMATİK~FEN', 2, '1001'), ('Ali Kaya', '5. SINIF', 'CUMA S', 'RESİM', 1, '1001')")
        Dim f = Form5Ac()
        DiyalogTipi = GetType(Form6)
        Diyalog = Sub(d)
                      Dim g = CType(d, Form6)
                      ' Form5 filled in the stored values.
                      Assert.Equal("ÖĞLE", g.ComboBox11.Text)
                      Assert.Equal(2, g.DataGridView2.Rows.Count)
                      g.TextBox6.Text = "Ali Kaya Yeni"
                      g.ComboBox7.SelectedIndex = 3
                      g.ComboBox8.SelectedIndex = 2
                      g.Button4.PerformClick()
                      CiftTikla(g.DataGridView2, 0)
                      g.Button1.PerformClick()
                  End Sub
        ' The row to edit is found by its day, SALI Ö.
        Dim satir = f.OgrencilerDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(3).Value = "SALI Ö")
        CiftTikla(f.OgrencilerDataGridView, satir.Index)
        ' Only the edited row changes: new name, PERŞEMBE Ö, and FEN~RESİM after one course added
        ' and row 0 removed; the CUMA S row with the same number is untouched.
        Assert.Equal({"Ali Kaya|5. SINIF|CUMA S|RESİM|1|1001", "Ali Kaya Yeni|5. SINIF|PERŞEMBE Ö|FEN~RESİM|2|1001"},
                     Sorgu("SELECT * FROM ogrenciler ORDER BY adi_soyadi"))
        Assert.Equal(2, f.OgrencilerDataGridView.Rows.Count)
    End Sub

    <Fact>
    Public Sub OgrenciForm7IleBulunur()
        Sorgu("INSERT INTO ogrenciler VALUES ('Ali Kaya', '5. SINIF', 'SALI S', '', 0, '1'), ('Veli Ak', '6. SINIF', 'SALI S', '', 0, '2')")
        Dim f = Form5Ac()
        For Each aranan In {"", "yok", "veli"}
            ' The timer clears Diyalog after one use, so it is set again for each search.
            DiyalogTipi = GetType(Form7)
            Diyalog = Sub(d)
                          Dim g = CType(d, Form7)
                          g.TextBox1.Text = aranan
                          g.Button1.PerformClick()
                          ' Button2 is pressed only when the search has left Form7 open.
                          If Not g.IsDisposed Then g.Button2.PerformClick()
                      End Sub
            f.Button7.PerformClick()
        Next
        Assert.Equal({"Aranacak Bilgi Yazilmamis", "Kayit Bulunamadi"}, Basliklar)
        ' The lower-case veli finds Veli Ak and makes that row current in Form5.
        Assert.Equal("Veli Ak", f.OgrencilerDataGridView.CurrentRow.Cells(1).Value)
    End Sub

    <Fact>
    Public Sub AciklamaGosterilir()
        Olay(Form5Ac().Label10, "OnClick", EventArgs.Empty)
        Assert.Equal({"ACIKLAMA"}, Basliklar)
    End Sub

    ' The rules the Excel read rests on.
    <Fact>
    Public Sub SinifGunPeryodDenetlenir()
        Dim f = Form5Ac()
        ' Loose spellings pass: extra spaces and a dot around the grade, lower case, Ptesi. for
        ' the day and öğle for the period.
        Assert.Equal("", f.snfgunkontrol("12 . sınıf", "Ptesi.", "öğle"))
        ' Each failed check is named: grade 13 is refused, SALII is no day and GECE is no period.
        Assert.Equal("sinifhatali", f.snfgunkontrol("13", "SALI", "S"))
        Assert.Equal("gunhatali", f.snfgunkontrol("5", "SALII", "S"))
        Assert.Equal("peryodhatali", f.snfgunkontrol("5", "SALI", "GECE"))
        ' An unknown period hides an unknown day.
        Assert.Equal("peryodhatali", f.snfgunkontrol("5", "SALII", "GECE"))
    End Sub

    <Fact>
    Public Sub DersAdiVeNumaraDenetlenir()
        Sorgu("INSERT INTO ogrenciler VALUES ('Ali Kaya', '5. SINIF', 'SALI S', '', 0, '1001')")
        Dim f = Form5Ac()
        ' The name is trimmed and upper-cased under the tr-TR culture set in TestOrtami, so
        ' matematik becomes the catalogue's MATEMATİK; a name outside the catalogue gives --.
        Assert.Equal("MATEMATİK", f.secimkontrol(" matematik "))
        Assert.Equal("--", f.secimkontrol("TARİH"))
        ' The number must match whole: 100 does not find 1001.
        Assert.True(f.ogrencivarmi("1001"))
        Assert.False(f.ogrencivarmi("100"))
    End Sub
End Class
