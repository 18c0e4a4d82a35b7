''' <summary>
''' Imports students from an Excel sheet into the ogrenciler table, and lets the user list them, add
''' one by hand, open one in Form6, delete one or delete all. Button2 reads a chosen range of rows
''' through Excel automation. It normalizes class, day and period with snfgunkontrol, checks each
''' course cell with secimkontrol against the verilen_dersler catalog, and fills DataGridView1 as a
''' preview. Button3 then writes that preview through DAO in the mode chosen by RadioButton1 to 3.
''' snfgunkontrol returns its normalized values through the form fields donensinif, donengun and
''' donenperyod, and ogrencivarmi returns a name through cakismaadsoyad, so callers read those
''' fields right after the call. Duplicate checks search OgrencilerDataGridView, so each write here
''' is followed by a refill of the ogrenciler table.
''' </summary>
Public Class Form5

    ''' <summary>
    ''' snfgunkontrol writes donensinif, donengun and donenperyod with the canonical class, day and
    ''' period letter of the row it last checked, and Button2 reads them when it adds that row to
    ''' the preview.
    ''' </summary>
    Dim donensinif As String
    Dim donengun As String
    Dim donenperyod As String
    ''' <summary>
    ''' Holds the name from the last ogrencivarmi call that found a match; Button18 shows it in its
    ''' duplicate warning.
    ''' </summary>
    Dim cakismaadsoyad As String

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        ' The day names and the S, Ö and A letters listed in this help text are the canonical
        ' values that snfgunkontrol produces.
        MsgBox("ÖĞRENCİNİZE VERİLEBİLECEK DERSLERİN HER BİRİ EXCEL DOSYANIZDA YAN YANA DURAN SÜTUNLARDA YER ALMALIDIR. ÖRNEĞİN ÖĞRENCİNİZE 3 FARKLI DERS VERİLEBİLECEK OLSUN VE 1. DERS (E) SÜTUNUNDA, 2. DERS (F) SÜTUNUNDA VE 3. DERS (G) SÜTUNUNDA İSE, 1.SEÇİLEN DERS SÜTUNU OLARAK (E), SON SEÇİLEN DERS SÜTUNU OLARAK (G) SEÇİLMELİDİR. EĞER FAKLI SINIFLARA AİT ÖĞRENCİLERİNİZ İÇİN FARKLI SAYIDA DERS VARSA SON SEÇİLEN DERS SÜTUNU OLARAK EN SON HANGİ SÜTÜNDA DERS VARSA O SÜTUNU SEÇİNİZ." + vbCr + vbCr + "DERS GÜNÜ OLARAK HERHANGİ BİR KARMAŞAYA YER VERMEMEK İÇİN GÜN ADLARINI EXCEL DOSYANIZA STANDART OLARAK GİRMENİZ GEREKMEKTEDİR. ÖRNEĞİN BİR SÜTUNDA CUMARTESİ OLAN GÜN ADI BAŞKA SÜTUNDA CTESİ OLARAK GİRİLMİŞ İSE FARKLI BİR GÜN OLARAK DEĞERLENDİRMEYE SEBEBİYET VEREBİLİR. BU SEBEPLE GÜN ADLARINI STANDART OLARAK GİRMENİZ UYGUN OLACAKTIR. PROGRAM TARAFINDAN ALGILANAN GÜN ADLARI:" + vbCr + vbCr + "PAZARTESİ" + vbCr + "SALI" + vbCr + "ÇARŞAMBA" + vbCr + "PERŞEMBE" + vbCr + "CUMA" + vbCr + "CUMARTESİ" + vbCr + "PAZAR" + vbCr + vbCr + "PERYODLAR:" + vbCr + "S" + vbCr + "Ö" + vbCr + "A" + vbCr + vbCr + "(S:SABAH, Ö:ÖĞLE, A:AKŞAM PERYODU ANLAMINDADIR)", , "ACIKLAMA")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The chosen path goes into TextBox1, and Button2 refuses to run while it is blank.
        OpenFD.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        OpenFD.Title = "Excel Dosyanizi Seciniz"
        OpenFD.Filter = "Dosya Formati (*.xlsx;*.xls)|*.xlsx;*.xls"
        ' The dialog puts the current directory back, the folder where the databases are found.
        OpenFD.RestoreDirectory = True

        If OpenFD.ShowDialog() = Windows.Forms.DialogResult.OK And OpenFD.CheckFileExists And OpenFD.CheckPathExists Then
            TextBox1.Text = OpenFD.FileName
        End If
    End Sub

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables are loaded first because ogrencivarmi and secimkontrol search these grids,
        ' not the database.
        Me.OgrencilerTableAdapter.Fill(Me.Bilsem_dataDataSet1.ogrenciler)
        Me.Verilen_derslerTableAdapter.Fill(Me.Bilsem_dataDataSet1.verilen_dersler)

        ' Sorted by column 1, the name; Button3 sorts by column 0 after saving.
        OgrencilerDataGridView.Sort(OgrencilerDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        ComboBox8.Items.Clear()

        ' The verilen_dersler catalog becomes the ComboBox8 list, which Button4 adds courses from
        ' and which is copied into Form6 on double-click.
        If Verilen_derslerDataGridView.Rows.Count > 0 Then
            Dim dongu2 As Integer
            For dongu2 = 0 To Verilen_derslerDataGridView.Rows.Count - 1
                ComboBox8.Items.Add(Trim(Verilen_derslerDataGridView.Rows(dongu2).Cells(0).Value))
            Next
            ComboBox8.SelectedIndex = 0
        End If


        ' RadioButton1 is the default save mode, under which Button3 skips students whose number
        ' already exists.
        RadioButton1.Checked = True

        ' Button2 turns each selected index into a column number by adding 1. These defaults
        ' therefore put number and name in column 1, class in 2, day in 3, period in 4, and
        ' courses from column 5 to column 6.
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 1
        ComboBox3.SelectedIndex = 2
        ComboBox4.SelectedIndex = 4
        ComboBox5.SelectedIndex = 5
        ComboBox6.SelectedIndex = 0
        ComboBox7.SelectedIndex = 0
        ComboBox9.SelectedIndex = 0
        ComboBox10.SelectedIndex = 3
        ComboBox11.SelectedIndex = 0

        ExcelBekle.Visible = False
        Label11.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Trim(TextBox1.Text) = "" Then
            MsgBox("Lutfen Ogrencilerin Alinacagi Excel Dosyasini Seciniz. (Yukaridaki 'Gozat' Butonuna Basarak Excel Dosyanizi Bulunuz)", , "Excel Dosyasi Secilmemis")
            Exit Sub
        End If

        Dim donenadsoyad As String
        Dim donenbilsemno As String
        Dim donenselectsinif As String
        Dim donenselectgun As String
        Dim donenselectperyod As String
        Dim donenselectsecimler As String
        Dim donenselect As String
        Dim donengruplar As String
        Dim dongu As Integer
        Dim donengrupsayisi As Integer

        ' Row bounds are inclusive and must rise strictly. This also keeps toplam at 2 or more, so
        ' the progress division at the end of the loop never divides by zero.
        Dim csatirtan As Integer = NumericUpDown2.Value
        Dim csatirson As Integer = NumericUpDown3.Value
        ' Column numbers are the combo index plus 1, so index 0 means column 1, which Excel shows
        ' as A.
        Dim csecim1 As Integer = ComboBox4.SelectedIndex + 1
        Dim dongu2 As Integer
        Dim cadsoyad As Integer
        Dim cbilsemno As Integer
        Dim csinifi As Integer
        Dim cgunu As Integer
        Dim cperyodu As Integer
        Dim toplam As Integer
        Dim sonsecimi As Integer = ComboBox5.SelectedIndex + 1


        If csatirtan >= csatirson Then
            MsgBox("Baslangic Satir Numarasi, Bitis Satir Numarasindan Daha Kucuk Bir Deger Olmalidir.", , "UYARI")
            Exit Sub
        End If

        ' The course range must cover at least two columns; for example, choosing E as both first
        ' and last column is rejected.
        If csecim1 >= sonsecimi Then
            MsgBox("1. Seçilen Ders Sütunu, Son Seçilen Ders Sütunundan Daha Önce Gelen Bir Sütun Adı Olmalıdır.", , "UYARI")
            Exit Sub
        End If

        ' The import loop runs on the UI thread without yielding, so each label change needs
        ' Refresh to be painted.
        Label11.Text = "% " + "0"
        Label11.Visible = True
        Label11.Refresh()

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        ' Late-bound Excel automation. The instance stays hidden, and each early exit below closes
        ' its workbooks and quits it before returning.
        Dim ExcelObj As Object = CreateObject("Excel.Application", "") 'Excel uygulamasını açtık.
        ExcelObj.Visible = False
        ' Once Open runs, the opened workbook becomes the active one, so ExcelObj.Cells reads its
        ' active sheet rather than this new blank book.
        Dim XlBook As Object = ExcelObj.Workbooks.Add 'Excel dosyamızı ekliyoruz
        Dim XlSheet As Object = XlBook.Worksheets(1) 'Dosyamızda hangi sayfayı açacağımızı belirtiyoruz.
        ' A file that can't be opened (moved, locked) quits Excel before the error is shown.
        Try
            ExcelObj.Workbooks.Open(Trim(TextBox1.Text))
        Catch
            ExcelObj.Workbooks.Close()
            ExcelObj.Quit()
            Throw
        End Try

        ' The preview is cleared first, so running the import again doesn't append to earlier
        ' rows.
        DataGridView1.Rows.Clear()

        cbilsemno = ComboBox9.SelectedIndex + 1
        cadsoyad = ComboBox1.SelectedIndex + 1
        csinifi = ComboBox2.SelectedIndex + 1
        cgunu = ComboBox3.SelectedIndex + 1
        cperyodu = ComboBox10.SelectedIndex + 1

        ' Example: rows 2 to 11 give toplam 10, and dongu runs from 0 to 9, reading Excel rows 2
        ' to 11.
        toplam = (NumericUpDown3.Value - NumericUpDown2.Value) + 1

        For dongu = 0 To toplam - 1
            donenadsoyad = Trim(ExcelObj.Cells(NumericUpDown2.Value + dongu, cadsoyad).Value)
            donenselectsinif = Trim(ExcelObj.Cells(NumericUpDown2.Value + dongu, csinifi).Value)
            donenselectgun = Trim(ExcelObj.Cells(NumericUpDown2.Value + dongu, cgunu).Value)
            donenselectperyod = Trim(ExcelObj.Cells(NumericUpDown2.Value + dongu, cperyodu).Value)
            donenbilsemno = Trim(ExcelObj.Cells(NumericUpDown2.Value + dongu, cbilsemno).Value)

            ' Rows with an empty name cell are skipped without a message, so blank lines may sit
            ' inside the range; the progress label still advances for them.
            If donenadsoyad <> "" Then

                ' Each validation failure below clears the whole preview, hides the progress
                ' display and closes Excel before returning, so the preview never keeps part of a
                ' failed import.
                If Len(Trim(donenbilsemno)) = 0 Then
                    DataGridView1.Rows.Clear()
                    ExcelBekle.Visible = False
                    Label11.Visible = False
                    MsgBox(donenadsoyad + " Isimli Öğrencinizin Bilsem Numarası Excel Dosyanızda Kayıtlı Değildir. İşlemler Öğrenci Numarası Üzerinden Yapılacağı İçin Lütfen Excel Dosyanızdaki Bu Öğrencinin ve Varsa Diğer Öğrencilerin Numarasını Girin.", , "UYARI")
                    ExcelObj.Workbooks.Close()
                    ExcelObj.Quit()
                    Exit Sub
                End If

                ' Besides returning a code, this call sets donensinif, donengun and donenperyod,
                ' which the Rows.Add below reads. It returns an empty string when all three are
                ' recognized.
                donenselect = snfgunkontrol(donenselectsinif, donenselectgun, donenselectperyod)

                If donenselect = "sinifhatali" Then
                    DataGridView1.Rows.Clear()
                    ExcelBekle.Visible = False
                    Label11.Visible = False
                    MsgBox(donenadsoyad + " Isimli Öğrencinizin Sınıf Adı, Excel Dosyanızda " + donenselectsinif + " Olarak Geçmektedir. Sistem Tarafından Tanınan Sınıf Adları Aşağıda Verilmiştir. Lütfen Excel Dosyanızdan Öğrencinizin Sınıf Adını Düzeltin." + vbCr + vbCr + "1. SINIF" + vbCr + "2. SINIF" + vbCr + "3. SINIF" + vbCr + "4. SINIF" + vbCr + "5. SINIF" + vbCr + "6. SINIF" + vbCr + "7. SINIF" + vbCr + "8. SINIF" + vbCr + "9. SINIF" + vbCr + "10. SINIF" + vbCr + "11. SINIF" + vbCr + "12. SINIF", , "UYARI")
                    ExcelObj.Workbooks.Close()
                    ExcelObj.Quit()
                    Exit Sub
                End If


                If donenselect = "gunhatali" Then
                    DataGridView1.Rows.Clear()
                    ExcelBekle.Visible = False
                    Label11.Visible = False
                    MsgBox(donenadsoyad + " Isimli Öğrencinizin Ders Günü, Excel Dosyanızda " + donenselectgun + " Olarak Geçmektedir. Sistem Tarafından Tanınan Ders Günleri Aşağıda Verilmiştir. Lütfen Excel Dosyanızdan Öğrencinizin Ders Gününü Düzeltin." + vbCr + vbCr + "PAZARTESİ" + vbCr + "SALI" + vbCr + "ÇARŞAMBA" + vbCr + "PERŞEMBE" + vbCr + "CUMA" + vbCr + "CUMARTESİ" + vbCr + "PAZAR", , "UYARI")
                    ExcelObj.Workbooks.Close()
                    ExcelObj.Quit()
                    Exit Sub
                End If


                If donenselect = "peryodhatali" Then
                    DataGridView1.Rows.Clear()
                    ExcelBekle.Visible = False
                    Label11.Visible = False
                    MsgBox(donenadsoyad + " Isimli Öğrencinizin Ders Peryodu, Excel Dosyanızda " + donenselectperyod + " Olarak Geçmektedir. Sistem Tarafından Tanınan Ders Peryodları Aşağıda Verilmiştir. Lütfen Excel Dosyanızdan Öğrencinizin Ders Peryodunu Düzeltin." + vbCr + vbCr + "S" + vbCr + "Ö" + vbCr + "A" + vbCr + vbCr + vbCr + "NOT: BURADA S:SABAH, Ö:ÖĞLEN, A:AKŞAM ANLAMINDADIR. EXCEL DOSYANIZDA S, Ö VEYA A YAZMANIZ GEREKMEKTEDİR.", , "UYARI")
                    ExcelObj.Workbooks.Close()
                    ExcelObj.Quit()
                    Exit Sub
                End If

                donengruplar = ""
                donengrupsayisi = 0


                ' Course cells are read from csecim1 to sonsecimi inclusive. Empty cells are
                ' skipped, so rows with fewer courses can leave trailing columns blank.
                For dongu2 = csecim1 To sonsecimi
                    donenselectsecimler = Trim(ExcelObj.Cells(NumericUpDown2.Value + dongu, dongu2).Value)
                    If Len(donenselectsecimler) > 0 Then
                        ' The cell text is replaced by the catalog's own spelling; "--" means no
                        ' catalog entry matched.
                        donenselectsecimler = secimkontrol(donenselectsecimler)
                        If donenselectsecimler = "--" Then
                            DataGridView1.Rows.Clear()
                            ExcelBekle.Visible = False
                            Label11.Visible = False
                            MsgBox(donenadsoyad + " Isimli Öğrencinizin Seçtiği Dersler Arasında " + Trim(ExcelObj.Cells(NumericUpDown2.Value + dongu, dongu2).Value) + " Adında Bir Ders Bulunmaktadır. Ancak Bu Ders Adı Sisteme Kayıtlı Bir Ders Adı Değildir. Lütfen Excel Dosyanızdaki Ders Adını Düzeltin veya Ana Sayfadaki Sabit Bilgiler Bölümünden Bu Ders Adını Sisteme Tanıtın.", , "UYARI")
                            ExcelObj.Workbooks.Close()
                            ExcelObj.Quit()
                            Exit Sub
                        End If

                        ' Example: cells "matematik", empty and "resim", with catalog entries
                        ' "Matematik" and "Resim", give donengruplar "Matematik~Resim" and
                        ' donengrupsayisi 2.
                        donengrupsayisi = donengrupsayisi + 1
                        If donengruplar = "" Then
                            donengruplar = donenselectsecimler
                        Else
                            donengruplar = donengruplar + "~" + donenselectsecimler
                        End If

                    End If
                Next

                ' Button3 reads the preview back by cell index in this same order: number, name,
                ' class, day and period, courses, count. Day and period are joined by a space, as
                ' in "SALI S".
                DataGridView1.Rows.Add(donenbilsemno, donenadsoyad, donensinif, donengun + " " + donenperyod, donengruplar, donengrupsayisi)
            End If
            ' Example: with toplam 10, dongu 1 shows Int(100 / 9) = 11, and dongu 9 shows 100.
            Label11.Text = "% " & Int(100 * dongu / (toplam - 1))
            Label11.Refresh()
        Next


        ExcelObj.Workbooks.Close()
        ExcelObj.Quit()

        ExcelBekle.Visible = False
        Label11.Visible = False

        MsgBox(DataGridView1.Rows.Count & " Öğrenci Excel Dosyanizdan Basariyla Alindi. Alinan Ogrenciler Listede Goruntulenmektedir. Kontrol Ettikten Sonra Sisteme Kaydedebilirsiniz.", , "ISLEM BASARILI")

    End Sub

    ''' <summary>
    ''' Looks the course text up in the first column of the verilen_dersler grid, trimmed and
    ''' ignoring case. It returns the catalog's own trimmed spelling of the first match, and "--"
    ''' when nothing matches or the catalog is empty.
    ''' </summary>
    Public Function secimkontrol(ByVal scm As String)
        Dim dongu As Integer
        Dim donen As String
        donen = "--"
        scm = UCase(Trim(scm))

        If Verilen_derslerDataGridView.Rows.Count > 0 Then
            For dongu = 0 To Verilen_derslerDataGridView.Rows.Count - 1
                If UCase(Trim(Verilen_derslerDataGridView.Rows(dongu).Cells(0).Value)) = scm Then
                    donen = Trim(Verilen_derslerDataGridView.Rows(dongu).Cells(0).Value)
                    Exit For
                End If
            Next
        End If

        Return (donen)
    End Function

    ''' <summary>
    ''' Checks the class, day and period of one row and stores their canonical forms in donensinif,
    ''' donengun and donenperyod. When the class is unknown it returns "sinifhatali" at once,
    ''' leaving the day and period fields as they were. Otherwise it returns "" when day and period
    ''' also match, or a "gunhatali" or "peryodhatali" code.
    ''' </summary>
    Public Function snfgunkontrol(ByVal sinifi As String, ByVal gunu As String, ByVal peryod As String)
        Dim donen As String

        donen = ""

        sinifi = UCase(sinifi.Replace(" ", ""))
        ' Reset for each row, so a class left over from the previous row can't pass as this row's
        ' class.
        donensinif = ""


        If sinifi = "12.SINIF" Or sinifi = "12.SİNİF" Or sinifi = "12" Then
            donensinif = "12. SINIF"
        ElseIf sinifi = "11.SINIF" Or sinifi = "11.SİNİF" Or sinifi = "11" Then
            donensinif = "11. SINIF"
        ElseIf sinifi = "10.SINIF" Or sinifi = "10.SİNİF" Or sinifi = "10" Then
            donensinif = "10. SINIF"
        ElseIf sinifi = "9.SINIF" Or sinifi = "9.SİNİF" Or sinifi = "9" Then
            donensinif = "9. SINIF"
        ElseIf sinifi = "8.SINIF" Or sinifi = "8.SİNİF" Or sinifi = "8" Then
            donensinif = "8. SINIF"
        ElseIf sinifi = "7.SINIF" Or sinifi = "7.SİNİF" Or sinifi = "7" Then
            donensinif = "7. SINIF"
        ElseIf sinifi = "6.SINIF" Or sinifi = "6.SİNİF" Or sinifi = "6" Then
            donensinif = "6. SINIF"
        ElseIf sinifi = "5.SINIF" Or sinifi = "5.SİNİF" Or sinifi = "5" Then
            donensinif = "5. SINIF"
        ElseIf sinifi = "4.SINIF" Or sinifi = "4.SİNİF" Or sinifi = "4" Then
            donensinif = "4. SINIF"
        ElseIf sinifi = "3.SINIF" Or sinifi = "3.SİNİF" Or sinifi = "3" Then
            donensinif = "3. SINIF"
        ElseIf sinifi = "2.SINIF" Or sinifi = "2.SİNİF" Or sinifi = "2" Then
            donensinif = "2. SINIF"
        ElseIf sinifi = "1.SINIF" Or sinifi = "1.SİNİF" Or sinifi = "1" Then
            donensinif = "1. SINIF"
        End If

        If donensinif = "" Then
            donen = "sinifhatali"
            Return (donen)
        End If


        ' Day text also loses its dots, so an abbreviation such as "Ptesi." becomes "PTESI" and
        ' maps to "PAZARTESİ".
        gunu = UCase(gunu.Replace(" ", ""))
        gunu = gunu.Replace(".", "")
        donengun = ""

        If gunu = "PAZARTESİ" Or gunu = "PAZARTESI" Or gunu = "PTESI" Or gunu = "PTESİ" Or gunu = "PTS" Then
            donengun = "PAZARTESİ"
        ElseIf gunu = "SALI" Or gunu = "SALİ" Or gunu = "SL" Then
            donengun = "SALI"
        ElseIf gunu = "ÇARŞAMBA" Or gunu = "CARSAMBA" Or gunu = "ÇARSAMBA" Or gunu = "CARŞAMBA" Or gunu = "ÇAR" Or gunu = "CAR" Or gunu = "ÇRŞ" Or gunu = "CRS" Then
            donengun = "ÇARŞAMBA"
        ElseIf gunu = "PERŞEMBE" Or gunu = "PERSEMBE" Or gunu = "PRS" Or gunu = "PRŞ" Or gunu = "PR" Then
            donengun = "PERŞEMBE"
        ElseIf gunu = "CUMA" Or gunu = "CUM" Or gunu = "CM" Then
            donengun = "CUMA"
        ElseIf gunu = "CUMARTESİ" Or gunu = "CUMARTESI" Or gunu = "CTESİ" Or gunu = "CTESI" Or gunu = "CTS" Or gunu = "CAR" Or gunu = "ÇRŞ" Or gunu = "CRS" Then
            donengun = "CUMARTESİ"
        ElseIf gunu = "PAZAR" Or gunu = "PAZ" Or gunu = "PZR" Then
            donengun = "PAZAR"
        End If

        If donengun = "" Then
            donen = "gunhatali"
        End If

        ' Example: "öğlen" uppercases to "ÖĞLEN" and maps to "Ö", and "Sabah" maps to "S".
        peryod = UCase(peryod.Replace(" ", ""))
        peryod = peryod.Replace(".", "")
        donenperyod = ""

        If peryod = "Ş" Or peryod = "S" Or peryod = "SABAH" Then
            donenperyod = "S"
        ElseIf peryod = "ÖYLE" Or peryod = "OYLEN" Or peryod = "OGLEN" Or peryod = "ÖĞLE" Or peryod = "ÖĞLEN" Or peryod = "O" Or peryod = "Ö" Then
            donenperyod = "Ö"
        ElseIf peryod = "AKSAM" Or peryod = "AKŞAM" Or peryod = "A" Then
            donenperyod = "A"
        End If


        If donenperyod = "" Then
            donen = "peryodhatali"
        End If


        Return (donen)
    End Function

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Adds the course selected in ComboBox8 to the manual-entry list DataGridView2 only once.
        ' The duplicate check compares trimmed text exactly, case included.
        If ComboBox8.Items.Count = 0 Then
            Exit Sub
        End If

        Dim varmi As Boolean
        Dim secilensecim As String
        Dim dongu As Integer

        varmi = False

        secilensecim = Trim(ComboBox8.Text)

        If DataGridView2.Rows.Count > 0 Then
            For dongu = 0 To DataGridView2.Rows.Count - 1
                If Trim(DataGridView2.Rows(dongu).Cells(0).Value) = secilensecim Then
                    varmi = True
                    Exit For
                End If
            Next
        End If

        If varmi Then
            MsgBox(secilensecim & " Adlı Ders, Zaten Listenize Eklenmiş Durumdadır.", , "UYARI")
            Exit Sub
        End If

        DataGridView2.Rows.Add(secilensecim)
    End Sub

    ''' <summary>
    ''' Double-clicking any cell removes the current row, taking that course off the manual-entry
    ''' list.
    ''' </summary>
    Private Sub DataGridView2_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellDoubleClick
        If DataGridView2.Rows.Count = 0 Then
            Exit Sub
        End If

        DataGridView2.Rows.RemoveAt(DataGridView2.CurrentRow.Index)
    End Sub

    ''' <summary>
    ''' Searches the loaded OgrencilerDataGridView, not the database, for an exact trimmed match of
    ''' num in column 0. On a match it also sets cakismaadsoyad to that row's name, so results
    ''' reflect the last Fill.
    ''' </summary>
    Public Function ogrencivarmi(ByVal num As String)
        Dim dongu As Integer
        Dim donen As Boolean
        donen = False

        If OgrencilerDataGridView.Rows.Count > 0 Then
            For dongu = 0 To OgrencilerDataGridView.Rows.Count - 1
                If Trim(OgrencilerDataGridView.Rows(dongu).Cells(0).Value) = num Then
                    cakismaadsoyad = Trim(OgrencilerDataGridView.Rows(dongu).Cells(1).Value)
                    donen = True
                    Exit For
                End If
            Next
        End If
        Return (donen)

    End Function

    ''' <summary>
    ''' Saves the preview rows. A row is added as a new record when its number isn't in the loaded
    ''' list, or whenever RadioButton3 is set. Otherwise RadioButton1 skips it and RadioButton2
    ''' passes it to guncelle. The counts are reported at the end.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If

        ' The database file is opened from the current directory under the name bilsem_data.MDB.
        Dim veritabani As String = My.Computer.FileSystem.CurrentDirectory + "\bilsem_data.MDB"
        Dim obj_DBEngine As New DAO.DBEngine
        Dim db As DAO.Database
        db = obj_DBEngine.OpenDatabase(veritabani)
        Dim alanlar(10) As DAO.Field
        Dim brs As DAO.Recordset
        Dim dongu As Integer
        Dim atlananlar As Integer
        Dim yenikayitlar As Integer
        Dim guncellenenler As Integer
        Dim adi As String
        Dim dersgunu As String
        Dim sinifi As String
        Dim secimleri As String
        Dim miktar As Integer
        Dim numarasi As String

        yenikayitlar = 0
        guncellenenler = 0
        atlananlar = 0

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        ' This writes through DAO straight to the ogrenciler table. Only alanlar 0 to 5 are used,
        ' in the field order set here.
        brs = db.OpenRecordset("ogrenciler")
        alanlar(0) = brs.Fields("adi_soyadi")
        alanlar(1) = brs.Fields("sinifi")
        alanlar(2) = brs.Fields("ders_gunu")
        alanlar(3) = brs.Fields("secimleri")
        alanlar(4) = brs.Fields("miktar")
        alanlar(5) = brs.Fields("numarasi")

        For dongu = 0 To DataGridView1.Rows.Count - 1
            numarasi = Trim(DataGridView1.Rows(dongu).Cells(0).Value)
            adi = Trim(DataGridView1.Rows(dongu).Cells(1).Value)
            sinifi = Trim(DataGridView1.Rows(dongu).Cells(2).Value)
            dersgunu = Trim(DataGridView1.Rows(dongu).Cells(3).Value)
            secimleri = Trim(DataGridView1.Rows(dongu).Cells(4).Value)
            ' The count cell is trimmed as text and converted to Integer when assigned.
            miktar = Trim(DataGridView1.Rows(dongu).Cells(5).Value)

            ' The existing-number check uses the list loaded before this loop, so two preview rows
            ' with the same number are both added as new. "Or" calls ogrencivarmi even when
            ' RadioButton3 is set.
            If ogrencivarmi(numarasi) = False Or RadioButton3.Checked = True Then
                ' Substring(0, 150) keeps 150 characters. For example, a 200-character name is
                ' stored as 150. secimleri is not shortened.
                If Len(adi) > 150 Then
                    adi = adi.Substring(0, 150)
                End If
                If Len(sinifi) > 150 Then
                    sinifi = sinifi.Substring(0, 150)
                End If
                If Len(dersgunu) > 150 Then
                    dersgunu = dersgunu.Substring(0, 150)
                End If


                ' AddNew starts a record, the six values go in through the cached Field objects,
                ' and Update writes the record.
                brs.AddNew()
                alanlar(0).Value = adi
                alanlar(1).Value = sinifi
                alanlar(2).Value = dersgunu
                alanlar(3).Value = secimleri
                alanlar(4).Value = miktar
                alanlar(5).Value = numarasi
                brs.Update()
                yenikayitlar = yenikayitlar + 1
            Else

                If RadioButton1.Checked = True Then
                    atlananlar = atlananlar + 1
                End If

                If RadioButton2.Checked = True Then
                    Me.OgrencilerTableAdapter.guncelle(dersgunu, secimleri, miktar, adi, sinifi, numarasi)
                    ' The counter goes up once per call, whatever guncelle reports.
                    guncellenenler = guncellenenler + 1
                End If

            End If
        Next
        brs.Close()
        db.Close()

        ' Clearing TextBox1 and the preview means Button2 must run again before another save.
        TextBox1.Text = ""
        DataGridView1.Rows.Clear()
        ExcelBekle.Visible = False
        MsgBox("YENİ KAYDEDİLEN ÖĞRENCİ SAYISI : " & yenikayitlar & vbCr & "GÜNCELLENEN ÖĞRENCİ SAYISI : " & guncellenenler & vbCr & "ATLANAN (KAYIT EDİLMEYEN) ÖĞRENCİ SAYISI : " & atlananlar, , "ISLEM SONUCU")

        ' The refill lets later duplicate checks, here and in Button18, see the records written
        ' above.
        Me.OgrencilerTableAdapter.Fill(Me.Bilsem_dataDataSet1.ogrenciler)
        OgrencilerDataGridView.Sort(OgrencilerDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        OgrencilerDataGridView.Refresh()

    End Sub

    ''' <summary>
    ''' Deletes the current row after confirmation. It passes cells 1, 2, 0, 3 and 4 (name, class,
    ''' number, day, courses) to sil, then reloads the table and sorts by name again.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If OgrencilerDataGridView.Rows.Count = 0 Then
            Exit Sub
        End If

        If MsgBox("          " & OgrencilerDataGridView.CurrentRow.Cells(1).Value & " Adli (" & OgrencilerDataGridView.CurrentRow.Cells(2).Value & ") Öğrenciniz Sistemden Kalici Olarak Silinecektir. Devam Edip Silme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "SILME ONAYI") = vbNo Then
            Exit Sub
        End If

        Me.OgrencilerTableAdapter.sil(Trim(OgrencilerDataGridView.CurrentRow.Cells(1).Value), Trim(OgrencilerDataGridView.CurrentRow.Cells(2).Value), Trim(OgrencilerDataGridView.CurrentRow.Cells(0).Value), Trim(OgrencilerDataGridView.CurrentRow.Cells(3).Value), Trim(OgrencilerDataGridView.CurrentRow.Cells(4).Value))

        Me.OgrencilerTableAdapter.Fill(Me.Bilsem_dataDataSet1.ogrenciler)

        OgrencilerDataGridView.Sort(OgrencilerDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        MsgBox("          Öğrenciniz Sistemden Basariyla Silindi.", , "Islem Basarili")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If OgrencilerDataGridView.Rows.Count = 0 Then
            Exit Sub
        End If

        If MsgBox("          Sisteme Kayitli Tum Ogrencileriniz Kalici Olarak Silinecektir. Devam Edip Silme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "SILME ONAYI") = vbNo Then
            Exit Sub
        End If

        ' The refill afterwards makes the grid, and so ogrencivarmi, match what the table now
        ' holds.
        Me.OgrencilerTableAdapter.tumunusil()

        Me.OgrencilerTableAdapter.Fill(Me.Bilsem_dataDataSet1.ogrenciler)

        MsgBox("          Tum Ogrencileriniz Sistemden Basariyla Silindi.", , "Islem Basarili")
    End Sub

    ''' <summary>
    ''' Copies the double-clicked student into Form6 and shows it as a modal dialog. Each Form6
    ''' combo is set to the item whose trimmed text matches the stored value, or to index 0 when
    ''' none does.
    ''' </summary>
    Private Sub OgrencilerDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OgrencilerDataGridView.CellDoubleClick
        If OgrencilerDataGridView.Rows.Count = 0 Then
            Exit Sub
        End If


        Dim donennumarasi As String = Trim(OgrencilerDataGridView.CurrentRow.Cells(0).Value)
        Dim donenadsoyad As String = Trim(OgrencilerDataGridView.CurrentRow.Cells(1).Value)
        Dim donensinifi As String = Trim(OgrencilerDataGridView.CurrentRow.Cells(2).Value)
        Dim donengunu As String = Trim(OgrencilerDataGridView.CurrentRow.Cells(3).Value)
        Dim donenselectlar As String = Trim(OgrencilerDataGridView.CurrentRow.Cells(4).Value)
        Dim donengrupsayisi As Integer = OgrencilerDataGridView.CurrentRow.Cells(5).Value
        Dim donenperyodu As String

        Dim secilitaraf() As String
        Dim dongu As Integer

        Form6.TextBox1.Text = donenadsoyad
        Form6.TextBox2.Text = donensinifi
        Form6.TextBox3.Text = donengunu
        Form6.TextBox4.Text = ""
        Form6.TextBox5.Text = donennumarasi

        Form6.DataGridView2.Rows.Clear()

        If Len(donengunu) > 0 Then
            ' The stored "DAY P" text is split at its space. For example, "SALI Ö" gives day
            ' "SALI" and period "ÖĞLE", and any letter other than Ö or A gives "SABAH".
            secilitaraf = Split(donengunu, " ", , CompareMethod.Binary)
            donengunu = secilitaraf(0)
            donenperyodu = "SABAH"
            If secilitaraf(1) = "Ö" Then
                donenperyodu = "ÖĞLE"
            End If
            If secilitaraf(1) = "A" Then
                donenperyodu = "AKŞAM"
            End If
        End If

        If Len(donenselectlar) > 0 Then
            secilitaraf = Split(donenselectlar, "~", , CompareMethod.Binary)
            ' Only the first donengrupsayisi pieces are taken, so the count in column 5 must not
            ' exceed the number of "~" pieces in column 4.
            For dongu = 0 To donengrupsayisi - 1
                If Form6.TextBox4.Text = "" Then
                    Form6.TextBox4.Text = secilitaraf(dongu)
                Else
                    Form6.TextBox4.Text = Form6.TextBox4.Text & Environment.NewLine & secilitaraf(dongu)
                End If
                Form6.DataGridView2.Rows.Add(secilitaraf(dongu))
            Next
        End If

        Form6.TextBox6.Text = Trim(OgrencilerDataGridView.CurrentRow.Cells(1).Value)

        Form6.ComboBox6.SelectedIndex = 0
        For dongu = 0 To Form6.ComboBox6.Items.Count - 1
            If Trim(Form6.ComboBox6.GetItemText(Form6.ComboBox6.Items.Item(dongu))) = donensinifi Then
                Form6.ComboBox6.SelectedIndex = dongu
                Exit For
            End If
        Next


        Form6.ComboBox7.SelectedIndex = 0
        For dongu = 0 To Form6.ComboBox7.Items.Count - 1
            If Trim(Form6.ComboBox7.GetItemText(Form6.ComboBox7.Items.Item(dongu))) = donengunu Then
                Form6.ComboBox7.SelectedIndex = dongu
                Exit For
            End If
        Next


        Form6.ComboBox11.SelectedIndex = 0
        For dongu = 0 To Form6.ComboBox11.Items.Count - 1
            If Trim(Form6.ComboBox11.GetItemText(Form6.ComboBox11.Items.Item(dongu))) = donenperyodu Then
                Form6.ComboBox11.SelectedIndex = dongu
                Exit For
            End If
        Next


        ' Form6 gets its own copy of the course catalog from ComboBox8.
        Form6.ComboBox8.Items.Clear()
        If ComboBox8.Items.Count > 0 Then
            For dongu = 0 To ComboBox8.Items.Count - 1
                Form6.ComboBox8.Items.Add(ComboBox8.GetItemText(ComboBox8.Items.Item(dongu)))
            Next
            Form6.ComboBox8.SelectedIndex = 0
        End If

        Form6.ShowDialog()

    End Sub

    ''' <summary>
    ''' Adds one student by hand, taking the number from TextBox2, the name from TextBox6, class,
    ''' day and period from ComboBox6, 7 and 11, and the courses from DataGridView2. It then reloads
    ''' the list and selects the new row. Its locals donengun and donensinif hide the form fields of
    ''' the same name.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click

        Dim kayitsayisi As Integer
        Dim dongu As Integer
        Dim donenperyodu As String
        Dim donengun As String
        Dim donengruplar As String
        Dim donenbilsemno As String
        Dim donenadsoyad As String
        Dim donensinif As String

        ' Period names map to the letters Button2 stores; for example, day "CUMA" with "ÖĞLE" is
        ' saved as "CUMA Ö".
        donenperyodu = Trim(ComboBox11.Text)
        If donenperyodu = "SABAH" Then
            donenperyodu = "S"
        End If
        If donenperyodu = "ÖĞLE" Then
            donenperyodu = "Ö"
        End If
        If donenperyodu = "AKŞAM" Then
            donenperyodu = "A"
        End If

        donenbilsemno = Trim(TextBox2.Text)
        donenadsoyad = Trim(TextBox6.Text)
        donensinif = Trim(ComboBox6.Text)
        donengun = Trim(ComboBox7.Text) + " " + donenperyodu
        donengruplar = ""

        If Len(donenbilsemno) = 0 Then
            MsgBox("Ogrencinizin Bilsem Numarası Bilgisini Boş Birakmissiniz. Lutfen Doldurunuz.", , "UYARI")
            Exit Sub
        End If

        If Len(donenadsoyad) = 0 Then
            MsgBox("Ogrencinizin Adi Soyadi Bilgisini Boş Birakmissiniz. Lutfen Doldurunuz.", , "UYARI")
            Exit Sub
        End If

        ' A matching number only prompts. Answering Yes inserts another record with the same
        ' number, as the message allows for students who come on several days or choose from
        ' several groups.
        If ogrencivarmi(donenbilsemno) = True Then
            If MsgBox(donenbilsemno + " Bilsem Numarasıyla " + cakismaadsoyad + " İsimli Bir Öğrenci Zaten Sisteminizde Kayıtlıdır. Bu Öğrenciyi Aynı Numara ve İsimle Yeni Bir Öğrenci Gibi Kaydetmek İster Misiniz? (Öğrenciler Kuruma 1 den Fazla Gün Geliyor veya 1 den Fazla Grup Arasından Ders Seçimi Yapıyor İse Geleceği Her Gün veya Seçeceği Her Farklı Grup İçin Farklı Bir Öğrenci Gibi Kaydedilebilir)", MsgBoxStyle.YesNo, "UYARI") = vbNo Then
                Exit Sub
            End If
        End If


        If DataGridView2.Rows.Count > 0 Then
            For dongu = 0 To DataGridView2.Rows.Count - 1
                If donengruplar = "" Then
                    donengruplar = Trim(DataGridView2.Rows(dongu).Cells(0).Value)
                Else
                    donengruplar = donengruplar + "~" + Trim(DataGridView2.Rows(dongu).Cells(0).Value)
                End If
            Next
        End If

        ' The stored count is the number of rows in DataGridView2; when that list is empty the
        ' count is 0 and donengruplar stays empty.
        kayitsayisi = DataGridView2.Rows.Count


        ' The arguments follow the same field order as Button3: name, class, day, courses, count,
        ' number.
        Me.OgrencilerTableAdapter.Insert(donenadsoyad, donensinif, donengun, donengruplar, kayitsayisi, donenbilsemno)

        TextBox6.Text = ""
        TextBox2.Text = ""

        Me.OgrencilerTableAdapter.Fill(Me.Bilsem_dataDataSet1.ogrenciler)

        OgrencilerDataGridView.Sort(OgrencilerDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        bulveodaklan(donenadsoyad, donensinif)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Form7.ShowDialog()
    End Sub

    ''' <summary>
    ''' Scrolls to and selects the first row whose name and class contain the given ones, after both
    ''' sides are put in proper case. For example, "ali veli" matches a row named "Ali Veli Kaya".
    ''' It returns 1 and leaves the selection unchanged when no row matches.
    ''' </summary>
    Public Function bulveodaklan(ByVal ad As String, ByVal sinif As String)
        ad = StrConv(Trim(ad), VbStrConv.ProperCase)
        sinif = StrConv(Trim(sinif), VbStrConv.ProperCase)

        Dim dongu As Integer
        For dongu = 0 To OgrencilerDataGridView.Rows.Count - 1
            Dim donenadsoyad As String = StrConv(Trim(OgrencilerDataGridView.Rows(dongu).Cells(1).Value), VbStrConv.ProperCase)
            Dim donensinifi As String = StrConv(Trim(OgrencilerDataGridView.Rows(dongu).Cells(2).Value), VbStrConv.ProperCase)

            If donenadsoyad.Contains(ad) And donensinifi.Contains(sinif) Then
                OgrencilerDataGridView.FirstDisplayedScrollingRowIndex = dongu
                OgrencilerDataGridView.Rows(dongu).Cells(1).Selected = True
                OgrencilerDataGridView.CurrentCell = OgrencilerDataGridView.Rows(dongu).Cells(1)
                Exit For
            End If
        Next
        Return (1)
    End Function

    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click
        Dim yol As String
        yol = My.Computer.FileSystem.CurrentDirectory + "\"
        ' Opens the sample workbook in the "örnek exceller" folder under the current directory,
        ' using the program the system associates with its file type.
        Process.Start(yol + "örnek exceller\ÖĞRENCİLER LİSTESİ.xlsx")
    End Sub
End Class
