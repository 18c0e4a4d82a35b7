' Loads the assignment data into grids and lets the user edit and save elective-course
' assignments. The load handler copies the database tables into three working grids: students with
' their choices (DataGridView1), teachers with summed hours (DataGridView3) and groups
' (DataGridView2). A choice cell with the green back color marks an assigned lesson. Load paints
' saved assignments green, a double-click toggles a cell through atamasil or atamayap, and Button3
' turns the green cells back into atamalar rows. The load handler sets the shared state (legend
' colors, secimbasi/secimsonu, islemyapildimi) that the double-click and save handlers rely on.
Imports System.ComponentModel
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The red and green of the legend beside the grid.
        Renk_Kirmizi = Panel3.BackColor
        Renk_Yesil = Panel2.BackColor
        ' Cleared on every load and set by each double-click edit, so it shows whether the grid
        ' changed since it was built.
        islemyapildimi = False
        Me.Atama_ders_adlariTableAdapter.Fill(Me.Bilsem_dataDataSet1.atama_ders_adlari)
        Me.Atama_sinif_dersTableAdapter.Fill(Me.Bilsem_dataDataSet1.atama_sinif_ders)
        Me.Atama_ogretmen_dersTableAdapter.Fill(Me.Bilsem_dataDataSet1.atama_ogretmen_ders)
        Me.Atama_ogrenci_sinifTableAdapter.Fill(Me.Bilsem_dataDataSet1.atama_ogrenci_sinif)
        ExcelBekle.Visible = False
        Me.Ogretmen_dersTableAdapter.Fill(Me.Bilsem_dataDataSet1.ogretmen_ders)
        Me.OgretmenlerTableAdapter.Fill(Me.Bilsem_dataDataSet1.ogretmenler)
        ' DataGridView3 is built from this grid's rows in order, so teachers appear sorted by
        ' their first column.
        Me.OgretmenlerDataGridView.Sort(Me.OgretmenlerDataGridView.Columns(0), ListSortDirection.Ascending)
        Me.GruplarTableAdapter.Fill(Me.Bilsem_dataDataSet1.gruplar)
        Me.Kurum_bilgi1TableAdapter.Fill(Me.Bilsem_dataDataSet1.kurum_bilgi1)
        Me.DataGridView1.DoubleBuffered(True) 'titremeyi yok edecek.
        Me.AtamalarTableAdapter.Fill(Me.Bilsem_dataDataSet1.atamalar)
        ' Set before the Fill so the rows arrive ordered by class, day and name. The student loop
        ' below adds DataGridView1 rows in that same order.
        OgrencilerBindingSource.Sort = "sinifi, ders_gunu, adi_soyadi"
        Me.OgrencilerTableAdapter.Fill(Me.Bilsem_dataDataSet1.ogrenciler)

        ' Group-grid columns 5–7 hold the raw count, limit and group number. Column 1 shows count
        ' and limit together as text. The three columns stay hidden but Button3 saves them.
        DataGridView2.Columns(5).Visible = False
        DataGridView2.Columns(6).Visible = False
        DataGridView2.Columns(7).Visible = False


        'dataview1
        Dim uzatma As Integer
        Dim yenisecimbas As Integer
        Dim eskiders As String
        Dim sin As String
        Dim araarr() As String
        Dim hdstbl As Integer

        Dim ogr As String
        Dim gun As String
        Dim ds As Integer
        Dim hdstop As Integer
        Dim y As Integer
        Dim x As Integer
        Dim ghds As Integer
        Dim k As Integer
        Dim enbyk As Integer
        Dim eskidsay As Integer
        Dim eskiliste() As String = Nothing
        Dim eskiderss As String
        'dgv1 düzenleme
        enbyk = OgrencilerTableAdapter.enbuyukbul
        DataGridView1.Columns.Clear()
        DataGridView1.Rows.Clear()
        DataGridView1.ColumnCount = 9 + enbyk 'anadilim hariç, türk kültürü ve inceleme hariç, seçim bölümü dinamik, ve burada görülmesine gerek olmayanlar hariç.
        ' With enbyk = 3 the grid has 12 columns. Columns 0–4 are fixed, 5–7 are SECIM 1–3, and
        ' 8–11 are the hidden counters labelled below.
        Me.DataGridView1.Columns(0).HeaderText = ""
        DataGridView1.Columns(0).Width = 25
        DataGridView1.Columns(0).ReadOnly = True
        Me.DataGridView1.Columns(1).HeaderText = "ADI SOYADI"
        DataGridView1.Columns(1).Width = 140
        DataGridView1.Columns(1).ReadOnly = True
        Me.DataGridView1.Columns(2).HeaderText = "SINIFI"
        DataGridView1.Columns(2).Width = 60
        DataGridView1.Columns(2).ReadOnly = True
        Me.DataGridView1.Columns(3).HeaderText = "GÜNÜ"
        DataGridView1.Columns(3).Width = 116
        DataGridView1.Columns(3).ReadOnly = True
        Me.DataGridView1.Columns(4).HeaderText = "ADS"
        DataGridView1.Columns(4).Width = 35
        DataGridView1.Columns(4).ReadOnly = True
        DataGridView1.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView1.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView1.Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView1.Columns(3).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView1.Columns(4).SortMode = DataGridViewColumnSortMode.NotSortable
        ' secimbasi..secimsonu is the range Button3 scans for green cells. It must cover exactly
        ' the SECIM columns, 5 to enbyk+4.
        secimbasi = 5

        secimsonu = enbyk + 4
        For k = 5 To DataGridView1.Columns.Count - 1
            'seçim kadar kolon ekliyecek, hdsler için.
            DataGridView1.Columns(k).HeaderText = "SECIM " & k - 4
            DataGridView1.Columns(k).Width = 120
            DataGridView1.Columns(k).ReadOnly = True
            DataGridView1.Columns(k).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

        Next
        ' Hidden per-row counters: assigned count, allowed count, kacarsaatgorecekler's value and
        ' the choice count.
        DataGridView1.Columns(enbyk + 5).HeaderText = "ATANAN DERS SAYISI"
        DataGridView1.Columns(enbyk + 6).HeaderText = "SECEBILECEGI DERS SAYISI"
        DataGridView1.Columns(enbyk + 7).HeaderText = "HER DERS ICIN HDS"
        DataGridView1.Columns(enbyk + 8).HeaderText = "SECTIGI DERS MIKTARI"
        DataGridView1.Columns(enbyk + 5).Visible = False
        DataGridView1.Columns(enbyk + 6).Visible = False
        DataGridView1.Columns(enbyk + 7).Visible = False
        DataGridView1.Columns(enbyk + 8).Visible = False


        'dataview3 için
        Form9.DataGridView3.Rows.Clear()


        ' Builds one DataGridView1 row per student who has choices. The saved assignment for the
        ' same name and second key decides the row's colors.
        If OgrencilerDataGridView.Rows.Count > 0 Then
            For y = 0 To OgrencilerDataGridView.Rows.Count - 1
                ogr = Trim(OgrencilerDataGridView.Rows(y).Cells(0).Value)
                gun = Trim(OgrencilerDataGridView.Rows(y).Cells(1).Value)
                ' Reset for each student so one with no atamalar row counts zero. eskiliste is not
                ' reset, but it is only read when eskidsay is above zero, which means it was just
                ' refilled.
                eskidsay = 0
                If AtamalarDataGridView.Rows.Count > 0 Then
                    For x = 0 To AtamalarDataGridView.Rows.Count - 1
                        ' If several atamalar rows match, the last one wins. Column 2 holds the
                        ' saved lessons joined with "~", column 3 their count.
                        If Trim(AtamalarDataGridView.Rows(x).Cells(0).Value) = ogr And Trim(AtamalarDataGridView.Rows(x).Cells(1).Value) = gun Then
                            eskidsay = AtamalarDataGridView.Rows(x).Cells(3).Value
                            eskiliste = Split(Trim(AtamalarDataGridView.Rows(x).Cells(2).Value), "~")
                        End If
                    Next

                End If
                ' A student with zero choices gets no row here and is listed in Form9's grid
                ' instead.
                yenisecimbas = OgrencilerDataGridView.Rows(y).Cells(4).Value
                If yenisecimbas = 0 Then
                    Form9.DataGridView3.Rows.Add(ogr, gun, "")
                Else

                    ' The student's second cell, shown under SINIFI, is the class label that
                    ' sdsbul turns into the allowed number of lessons.
                    hdstbl = sdsbul(gun)

                    ' The ADS cell reads assigned/allowed. For example, 2 saved lessons with a
                    ' limit of 3 gives "2/3".
                    DataGridView1.Rows.Add("", ogr, gun, Trim(OgrencilerDataGridView.Rows(y).Cells(2).Value), eskidsay & "/" & hdstbl)
                    ' The choice string needs at least yenisecimbas "~"-separated entries.
                    ' Otherwise araarr is indexed past its end.
                    araarr = Split(Trim(OgrencilerDataGridView.Rows(y).Cells(3).Value), "~")
                    For k = 5 To 4 + yenisecimbas
                        DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(k).Value = araarr(k - 5)


                    Next
                    ' The marker is red while fewer lessons are assigned than allowed. "2/3" is
                    ' red; "3/3" is green, and so is any count above the limit.
                    If eskidsay < hdstbl Then
                        DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.BackColor = Renk_Kirmizi
                    Else
                        DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Style.BackColor = Renk_Yesil
                    End If
                    ' Each saved lesson turns green every choice cell holding the same text. A
                    ' lesson listed twice among the choices lights both cells.
                    If eskidsay > 0 Then
                        'eski atama varsa
                        For k = 0 To eskidsay - 1
                            eskiderss = eskiliste(k)
                            For ghds = 5 To 4 + yenisecimbas
                                If DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(ghds).Value = eskiderss Then
                                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(ghds).Style.BackColor = Renk_Yesil
                                End If

                            Next

                        Next
                    End If
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(enbyk + 5).Value = eskidsay
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(enbyk + 6).Value = hdstbl
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(enbyk + 7).Value = kacarsaatgorecekler(gun)
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(enbyk + 8).Value = yenisecimbas
                End If
            Next
        End If

        ' Each teacher starts at "0" hours. The group loop below adds to column 3.
        DataGridView3.Rows.Clear()

        If OgretmenlerDataGridView.Rows.Count > 0 Then
            For y = 0 To OgretmenlerDataGridView.Rows.Count - 1
                DataGridView3.Rows.Add(Trim(OgretmenlerDataGridView.Rows(y).Cells(0).Value), Trim(OgretmenlerDataGridView.Rows(y).Cells(1).Value), Trim(OgretmenlerDataGridView.Rows(y).Cells(2).Value), "0")


            Next
        End If

        DataGridView2.Rows.Clear()
        ' Group row layout: name, "count/limit" text, hours, teacher, branch, then the hidden
        ' count, limit and group number.
        If GruplarDataGridView.Rows.Count > 0 Then
            For y = 0 To GruplarDataGridView.Rows.Count - 1
                uzatma = CInt(GruplarDataGridView.Rows(y).Cells(4).Value)
                hdstop = CInt(GruplarDataGridView.Rows(y).Cells(5).Value)
                ds = GruplarDataGridView.Rows(y).Cells(6).Value
                ghds = CInt(GruplarDataGridView.Rows(y).Cells(1).Value)
                sin = GruplarDataGridView.Rows(y).Cells(2).Value
                eskiders = GruplarDataGridView.Rows(y).Cells(3).Value

                DataGridView2.Rows.Add(Trim(GruplarDataGridView.Rows(y).Cells(0).Value), uzatma & "/" & hdstop, ghds, sin, eskiders, uzatma, hdstop, ds)



            Next

        End If
        ' Shows the number of groups.
        Label12.Text = DataGridView2.Rows.Count
        'hocaların hds leri 
        If DataGridView2.Rows.Count > 0 And DataGridView3.Rows.Count > 0 Then

            For y = 0 To DataGridView2.Rows.Count - 1

                ogr = DataGridView2.Rows(y).Cells(3).Value
                eskiders = DataGridView2.Rows(y).Cells(4).Value
                ghds = CInt(DataGridView2.Rows(y).Cells(2).Value)
                For x = 0 To DataGridView3.Rows.Count - 1
                    If ogr = Trim(DataGridView3.Rows(x).Cells(0).Value) And eskiders = Trim(DataGridView3.Rows(x).Cells(1).Value) Then
                        ' Val reads both the initial "0" string and sums written back as numbers.
                        hdstop = CInt(Val(DataGridView3.Rows(x).Cells(3).Value))
                        hdstop = hdstop + ghds
                        DataGridView3.Rows(x).Cells(3).Value = hdstop
                    End If

                Next

            Next


        End If

    End Sub

    ''' <summary>
    ''' Returns the allowed lesson count for a class label from the first kurum_bilgi1 row. "2.
    ''' SINIF" through "12. SINIF" map to cells 0–10, and "1. SINIF" maps to cell 33. An unknown
    ''' label, or an empty table, returns 0. No return type is declared, so the Integer comes back
    ''' as Object.
    ''' </summary>
    Public Function sdsbul(ByVal snf As String)
        Dim sd As Integer
        If Kurum_bilgi1DataGridView.Rows.Count > 0 Then
            If snf = "12. SINIF" Then
                sd = Kurum_bilgi1DataGridView.Rows(0).Cells(10).Value
                Return sd
            End If
            If snf = "11. SINIF" Then
                sd = Kurum_bilgi1DataGridView.Rows(0).Cells(9).Value
                Return sd
            End If
            If snf = "10. SINIF" Then
                sd = Kurum_bilgi1DataGridView.Rows(0).Cells(8).Value
                Return sd
            End If
            If snf = "9. SINIF" Then
                sd = Kurum_bilgi1DataGridView.Rows(0).Cells(7).Value
                Return sd
            End If
            If snf = "8. SINIF" Then
                sd = Kurum_bilgi1DataGridView.Rows(0).Cells(6).Value
                Return sd
            End If
            If snf = "7. SINIF" Then
                sd = Kurum_bilgi1DataGridView.Rows(0).Cells(5).Value
                Return sd
            End If
            If snf = "6. SINIF" Then
                sd = Kurum_bilgi1DataGridView.Rows(0).Cells(4).Value
                Return sd
            End If
            If snf = "5. SINIF" Then
                sd = Kurum_bilgi1DataGridView.Rows(0).Cells(3).Value
                Return sd
            End If
            If snf = "4. SINIF" Then
                sd = Kurum_bilgi1DataGridView.Rows(0).Cells(2).Value
                Return sd
            End If
            If snf = "3. SINIF" Then
                sd = Kurum_bilgi1DataGridView.Rows(0).Cells(1).Value
                Return sd
            End If
            If snf = "2. SINIF" Then
                sd = Kurum_bilgi1DataGridView.Rows(0).Cells(0).Value
                Return sd
            End If
            If snf = "1. SINIF" Then
                sd = Kurum_bilgi1DataGridView.Rows(0).Cells(33).Value
                Return sd
            End If
        End If
        Return sd
    End Function

    ''' <summary>
    ''' Same lookup as sdsbul, but for kacarsaatgorecekler's value. "2. SINIF" through "12. SINIF"
    ''' read cells 22–32, "1. SINIF" reads cell 35, and anything else gives 0.
    ''' </summary>
    Public Function kacarsaatgorecekler(ByVal snf As String)
        Dim sd As Integer
        If Kurum_bilgi1DataGridView.Rows.Count > 0 Then
            If snf = "12. SINIF" Then
                sd = Kurum_bilgi1DataGridView.Rows(0).Cells(32).Value
                Return sd
            End If
            If snf = "11. SINIF" Then
                sd = Kurum_bilgi1DataGridView.Rows(0).Cells(31).Value
                Return sd
            End If
            If snf = "10. SINIF" Then
                sd = Kurum_bilgi1DataGridView.Rows(0).Cells(30).Value
                Return sd
            End If
            If snf = "9. SINIF" Then
                sd = Kurum_bilgi1DataGridView.Rows(0).Cells(29).Value
                Return sd
            End If
            If snf = "8. SINIF" Then
                sd = Kurum_bilgi1DataGridView.Rows(0).Cells(28).Value
                Return sd
            End If
            If snf = "7. SINIF" Then
                sd = Kurum_bilgi1DataGridView.Rows(0).Cells(27).Value
                Return sd
            End If
            If snf = "6. SINIF" Then
                sd = Kurum_bilgi1DataGridView.Rows(0).Cells(26).Value
                Return sd
            End If
            If snf = "5. SINIF" Then
                sd = Kurum_bilgi1DataGridView.Rows(0).Cells(25).Value
                Return sd
            End If
            If snf = "4. SINIF" Then
                sd = Kurum_bilgi1DataGridView.Rows(0).Cells(24).Value
                Return sd
            End If
            If snf = "3. SINIF" Then
                sd = Kurum_bilgi1DataGridView.Rows(0).Cells(23).Value
                Return sd
            End If
            If snf = "2. SINIF" Then
                sd = Kurum_bilgi1DataGridView.Rows(0).Cells(22).Value
                Return sd
            End If
            If snf = "1. SINIF" Then
                sd = Kurum_bilgi1DataGridView.Rows(0).Cells(35).Value
                Return sd
            End If
        End If
        Return sd
    End Function

    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged

        ' Keeps every cell unselected, so the selection highlight never covers the red/green back
        ' colors that carry the assignment state.
        DataGridView1.ClearSelection()

    End Sub

    ''' <summary>
    ''' Toggles one choice cell. A green cell is removed through atamasil, any other is assigned
    ''' through atamayap. Both receive the student's name, class and day cells and the clicked
    ''' position.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick

        If DataGridView1.Rows.Count = 0 Then Exit Sub

        Dim satirno As Integer
        Dim kolonno As Integer
        Dim degeracan As String
        Dim ogradi As String
        Dim snfi As String
        Dim gunu As String
        satirno = e.RowIndex
        kolonno = e.ColumnIndex

        ' Columns 0–4 are the fixed student columns. A RowIndex below zero is the header.
        If kolonno < 5 Then
            Exit Sub
        End If
        If satirno < 0 Then Exit Sub
        degeracan = DataGridView1.Rows(satirno).Cells(kolonno).Value
        ' An empty SECIM cell means the student has fewer choices than the widest student, so
        ' there is nothing to toggle.
        If Len(degeracan) = 0 Then Exit Sub
        ogradi = DataGridView1.Rows(satirno).Cells(1).Value
        snfi = DataGridView1.Rows(satirno).Cells(2).Value
        gunu = DataGridView1.Rows(satirno).Cells(3).Value

        ' The cell's color, not a stored flag, decides whether the lesson is already assigned.
        If DataGridView1.Rows(satirno).Cells(kolonno).Style.BackColor = Renk_Yesil Then
            atamasil(ogradi, snfi, gunu, degeracan, satirno, kolonno, True)

        Else

            atamayap(ogradi, snfi, gunu, degeracan, satirno, kolonno, "E", "--*", "--*", True)

        End If
        islemyapildimi = True
        ' Mono does not repaint a cell whose style alone changed, such as the name marker.
        DataGridView1.Invalidate()
    End Sub

    ''' <summary>
    ''' Writes a teacher and branch into group row dgv2satirno. It then adds hds to the hour total
    ''' of every DataGridView3 row with that name and branch. Teacher rows that do not match are
    ''' left unchanged.
    ''' </summary>
    Public Function ogretmenhdsisle(ByVal adi As String, ByVal brans As String, ByVal hds As Integer, ByVal dgv2satirno As Integer, ByVal grupsayisiguncelle As Char, ByVal yenigrupsayisi As Integer, ByVal bakilacakgrup As String)
        Dim y As Integer
        Dim araarr(3) As String
        Dim x As Integer
        Dim snhds As Integer


        DataGridView2.Rows(dgv2satirno).Cells(3).Value = adi
        DataGridView2.Rows(dgv2satirno).Cells(4).Value = brans
        If DataGridView3.Rows.Count > 0 Then

            For y = 0 To DataGridView3.Rows.Count - 1
                If Trim(DataGridView3.Rows(y).Cells(0).Value) = adi And Trim(DataGridView3.Rows(y).Cells(1).Value) = brans Then
                    snhds = DataGridView3.Rows(y).Cells(3).Value
                    snhds = snhds + hds
                    DataGridView3.Rows(y).Cells(3).Value = snhds
                End If

            Next
        End If
        ' Only "E" updates group counts. Every group whose name, before any "|", equals
        ' bakilacakgrup gets yenigrupsayisi in its hidden column 7.
        If grupsayisiguncelle = "E" Then
            For x = 0 To DataGridView2.Rows.Count - 1
                ' A name without "|" is compared whole, since Split then returns the full name as
                ' element 0.
                araarr = Split(Trim(DataGridView2.Rows(x).Cells(0).Value), "|")
                If araarr(0) = bakilacakgrup Then
                    DataGridView2.Rows(x).Cells(7).Value = yenigrupsayisi
                Else
                    Continue For
                End If

            Next

        End If


        ' The result is always 1, whatever happened above.
        Return 1
    End Function

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        ' Form9's grid holds the students that load skipped because they have no choices.
        Form9.ShowDialog()
    End Sub
    ''' <summary>
    ''' Saves what Form2_Load and Form10_Load read back: each table is emptied and written anew.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim dersler As String
        Dim sayi As Integer
        ' Form2_Load does not fill the class grids, so they are built from the assignment shown.
        sinifbelirle()
        AtamalarTableAdapter.tumunusil()
        ' One atamalar row per student. Only green cells between secimbasi and secimsonu count as
        ' assigned.
        For Each satir As DataGridViewRow In DataGridView1.Rows
            dersler = ""
            sayi = 0
            For k = secimbasi To secimsonu
                If satir.Cells(k).Style.BackColor = Renk_Yesil Then
                    ' Green cells "A" and "C" give "A~C" with a count of 2, the same form
                    ' Form2_Load splits on "~".
                    dersler = If(dersler = "", "", dersler & "~") & Trim(satir.Cells(k).Value)
                    sayi = sayi + 1
                End If
            Next
            ' Name and class are trimmed so the next load's Trim comparisons match them.
            AtamalarTableAdapter.Insert(Trim(satir.Cells(1).Value), Trim(satir.Cells(2).Value), dersler, sayi)
        Next
        ' Group columns as Form2_Load reads them: name, hours, teacher, branch, count, limit, groups.
        GruplarTableAdapter.tumunusil()
        For Each satir As DataGridViewRow In DataGridView2.Rows
            ' The eighth column is written as Nothing.
            GruplarTableAdapter.Insert(satir.Cells(0).Value, satir.Cells(2).Value, satir.Cells(3).Value, satir.Cells(4).Value, satir.Cells(5).Value, satir.Cells(6).Value, satir.Cells(7).Value, Nothing)
        Next
        ' The four helper grids are saved cell by cell after the two main tables.
        tablokaydet(Atama_ogrenci_sinifTableAdapter, sinifatamatut)
        tablokaydet(Atama_sinif_dersTableAdapter, sinifdersatamatut)
        tablokaydet(Atama_ogretmen_dersTableAdapter, ogretmenatamatut)
        tablokaydet(Atama_ders_adlariTableAdapter, dersadlari)
        MsgBox("ATAMALARINIZ BAŞARIYLA KAYDEDİLDİ", MsgBoxStyle.OkOnly, "İŞLEM BAŞARILI")
    End Sub

    ''' <summary>
    ''' Empties the adapter's table, then inserts each grid row as an array of its cell values in
    ''' column order. The grid's column order must therefore match the table's insert order.
    ''' </summary>
    Private Sub tablokaydet(ByVal adapter As SqliteTableAdapter, ByVal grid As DataGridView)
        adapter.tumunusil()
        For Each satir As DataGridViewRow In grid.Rows
            adapter.Insert(satir.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value).ToArray())
        Next
    End Sub
End Class
