' Assigns entries in DataGridView1 to course groups and undoes those assignments, keeping three
' grids in step. DataGridView1 holds one row per entry, with an assigned/allowed counter in its
' last columns and coloured choice cells. DataGridView2 holds one row per group, keyed by class
' prefix, day and course plus a group number. DataGridView3 holds per-teacher hour totals, which
' drop when a group is removed. ATAMA drives the automatic run by calling atamayap repeatedly for
' rows still marked red, atamasil reverses one assignment, and maxmevcutbul and hdsbul supply
' capacity and hours whenever a new group row is created.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' "Y" clears every existing assignment before assigning again.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ATAMA("Y")
    End Sub
    ''' <summary>
    ''' "D" keeps existing assignments and works only on rows still marked red.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ATAMA("D")
    End Sub
    ''' <summary>
    ''' Records one assignment of row satir to course ders: it raises the row's counter, colours
    ''' cell sutun green, and either adds the row to the newest open group for the same class, day
    ''' and course or opens a new group. When uyar is "E" the row's allowed-count limit is checked
    ''' first; ATAMA passes "H" and skips that check. Returns 1 on every path.
    ''' </summary>
    Function atamayap(ByVal ad As String, ByVal sinif As String, ByVal gun As String, ByVal ders As String, ByVal satir As Integer, ByVal sutun As Integer, ByVal uyar As Char, ByVal ogretmen As String, ByVal brans As String, ByVal sinifdoldur As Boolean)
        Dim hedefatama As String
        Dim grupsayisi As Integer
        Dim varmi As Boolean
        Dim Dizi1(3) As String
        Dim kontrolmetni As String
        Dim i, sayi, buldum, maxmevcut, hdsdegeri, atanan As Integer
        Dim sutunsayisi, secebilecegi As Integer

        ' The last columns of DataGridView1 hold the bookkeeping: column count-4 is the assigned
        ' counter and count-3 is the number of courses the row may take.
        sutunsayisi = DataGridView1.Columns.Count
        secebilecegi = DataGridView1.Rows(satir).Cells(sutunsayisi - 3).Value
        atanan = DataGridView1.Rows(satir).Cells(sutunsayisi - 4).Value

        ' Only calls with uyar "E" are blocked here; the row is left unchanged and the caller
        ' still gets 1.
        If uyar = "E" AndAlso secebilecegi = atanan Then
            MsgBox("ÖĞRENCİNİZ ATANMASI GEREKEN MAKSIMUM DERS SAYISINA ULAŞTIĞI İÇİN ATAMANIZ YAPILAMIYOR. DİĞER ATAMALARINI SİLİP BAŞKA DERSLER ATAYABİLİRSİNİZ.")
            Return 1

        End If


        atanan = atanan + 1

        DataGridView1.Rows(satir).Cells(sutun).Style.BackColor = Renk_Yesil
        DataGridView1.Rows(satir).Cells(sutunsayisi - 4).Value = atanan
        ' Cell 4 shows progress as text, e.g. 2 assigned of 3 allowed reads "2/3".
        DataGridView1.Rows(satir).Cells(4).Value = atanan & "/" & secebilecegi

        ' Cell 0 turns green only when the row reaches its limit; ATAMA relies on that colour to
        ' treat the row as finished.
        If secebilecegi = atanan Then
            DataGridView1.Rows(satir).Cells(0).Style.BackColor = Renk_Yesil

        End If

        ' Drops the last seven characters of the class name, so "10. SINIF" becomes "10" and the
        ' key starts with "10~". A class name shorter than seven characters makes Substring throw.
        kontrolmetni = sinif.Substring(0, sinif.Length - 7) & "~" & gun & "~" & ders

        ' An empty group grid cannot hold a match, so group 1 is created directly with a count of
        ' 1 against the class capacity.
        If DataGridView2.Rows.Count = 0 Then

            maxmevcut = maxmevcutbul(sinif)
            hdsdegeri = hdsbul(sinif)

            ' Group row layout used throughout: key|group number, "count/max" text, hours,
            ' teacher, branch, count, max, and the number of groups for this key.
            DataGridView2.Rows.Add(kontrolmetni & "|1", "1" & "/" & maxmevcut, hdsdegeri, ogretmen, brans, "1", maxmevcut, "1")

            ' A teacher of "--*" sends the course, class, day, hours and row index to Form8, which
            ' is shown modally, so execution resumes only after it closes. Any other teacher has
            ' its hours recorded directly.
            If ogretmen = "--*" Then
                Form8.Label8.Text = ders
                Form8.Label9.Text = sinif
                Form8.Label10.Text = gun
                Form8.Label11.Text = hdsdegeri
                ' "0" is the index of the row just added, which is the only row in the grid.
                Form8.satirno.Text = "0"
                Form8.grupsayisiguncelle.Text = "H"
                Form8.yenigrupsayisi.Text = "1"
                Form8.bakilacakgrup.Text = ""
                Form8.ShowDialog()
            Else
                ogretmenhdsisle(ogretmen, brans, hdsdegeri, 0, "H", 1, "")
            End If
        Else

            varmi = False
            ' Only the first row whose key part matches is used, and its column 7 says how many
            ' groups exist for the key.
            For i = 0 To DataGridView2.Rows.Count - 1

                Dizi1 = Split(Trim(DataGridView2.Rows(i).Cells(0).Value), "|")

                If Dizi1(0) = kontrolmetni Then

                    varmi = True

                    grupsayisi = DataGridView2.Rows(i).Cells(7).Value
                    If grupsayisi = 1 Then
                        buldum = i
                    Else
                        ' With several groups, the newest one receives students; with 3 groups,
                        ' that is the row whose first cell is the key followed by "|3".
                        hedefatama = kontrolmetni & "|" & grupsayisi
                        For k = 0 To DataGridView2.Rows.Count - 1
                            If Trim(DataGridView2.Rows(k).Cells(0).Value) = hedefatama Then
                                buldum = k
                            End If
                        Next
                    End If
                    ' A full group, where the count equals the capacity, is never overfilled;
                    ' instead a new group numbered one higher opens with this entry as its first
                    ' member.
                    If DataGridView2.Rows(buldum).Cells(5).Value = DataGridView2.Rows(buldum).Cells(6).Value Then

                        ' eğer açmamız gereken varmı soruluyor ve grup sayısı güncellenerk açıyoruz
                        sayi = DataGridView2.Rows(buldum).Cells(7).Value
                        sayi = sayi + 1
                        maxmevcut = DataGridView2.Rows(buldum).Cells(6).Value
                        hdsdegeri = DataGridView2.Rows(buldum).Cells(2).Value
                        ' Column 7 of the new row holds the new group count, while older rows of
                        ' the same key keep their previous value here.
                        DataGridView2.Rows.Add(kontrolmetni & "|" & sayi, "1" & "/" & maxmevcut, hdsdegeri, ogretmen, brans, "1", maxmevcut, sayi)

                        ' Same hand-off as for a first group, but flagged "E" with the new group
                        ' number and the key, because this key now has one more group; the new
                        ' row's index is Rows.Count - 1.
                        If ogretmen = "--*" Then
                            Form8.Label8.Text = ders
                            Form8.Label9.Text = sinif
                            Form8.Label10.Text = gun
                            Form8.Label11.Text = hdsdegeri
                            Form8.satirno.Text = DataGridView2.Rows.Count - 1
                            Form8.grupsayisiguncelle.Text = "E"
                            Form8.yenigrupsayisi.Text = sayi
                            Form8.bakilacakgrup.Text = kontrolmetni
                            Form8.ShowDialog()
                        Else
                            ogretmenhdsisle(ogretmen, brans, hdsdegeri, DataGridView2.Rows.Count - 1, "E", sayi, kontrolmetni)
                        End If


                    Else
                        ' There is still room, so the entry joins this group; e.g. "4/25" becomes
                        ' "5/25" and column 5 goes from 4 to 5.
                        maxmevcut = DataGridView2.Rows(buldum).Cells(6).Value
                        sayi = DataGridView2.Rows(buldum).Cells(5).Value

                        sayi = sayi + 1
                        DataGridView2.Rows(buldum).Cells(1).Value = sayi & "/" & maxmevcut
                        DataGridView2.Rows(buldum).Cells(5).Value = sayi
                    End If
                    Exit For

                End If
            Next

            ' No row carries this key yet, so group 1 is created as in the empty-grid case, except
            ' that its index is the last row rather than 0.
            If varmi = False Then
                maxmevcut = maxmevcutbul(sinif)
                hdsdegeri = hdsbul(sinif)

                DataGridView2.Rows.Add(kontrolmetni & "|1", "1" & "/" & maxmevcut, hdsdegeri, ogretmen, brans, "1", maxmevcut, "1")
                If ogretmen = "--*" Then
                    Form8.Label8.Text = ders
                    Form8.Label9.Text = sinif
                    Form8.Label10.Text = gun
                    Form8.Label11.Text = hdsdegeri
                    Form8.satirno.Text = DataGridView2.Rows.Count - 1
                    Form8.grupsayisiguncelle.Text = "H"
                    Form8.yenigrupsayisi.Text = "1"
                    Form8.bakilacakgrup.Text = ""
                    Form8.ShowDialog()
                Else
                    ogretmenhdsisle(ogretmen, brans, hdsdegeri, DataGridView2.Rows.Count - 1, "H", 1, "")
                End If
            End If


        End If

        ' Label12 shows the number of group rows.
        Label12.Text = DataGridView2.Rows.Count
        ' ATAMA passes False here and calls sinifbelirle once after the whole run, not after every
        ' assignment.
        If sinifdoldur = True Then
            sinifbelirle()
        End If
        islemyapildimi = True

        Return 1

    End Function

    ''' <summary>
    ''' Undoes one assignment of row satir for course ders: the row's counter drops, cell sutun
    ''' loses its colour, and the entry leaves the newest group of the same class, day and course.
    ''' If that group held only this entry, the row is removed, the group count on the key's other
    ''' rows drops, and the teacher's hours in DataGridView3 are reduced. Returns 1.
    ''' </summary>
    Function atamasil(ByVal ad As String, ByVal sinif As String, ByVal gun As String, ByVal ders As String, ByVal satir As Integer, ByVal sutun As Integer, ByVal sinifdoldur As Boolean)
        Dim grupsayisi As Integer
        Dim hedefatama As String
        Dim varmi As Boolean
        Dim Dizi1(3) As String
        Dim kontrolmetni As String
        Dim i, buldum, sayi As Integer
        Dim ogretmen As String
        Dim brans As String
        Dim grupsaati, maxmevcut As Integer

        Dim grupsilindi As Boolean


        Dim sutunsayisi, yenimevcut, secebilecegi As Integer

        sutunsayisi = DataGridView1.Columns.Count

        ' Uses the same counter columns as atamayap: count-4 for assigned and count-3 for allowed.
        yenimevcut = DataGridView1.Rows(satir).Cells(sutunsayisi - 4).Value
        yenimevcut = yenimevcut - 1
        secebilecegi = DataGridView1.Rows(satir).Cells(sutunsayisi - 3).Value

        DataGridView1.Rows(satir).Cells(sutun).Style.BackColor = Color.Empty
        DataGridView1.Rows(satir).Cells(sutunsayisi - 4).Value = yenimevcut
        DataGridView1.Rows(satir).Cells(4).Value = yenimevcut & "/" & secebilecegi
        ' Cell 0 is set red whatever the new counter is, so ATAMA's "D" mode will queue the row
        ' again.
        DataGridView1.Rows(satir).Cells(0).Style.BackColor = Renk_Kirmizi


        kontrolmetni = sinif.Substring(0, sinif.Length - 7) & "~" & gun & "~" & ders


        varmi = False


        ' If no group row matches the key, only DataGridView1 changes and neither groups nor
        ' teacher hours are touched.
        For i = 0 To DataGridView2.Rows.Count - 1

            Dizi1 = Split(Trim(DataGridView2.Rows(i).Cells(0).Value), "|")

            If Dizi1(0) = kontrolmetni Then

                varmi = True


                ' As in atamayap, the newest group is the one acted on, so removals always empty
                ' the highest-numbered group first.
                grupsayisi = DataGridView2.Rows(i).Cells(7).Value

                If grupsayisi = 1 Then
                    buldum = i
                Else
                    hedefatama = kontrolmetni & "|" & grupsayisi
                    For k = 0 To DataGridView2.Rows.Count - 1
                        If Trim(DataGridView2.Rows(k).Cells(0).Value) = hedefatama Then
                            buldum = k
                        End If
                    Next

                End If

                ' A count of "1" would leave an empty group, so the whole row is removed instead.
                If DataGridView2.Rows(buldum).Cells(5).Value = "1" Then
                    grupsilindi = True

                    ogretmen = Trim(DataGridView2.Rows(buldum).Cells(3).Value)
                    brans = Trim(DataGridView2.Rows(buldum).Cells(4).Value)
                    grupsaati = DataGridView2.Rows(buldum).Cells(2).Value

                    DataGridView2.Rows.RemoveAt(buldum)
                    'grup sayısını düşür

                    grupsayisi = grupsayisi - 1

                    ' Only the highest-numbered group was removed, so the remaining groups stay
                    ' numbered 1 to n-1; e.g. with groups 1 to 3 and group 3 deleted, every
                    ' remaining row of the key gets 2 in column 7. At zero, no rows of the key
                    ' remain.
                    If grupsayisi > 0 Then
                        For k = 0 To DataGridView2.Rows.Count - 1
                            Dizi1 = Split(Trim(DataGridView2.Rows(k).Cells(0).Value), "|")
                            If Dizi1(0) = kontrolmetni Then
                                DataGridView2.Rows(k).Cells(7).Value = grupsayisi
                            End If
                        Next
                    End If


                    Exit For
                End If

                ' Otherwise the group just shrinks, e.g. "5/25" becomes "4/25".
                maxmevcut = DataGridView2.Rows(buldum).Cells(6).Value

                sayi = DataGridView2.Rows(buldum).Cells(5).Value
                sayi = sayi - 1

                DataGridView2.Rows(buldum).Cells(1).Value = sayi & "/" & maxmevcut
                DataGridView2.Rows(buldum).Cells(5).Value = sayi
                Exit For
            End If
        Next


        ' grupsilindi keeps its default False unless a group row was deleted above.
        If grupsilindi = True Then
            If DataGridView3.Rows.Count > 0 Then
                For i = 0 To DataGridView3.Rows.Count - 1
                    ' Cells 0 and 1 of DataGridView3 are matched against the deleted group's
                    ' teacher and branch. Cell 3 drops by the deleted group's hours.
                    If Trim(DataGridView3.Rows(i).Cells(0).Value) = ogretmen And Trim(DataGridView3.Rows(i).Cells(1).Value) = brans Then
                        sayi = DataGridView3.Rows(i).Cells(3).Value
                        sayi = sayi - grupsaati
                        DataGridView3.Rows(i).Cells(3).Value = sayi

                    End If
                Next
            End If

        End If

        If sinifdoldur = True Then
            sinifbelirle()
        End If
        Label12.Text = DataGridView2.Rows.Count
        islemyapildimi = True

        Return 1

    End Function
    ''' <summary>
    ''' Returns the group capacity for a class name from the first row of Kurum_bilgi1DataGridView.
    ''' Classes 2 to 12 map to cells 11 to 21 (grade plus nine, so "9. SINIF" reads cell 18), and
    ''' "1. SINIF" reads cell 34. An empty grid or any other name returns 0, the Integer default.
    ''' </summary>
    Function maxmevcutbul(ByVal snf As String)
        Dim maxmevcut As Integer
        If Kurum_bilgi1DataGridView.Rows.Count > 0 Then

            If snf = "12. SINIF" Then
                maxmevcut = Kurum_bilgi1DataGridView.Rows(0).Cells(21).Value
                Return maxmevcut
            End If

            If snf = "11. SINIF" Then
                maxmevcut = Kurum_bilgi1DataGridView.Rows(0).Cells(20).Value
                Return maxmevcut
            End If

            If snf = "10. SINIF" Then
                maxmevcut = Kurum_bilgi1DataGridView.Rows(0).Cells(19).Value
                Return maxmevcut
            End If

            If snf = "9. SINIF" Then
                maxmevcut = Kurum_bilgi1DataGridView.Rows(0).Cells(18).Value
                Return maxmevcut
            End If

            If snf = "8. SINIF" Then
                maxmevcut = Kurum_bilgi1DataGridView.Rows(0).Cells(17).Value
                Return maxmevcut
            End If

            If snf = "7. SINIF" Then
                maxmevcut = Kurum_bilgi1DataGridView.Rows(0).Cells(16).Value
                Return maxmevcut
            End If

            If snf = "6. SINIF" Then
                maxmevcut = Kurum_bilgi1DataGridView.Rows(0).Cells(15).Value
                Return maxmevcut
            End If

            If snf = "5. SINIF" Then
                maxmevcut = Kurum_bilgi1DataGridView.Rows(0).Cells(14).Value
                Return maxmevcut
            End If

            If snf = "4. SINIF" Then
                maxmevcut = Kurum_bilgi1DataGridView.Rows(0).Cells(13).Value
                Return maxmevcut
            End If

            If snf = "3. SINIF" Then
                maxmevcut = Kurum_bilgi1DataGridView.Rows(0).Cells(12).Value
                Return maxmevcut
            End If

            If snf = "2. SINIF" Then
                maxmevcut = Kurum_bilgi1DataGridView.Rows(0).Cells(11).Value
                Return maxmevcut
            End If

            If snf = "1. SINIF" Then
                maxmevcut = Kurum_bilgi1DataGridView.Rows(0).Cells(34).Value
                Return maxmevcut
            End If

        End If
        Return maxmevcut
    End Function
    ''' <summary>
    ''' Does the same lookup for class hours: classes 2 to 12 map to cells 22 to 32 (grade plus
    ''' twenty, so "9. SINIF" reads cell 29), "1. SINIF" reads cell 35, and anything else gives 0.
    ''' </summary>
    Function hdsbul(ByVal snf As String)
        Dim hds As Integer
        If Kurum_bilgi1DataGridView.Rows.Count > 0 Then

            If snf = "12. SINIF" Then
                hds = Kurum_bilgi1DataGridView.Rows(0).Cells(32).Value
                Return hds
            End If

            If snf = "11. SINIF" Then
                hds = Kurum_bilgi1DataGridView.Rows(0).Cells(31).Value
                Return hds
            End If

            If snf = "10. SINIF" Then
                hds = Kurum_bilgi1DataGridView.Rows(0).Cells(30).Value
                Return hds
            End If

            If snf = "9. SINIF" Then
                hds = Kurum_bilgi1DataGridView.Rows(0).Cells(29).Value
                Return hds
            End If

            If snf = "8. SINIF" Then
                hds = Kurum_bilgi1DataGridView.Rows(0).Cells(28).Value
                Return hds
            End If

            If snf = "7. SINIF" Then
                hds = Kurum_bilgi1DataGridView.Rows(0).Cells(27).Value
                Return hds
            End If

            If snf = "6. SINIF" Then
                hds = Kurum_bilgi1DataGridView.Rows(0).Cells(26).Value
                Return hds
            End If

            If snf = "5. SINIF" Then
                hds = Kurum_bilgi1DataGridView.Rows(0).Cells(25).Value
                Return hds
            End If

            If snf = "4. SINIF" Then
                hds = Kurum_bilgi1DataGridView.Rows(0).Cells(24).Value
                Return hds
            End If

            If snf = "3. SINIF" Then
                hds = Kurum_bilgi1DataGridView.Rows(0).Cells(23).Value
                Return hds
            End If

            If snf = "2. SINIF" Then
                hds = Kurum_bilgi1DataGridView.Rows(0).Cells(22).Value
                Return hds
            End If

            If snf = "1. SINIF" Then
                hds = Kurum_bilgi1DataGridView.Rows(0).Cells(35).Value
                Return hds
            End If

        End If
        Return hds
    End Function

    ''' <summary>
    ''' Runs the automatic assignment. "Y" first wipes all groups, teacher hours and row counters,
    ''' while "D" keeps them. In both modes the indexes of rows still to fill are queued in
    ''' kirmizilar. Each pass over the queue tries the choice column bakilansecim and then moves on
    ''' to the next column.
    ''' </summary>
    Function ATAMA(ByVal nasil As Char)
        Dim parcalar(5) As String
        Dim uygunogretmen As String
        Dim atamayapildi As Boolean

        Dim I, J As Integer
        Dim sutunsayisi As Integer
        Dim kirmizideger As String
        Dim degis As Boolean
        Dim saymakirmizi As Integer
        Dim bulunankirmizisecimi As Integer



        ' With no rows there is nothing to assign, so it returns without touching the banner or
        ' the grids.
        If DataGridView1.Rows.Count = 0 Then
            Return 1
        End If

        If nasil = "Y" Then
            ExcelBekle.Text = "Eski Atamalar Temizleniyor..."
            ExcelBekle.Visible = True
            ExcelBekle.Refresh()

            DataGridView2.Rows.Clear()

            If DataGridView3.Rows.Count > 0 Then
                For I = 0 To DataGridView3.Rows.Count - 1
                    ' Teacher hour totals restart at zero because every group is about to be
                    ' rebuilt.
                    DataGridView3.Rows(I).Cells(3).Value = "0"
                Next
            End If

            ' Here sutunsayisi is the counter column itself (count-4) and sutunsayisi+1 is the
            ' allowed count, unlike atamayap, where it holds the full column count. With 20
            ' columns, the counter is cell 16, the limit is cell 17, and colours are cleared in
            ' cells 5 to 15.
            sutunsayisi = DataGridView1.Columns.Count - 4

            For I = 0 To DataGridView1.Rows.Count - 1
                DataGridView1.Rows(I).Cells(0).Style.BackColor = Renk_Kirmizi
                DataGridView1.Rows(I).Cells(4).Value = "0/" & DataGridView1.Rows(I).Cells(sutunsayisi + 1).Value
                DataGridView1.Rows(I).Cells(sutunsayisi).Value = "0"

                For J = 5 To sutunsayisi - 1
                    DataGridView1.Rows(I).Cells(J).Style.BackColor = System.Drawing.Color.Empty
                Next



            Next

            ' Every row is queued, since all rows were just reset to red.
            kirmizilar.Rows.Clear()

            For I = 0 To DataGridView1.Rows.Count - 1
                kirmizideger = I
                kirmizilar.Rows.Add(kirmizideger)
            Next

        End If

        If nasil = "D" Then


            ExcelBekle.Text = "Eski Atamalar Duzenleniyor..."
            ExcelBekle.Visible = True
            ExcelBekle.Refresh()
            kirmizilar.Rows.Clear()

            For I = 0 To DataGridView1.Rows.Count - 1
                ' Only rows still red are queued, because green rows have reached their limit.
                If DataGridView1.Rows(I).Cells(0).Style.BackColor = Renk_Kirmizi Then
                    kirmizideger = I
                    kirmizilar.Rows.Add(kirmizideger)
                End If

            Next

        End If


        ExcelBekle.Text = "ATAMA İŞLEMLERİNİZ YAPILIYOR..." & vbCr & "KALAN : " & kirmizilar.Rows.Count
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ' bakilansecim starts at the first choice column, secimbasi, and cycles up to secimsonu.
        degis = True
        bakilansecim = secimbasi
        saymakirmizi = 0

        While kirmizilar.Rows.Count > 0 And degis = True

            atamayapildi = False

            ' Walks the queue backwards so that RemoveAt on the current entry does not shift
            ' entries not yet visited.
            For i = kirmizilar.Rows.Count - 1 To 0 Step -1


                bulunankirmizisecimi = kirmizilar.Rows(i).Cells(0).Value

                ' "YOK" means no teacher fits this row for now; any other result is split on "~"
                ' into teacher, branch and course.
                uygunogretmen = enuygunogretmenbul(bulunankirmizisecimi)

                If uygunogretmen <> "YOK" Then


                    parcalar = Split(uygunogretmen, "~")
                    ' Name, class and day come from cells 1 to 3. uyar "H" skips the limit check,
                    ' and False defers sinifbelirle to the end of the run.
                    atamayap(Trim(DataGridView1.Rows(bulunankirmizisecimi).Cells(1).Value), Trim(DataGridView1.Rows(bulunankirmizisecimi).Cells(2).Value), Trim(DataGridView1.Rows(bulunankirmizisecimi).Cells(3).Value), parcalar(2), bulunankirmizisecimi, bakilansecim, "H", parcalar(0), parcalar(1), False)
                    atamayapildi = True
                    ' A row leaves the queue only once it reaches its limit; rows still short stay
                    ' in for later passes.
                    If DataGridView1.Rows(bulunankirmizisecimi).Cells(0).Style.BackColor = Renk_Yesil Then
                        kirmizilar.Rows.RemoveAt(i)
                    End If
                    ExcelBekle.Text = "ATAMA İŞLEMLERİNİZ YAPILIYOR..." & vbCr & "KALAN : " & kirmizilar.Rows.Count
                    ExcelBekle.Refresh()

                End If


            Next

            ' Wraps back to secimbasi after secimsonu; e.g. with secimbasi 5 and secimsonu 7 the
            ' columns go 5, 6, 7, 5.
            bakilansecim = bakilansecim + 1
            If bakilansecim > secimsonu Then
                bakilansecim = secimbasi
            End If


            ' Counts consecutive passes with no assignment, and any successful pass resets the
            ' count. With 3 choice columns the loop stops after 4 fruitless passes in a row, so
            ' every column has been tried with nothing left to assign.
            If atamayapildi = False Then
                saymakirmizi = saymakirmizi + 1
                If saymakirmizi > secimsonu - secimbasi + 1 Then
                    degis = False
                End If
            Else
                saymakirmizi = 0
            End If

        End While



        ExcelBekle.Text = "SINIFLARINIZ ATANIYOR..."
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ' Class assignment runs once here for all rows.
        sinifbelirle()
        islemyapildimi = True
        ExcelBekle.Visible = False
        ' Forces a repaint so the changed cell colours show.
        DataGridView1.Invalidate()


        Return 1
    End Function
End Class
