' Groups the rows marked Renk_Yesil in DataGridView1 into numbered groups and gives grade~course
' codes per-row numbers, using DataGridView1, DataGridView2 and DataGridView3 as input and the
' form's grids as working tables. sinifbelirle drives this in a fixed order: it groups rows per
' sinifkodu with duzeybul, aynimi and kapasitebul, numbers each DataGridView3 row's codes with
' derssay and dersadiekle, and finally rewrites each group's code list through uygundersibul.
' sinifbelirle clears the working grids on entry; uygundersibul needs sinifdersicin and
' kuyrugu1ler to be complete before it runs, and it uses up hours in sinifdersicin column 3 as it
' goes. enuygunogretmenbul stands apart: for one DataGridView1 cell it picks the
' Ogretmen_dersDataGridView match that still fits in DataGridView3.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns "ogretmen~brans~derskodu" for the candidate with the smallest DataGridView3 column 3
    ''' among those that still fit, or "YOK" if none fits or the cell is skipped.
    ''' </summary>
    Function enuygunogretmenbul(dgv1satirno As Integer)
        Dim sira As Integer
        Dim ogretmensira As Integer
        Dim dersuygun As String = "YOK"
        Dim ogretmen As String
        Dim brans As String
        ' Cells already Renk_Yesil or empty are skipped, as are calls made while either lookup
        ' grid is empty. Because And does not short-circuit, every part of the test is evaluated.
        If DataGridView1.Rows(dgv1satirno).Cells(bakilansecim).Style.BackColor <> Renk_Yesil And Len(DataGridView1.Rows(dgv1satirno).Cells(bakilansecim).Value) > 0 And Ogretmen_dersDataGridView.Rows.Count > 0 And DataGridView3.Rows.Count > 0 Then
            Dim derskodu As String
            Dim kalanhds As Integer
            Dim maxhds As Integer
            Dim dershds As Integer
            Dim dgv1sinif As String = Trim(DataGridView1.Rows(dgv1satirno).Cells(2).Value)
            derskodu = Trim(DataGridView1.Rows(dgv1satirno).Cells(bakilansecim).Value)
            ' The row's hour value is read from the second-to-last column of DataGridView1.
            dershds = DataGridView1.Rows(dgv1satirno).Cells(DataGridView1.Columns.Count - 2).Value
            ' uygunluk is scratch space that is refilled on each call, so results from an earlier
            ' row never leak into this one.
            uygunluk.Rows.Clear()
            For sira = 0 To Ogretmen_dersDataGridView.Rows.Count - 1
                If dgv1sinif = Trim(Ogretmen_dersDataGridView.Rows(sira).Cells(1).Value) And derskodu = Trim(Ogretmen_dersDataGridView.Rows(sira).Cells(2).Value) Then
                    ogretmen = Trim(Ogretmen_dersDataGridView.Rows(sira).Cells(0).Value)
                    brans = Trim(Ogretmen_dersDataGridView.Rows(sira).Cells(3).Value)
                    For ogretmensira = 0 To DataGridView3.Rows.Count - 1
                        If Trim(DataGridView3.Rows(ogretmensira).Cells(0).Value) = ogretmen And Trim(DataGridView3.Rows(ogretmensira).Cells(1).Value) = brans Then
                            maxhds = DataGridView3.Rows(ogretmensira).Cells(2).Value
                            kalanhds = DataGridView3.Rows(ogretmensira).Cells(3).Value
                            ' A row fits when column 3 plus dershds does not exceed column 2. With
                            ' column 2 = 20 and column 3 = 16, dershds 4 fits (20 <= 20) but
                            ' dershds 5 does not.
                            If kalanhds + dershds <= maxhds Then uygunluk.Rows.Add(ogretmen, brans, kalanhds)
                        End If
                    Next
                End If
            Next
            Dim min As Integer
            Dim minindex As Integer
            If uygunluk.Rows.Count > 0 Then
                If uygunluk.Rows.Count = 1 Then
                    dersuygun = Trim(uygunluk.Rows(0).Cells(0).Value) & "~" & Trim(uygunluk.Rows(0).Cells(1).Value) & "~" & derskodu
                Else
                    min = uygunluk.Rows(0).Cells(2).Value
                    minindex = 0
                    ' Because the test is a strict <, the earliest added row wins when candidates
                    ' tie on column 3.
                    For sira = 1 To uygunluk.Rows.Count - 1
                        If uygunluk.Rows(sira).Cells(2).Value < min Then
                            min = uygunluk.Rows(sira).Cells(2).Value
                            minindex = sira
                        End If
                    Next
                    dersuygun = Trim(uygunluk.Rows(minindex).Cells(0).Value) & "~" & Trim(uygunluk.Rows(minindex).Cells(1).Value) & "~" & derskodu
                End If
            End If
        End If
        Return dersuygun

    End Function
    ''' <summary>
    ''' Keeps a running counter per key in duzeytut. Calls with the same sin return 1, then 2, then
    ''' 3, and so on; an unseen key is added with "1" and returns 1.
    ''' </summary>
    Function duzeybul(sin As String)
        Dim ilk As Integer = 1
        Dim bulunma As Boolean
        Dim sirano As Integer
        If duzeytut.Rows.Count = 0 Then
            duzeytut.Rows.Add(sin, "1")
        Else
            bulunma = False
            For sirano = 0 To duzeytut.Rows.Count - 1
                If sin = duzeytut.Rows(sirano).Cells(0).Value Then
                    ilk = duzeytut.Rows(sirano).Cells(1).Value
                    ilk = ilk + 1
                    duzeytut.Rows(sirano).Cells(1).Value = ilk
                    bulunma = True
                    Exit For
                End If
            Next
            If bulunma = False Then duzeytut.Rows.Add(sin, "1")
        End If
        Return ilk
    End Function
    ''' <summary>
    ''' Runs five phases in order: group the marked rows, build each group's code list, number the
    ''' codes per DataGridView3 row, merge number-1 codes into the shared list, and map each group's
    ''' codes to numbered codes. Every exit returns 1, so an early stop is shown only by a message
    ''' box.
    ''' </summary>
    Function sinifbelirle()
        Dim sinif As String
        Dim bulundu As Boolean
        Dim sinifduzey As Integer
        Dim secilenler(200) As String
        Dim seckodu As String
        Dim kodicin As String
        Dim derskodu As String
        Dim durumicin As String
        Dim dersay As Integer
        Dim uniq As Integer
        Dim sinifkodu As String
        Dim gunsaati As String
        Dim bulunanders As String
        Dim sinifuzunluk As Integer
        Dim sirano As Integer
        Dim index As Integer
        Dim satirsir As Integer
        Dim maxhds As Integer
        Dim kalanhds As Integer
        Dim durumuzunluk As Integer
        ' The sort fixes which row the first-match lookups below and in kapasitebul hit. It also
        ' fixes the order in which phase three meets DataGridView2 rows, and that order decides
        ' the numbers given out.
        DataGridView2.Sort(DataGridView2.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        siniftut.Rows.Clear()
        sinifatamatut.Rows.Clear()
        ogretmenatamatut.Rows.Clear()
        sinifdersatamatut.Rows.Clear()
        duzeytut.Rows.Clear()
        For sirano = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(sirano).Cells(0).Style.BackColor = Renk_Yesil Then
                seckodu = Trim(DataGridView1.Rows(sirano).Cells(1).Value)
                sinif = Trim(DataGridView1.Rows(sirano).Cells(2).Value)
                ' sinifkodu is column 2 with its last 7 characters removed, joined by "~" to
                ' column 3. Column 2 must be at least 7 characters long.
                sinifkodu = Trim(sinif.Substring(0, sinif.Length - 7) & "~" & Trim(DataGridView1.Rows(sirano).Cells(3).Value))
                uniq = 0
                kodicin = ""
                ' The range secimbasi to secimsonu is inclusive. secilenler has 201 slots, which
                ' bounds how many green cells one row can hold.
                For index = secimbasi To secimsonu
                    If DataGridView1.Rows(sirano).Cells(index).Style.BackColor = Renk_Yesil Then
                        secilenler(uniq) = Trim(DataGridView1.Rows(sirano).Cells(index).Value)
                        uniq = uniq + 1
                        If kodicin = "" Then
                            kodicin = Trim(DataGridView1.Rows(sirano).Cells(index).Value)
                        Else
                            kodicin = kodicin & "~" & Trim(DataGridView1.Rows(sirano).Cells(index).Value)
                        End If
                    End If

                Next
                bulundu = False
                If siniftut.Rows.Count = 0 Then
                    ' The first group also registers sinifkodu in duzeytut, so that later groups
                    ' for the same key get level 2 and up.
                    duzeybul(sinifkodu)
                    siniftut.Rows.Add(sinifkodu, "1", kodicin, "1", kapasitebul(sinifkodu))
                    sinifatamatut.Rows.Add(seckodu, sinif, sinifkodu & "|" & "1")
                    bulundu = True
                End If
                If bulundu = False Then
                    ' Scanning backwards tries the most recently created group for this sinifkodu
                    ' first.
                    For index = siniftut.Rows.Count - 1 To 0 Step -1
                        If siniftut.Rows(index).Cells(0).Value = sinifkodu Then
                            ' aynimi tests substring containment, so the group's "~"-joined list
                            ' must contain every selected code as text. With no selected cells,
                            ' uniq is 0 and any group with the same key matches.
                            If aynimi(Trim(siniftut.Rows(index).Cells(2).Value), secilenler, uniq) = True Then
                                maxhds = siniftut.Rows(index).Cells(4).Value
                                kalanhds = siniftut.Rows(index).Cells(3).Value
                                ' Joining example: with capacity 2, the first matching row makes
                                ' count 1, the second raises it to 2, and the third sees 2 = 2 and
                                ' opens a new group at the next level.
                                If kalanhds < maxhds Then
                                    sinifduzey = siniftut.Rows(index).Cells(1).Value
                                    durumuzunluk = siniftut.Rows(index).Cells(3).Value
                                    durumuzunluk = durumuzunluk + 1
                                    siniftut.Rows(index).Cells(3).Value = durumuzunluk
                                    sinifatamatut.Rows.Add(seckodu, sinif, sinifkodu & "|" & sinifduzey)
                                    bulundu = True
                                    Exit For
                                Else

                                    If kalanhds = maxhds Then
                                        sinifduzey = duzeybul(sinifkodu)
                                        siniftut.Rows.Add(sinifkodu, sinifduzey, kodicin, "1", kapasitebul(sinifkodu))
                                        sinifatamatut.Rows.Add(seckodu, sinif, sinifkodu & "|" & sinifduzey)
                                        bulundu = True
                                        Exit For
                                    End If
                                End If
                            End If
                        End If
                    Next
                End If
                ' If no group covers this row's selection, a new group is opened even when other
                ' groups already exist for the same sinifkodu.
                If bulundu = False Then
                    sinifduzey = duzeybul(sinifkodu)
                    siniftut.Rows.Add(sinifkodu, sinifduzey, kodicin, "1", kapasitebul(sinifkodu))
                    sinifatamatut.Rows.Add(seckodu, sinif, sinifkodu & "|" & sinifduzey)
                End If
            End If
        Next
        Dim saatyeri(10) As String
        Dim durumu(250) As String
        If siniftut.Rows.Count > 0 Then
            For index = 0 To siniftut.Rows.Count - 1
                sinifkodu = Trim(siniftut.Rows(index).Cells(0).Value)
                sinif = sinifkodu & "|" & Trim(siniftut.Rows(index).Cells(1).Value)
                gunsaati = Trim(siniftut.Rows(index).Cells(2).Value)
                ' The number of "~" characters is one less than the number of Split parts, so
                ' looping from 0 up to that count visits every code.
                sinifuzunluk = CountCharacter(gunsaati, "~"c)
                durumu = Split(gunsaati, "~")
                gunsaati = ""
                saatyeri = Split(sinifkodu, "~")
                For sirano = 0 To sinifuzunluk
                    If gunsaati = "" Then
                        ' Each code is prefixed with the first "~" part of sinifkodu, which
                        ' produces "prefix~code|prefix~code". uygundersibul later looks up each of
                        ' these pieces.
                        gunsaati = saatyeri(0) & "~" & durumu(sirano)
                    Else
                        gunsaati = gunsaati & "|" & saatyeri(0) & "~" & durumu(sirano)
                    End If

                Next
                'BÜTÜN SINIFIN DERSLERİ İÇİN
                bulundu = False
                If DataGridView2.Rows.Count > 0 Then
                    For sirano = 0 To DataGridView2.Rows.Count - 1
                        saatyeri = Split(Trim(DataGridView2.Rows(sirano).Cells(0).Value), "~")
                        ' The group matches a DataGridView2 row when the first two "~" parts of
                        ' that row's column 0 equal sinifkodu; the first such row (after the sort)
                        ' supplies dersay.
                        If sinifkodu = saatyeri(0) & "~" & saatyeri(1) Then
                            dersay = DataGridView2.Rows(sirano).Cells(2).Value
                            bulundu = True
                            Exit For
                        End If
                    Next
                End If

                If bulundu = True Then
                    sinifdersatamatut.Rows.Add(sinif, gunsaati, dersay)
                Else

                    ' A group with no matching DataGridView2 row stops the whole run, leaving the
                    ' later tables empty.
                    MsgBox(sinif + " ADLI SINIFA AIT HDS BULUNAMADI", , "UYARI")
                    Return 1
                End If
            Next
        End If
        Dim grupparcalari(5) As String
        Dim kodparcalari(10) As String
        Dim anahtarparcalari(10) As String
        dersadlari.Rows.Clear()
        sinifdersicin.Rows.Clear()
        kuyrugu1ler.Rows.Clear()
        If DataGridView3.Rows.Count > 0 And DataGridView2.Rows.Count > 0 Then
            For index = 0 To DataGridView3.Rows.Count - 1
                seckodu = Trim(DataGridView3.Rows(index).Cells(0).Value)
                kodicin = Trim(DataGridView3.Rows(index).Cells(1).Value)
                maxhds = DataGridView3.Rows(index).Cells(2).Value
                ' DataGridView3 rows whose column 3 is not above 0 get no codes.
                If DataGridView3.Rows(index).Cells(3).Value > 0 Then
                    For sirano = 0 To DataGridView2.Rows.Count - 1
                        If Trim(DataGridView2.Rows(sirano).Cells(3).Value) = seckodu And Trim(DataGridView2.Rows(sirano).Cells(4).Value) = kodicin Then
                            dersay = DataGridView2.Rows(sirano).Cells(2).Value
                            grupparcalari = Split(Trim(DataGridView2.Rows(sirano).Cells(0).Value), "|")
                            anahtarparcalari = Split(grupparcalari(0), "~")
                            ' derskodu takes parts 0 and 2 of the "~"-split key that appears
                            ' before the first "|" in column 0.
                            derskodu = anahtarparcalari(0) & "~" & anahtarparcalari(2)
                            uniq = 1
                            ' The loop takes the lowest number that no other row in
                            ' ogretmenatamatut holds. derssay ignores the current row, so a number
                            ' it already holds is reused.
                            Do While (derssay(derskodu & "~" & uniq, seckodu & kodicin) > 0)
                                uniq = uniq + 1
                            Loop
                            derskodu = derskodu & "~" & uniq
                            kodparcalari = Split(derskodu, "~")
                            ' For a code such as "10~ABCDEF~2", the text "10~ABCDEF" is 9
                            ' characters, so durumicin becomes "10~AB~2". Shorter prefixes keep
                            ' the full code.
                            If Len(kodparcalari(0) & "~" & kodparcalari(1)) > 5 Then
                                durumicin = derskodu.Substring(0, 5) & "~" & kodparcalari(2)
                            Else
                                durumicin = derskodu
                            End If
                            dersadiekle(derskodu, durumicin, dersay, uniq, maxhds)
                            If ogretmenatamatut.Rows.Count = 0 Then
                                ogretmenatamatut.Rows.Add(seckodu, kodicin, derskodu, dersay)
                            Else
                                ' In this block, bulundu = True means no ogretmenatamatut row
                                ' matches seckodu and kodicin yet, so a new row is added at the
                                ' end.
                                bulundu = True
                                For satirsir = 0 To ogretmenatamatut.Rows.Count - 1
                                    If seckodu = ogretmenatamatut.Rows(satirsir).Cells(0).Value And kodicin = ogretmenatamatut.Rows(satirsir).Cells(1).Value Then
                                        gunsaati = Trim(ogretmenatamatut.Rows(satirsir).Cells(2).Value)
                                        ' The check uses InStr, so a code that already appears as
                                        ' text in the "|" list is not appended a second time.
                                        ' Columns 2 and 3 grow together, keeping code and dersay
                                        ' positions aligned.
                                        If InStr(1, gunsaati, derskodu) = 0 Then
                                            gunsaati = gunsaati & "|" & derskodu
                                            ogretmenatamatut.Rows(satirsir).Cells(2).Value = Trim(gunsaati)
                                            ogretmenatamatut.Rows(satirsir).Cells(3).Value = ogretmenatamatut.Rows(satirsir).Cells(3).Value & "|" & dersay
                                        End If
                                        bulundu = False
                                        Exit For
                                    End If
                                Next
                                If bulundu = True Then ogretmenatamatut.Rows.Add(seckodu, kodicin, derskodu, dersay)
                            End If
                        End If
                    Next
                End If
            Next
        End If

        If sinifdersicin.Rows.Count > 0 And kuyrugu1ler.Rows.Count > 0 Then
            ' The For bounds are fixed on entry, so only rows present before the loop are visited
            ' and rows added below are not rescanned. Each visited row pulls in the kuyrugu1ler
            ' rows with the same prefix, each code once.
            For index = sinifdersicin.Rows.Count - 1 To 0 Step -1
                kodicin = sinifdersicin.Rows(index).Cells(0).Value
                For sirano = 0 To kuyrugu1ler.Rows.Count - 1
                    ' Copied rows start at used hours "0" and take their limit from kuyrugu1ler
                    ' column 2, so uygundersibul can share them out alongside the higher-numbered
                    ' codes.
                    If kodicin = kuyrugu1ler.Rows(sirano).Cells(0).Value And Not sinifdersicin.Rows.Cast(Of DataGridViewRow).Any(Function(r) r.Cells(1).Value = kuyrugu1ler.Rows(sirano).Cells(1).Value) Then
                        sinifdersicin.Rows.Add(kuyrugu1ler.Rows(sirano).Cells(0).Value, kuyrugu1ler.Rows(sirano).Cells(1).Value, kuyrugu1ler.Rows(sirano).Cells(2).Value, "0")
                    End If
                Next
            Next
        End If

        ' Groups are processed in row order, and uygundersibul uses up hours in sinifdersicin as
        ' it goes, so earlier groups get the earlier numbered codes that fit.
        If sinifdersatamatut.Rows.Count > 0 Then
            For sirano = 0 To sinifdersatamatut.Rows.Count - 1

                seckodu = sinifdersatamatut.Rows(sirano).Cells(1).Value
                maxhds = CInt(sinifdersatamatut.Rows(sirano).Cells(2).Value)
                grupparcalari = Split(seckodu, "|")
                sinifuzunluk = CountCharacter(seckodu, "|"c)
                kodicin = ""
                For index = 0 To sinifuzunluk
                    ' maxhds here is the group's dersay, which is charged against each shared
                    ' code's limit.
                    bulunanders = uygundersibul(grupparcalari(index), maxhds)
                    If Len(bulunanders) = 0 Then
                        MsgBox("Ders Adı Bulunurken Hata Oluştu")
                        Return 1
                    End If
                    If kodicin = "" Then
                        kodicin = bulunanders
                    Else
                        kodicin = kodicin & "|" & bulunanders
                    End If

                Next
                ' Column 1 is overwritten with the "|"-joined numbered codes, one for each
                ' "prefix~code" piece and in the same order.
                sinifdersatamatut.Rows(sirano).Cells(1).Value = kodicin
            Next
        End If

        Return 1
    End Function
    ''' <summary>
    ''' Counts ch in value; an empty string gives 0.
    ''' </summary>
    Function CountCharacter(ByVal value As String, ByVal ch As Char) As Integer
        Dim cnt As Integer = 0
        For Each c As Char In value
            If (c = ch) Then
                cnt += 1
            End If
        Next
        Return cnt
    End Function
    ''' <summary>
    ''' Returns True when every one of the first miktar entries of igne occurs as a case-sensitive
    ''' substring of samanlik. When miktar is 0, the result is True.
    ''' </summary>
    Function aynimi(samanlik As String, igne() As String, miktar As Integer)
        Dim sirano As Integer
        Dim saymaca As Integer = 0
        Dim donulecekdeger As Boolean
        For sirano = 0 To miktar - 1
            If InStr(1, samanlik, igne(sirano), CompareMethod.Binary) > 0 Then
                saymaca = saymaca + 1
            End If
        Next
        If miktar = saymaca Then donulecekdeger = True Else donulecekdeger = False
        Return donulecekdeger
    End Function
    ''' <summary>
    ''' Returns column 6 of the first DataGridView2 row whose column-0 key (the part before "|",
    ''' then its first two "~" parts) equals sinif; otherwise it returns 15.
    ''' </summary>
    Function kapasitebul(sinif)
        Dim sira As Integer
        Dim kapasite As Integer = 15
        Dim dizi(3), diziicin(3), kontrol As String
        For sira = 0 To DataGridView2.Rows.Count - 1
            dizi = Split(Trim(DataGridView2.Rows(sira).Cells(0).Value), "|")
            diziicin = Split(dizi(0), "~")
            kontrol = diziicin(0) + "~" + diziicin(1)
            If kontrol = sinif Then
                kapasite = DataGridView2.Rows(sira).Cells(6).Value
                Exit For
            End If
        Next
        Return kapasite
    End Function
    ''' <summary>
    ''' Records ders in dersadlari once, then files it by number: kuyruk 1 goes to kuyrugu1ler and
    ''' higher numbers go to sinifdersicin with used hours "0". Both lists skip a ders they already
    ''' hold. The function always returns 1.
    ''' </summary>
    Function dersadiekle(ders As String, kisa As String, hds As Integer, kuyruk As Integer, maxhds As Integer)
        Dim parcalar(10) As String
        Dim sira As Integer
        Dim sinifders As String
        Dim bulundu As Boolean
        If dersadlari.Rows.Count = 0 Then
            dersadlari.Rows.Add(ders, kisa, hds)
        Else
            bulundu = False
            For sira = 0 To dersadlari.Rows.Count - 1
                If Trim(dersadlari.Rows(sira).Cells(0).Value) = ders Then
                    bulundu = True
                    Exit For
                End If
            Next
            If bulundu = False Then dersadlari.Rows.Add(ders, kisa, hds)
        End If
        ' sinifders is the grade~course prefix (parts 0 and 1). The later phases use it to match
        ' codes that share a prefix.
        parcalar = Split(ders, "~")
        sinifders = parcalar(0) + "~" + parcalar(1)
        If kuyruk > 1 Then
            If sinifdersicin.Rows.Count = 0 Then
                sinifdersicin.Rows.Add(sinifders, ders, maxhds, "0")
            Else
                bulundu = False
                For sira = 0 To sinifdersicin.Rows.Count - 1
                    If Trim(sinifdersicin.Rows(sira).Cells(1).Value) = ders Then
                        bulundu = True
                        Exit For
                    End If

                Next
                If bulundu = False Then sinifdersicin.Rows.Add(sinifders, ders, maxhds, "0")
            End If
        Else
            If kuyrugu1ler.Rows.Count = 0 Then
                kuyrugu1ler.Rows.Add(sinifders, ders, maxhds)
            Else
                bulundu = False
                For sira = 0 To kuyrugu1ler.Rows.Count - 1
                    If Trim(kuyrugu1ler.Rows(sira).Cells(1).Value) = ders Then
                        bulundu = True
                        Exit For
                    End If

                Next
                If bulundu = False Then kuyrugu1ler.Rows.Add(sinifders, ders, maxhds)
            End If

        End If

        Return 1
    End Function
    ''' <summary>
    ''' Counts the teachers other than ogretmen (name and branch joined) whose "|"-list of codes in
    ''' ogretmenatamatut holds kod, so that one teacher keeps one number of a grade~course and the
    ''' next teacher takes the next number.
    ''' </summary>
    Function derssay(ByVal kod As String, ByVal ogretmen As String) As Integer
        Dim say As Integer = 0
        For Each satir As DataGridViewRow In ogretmenatamatut.Rows
            ' Split plus Contains compares whole codes, so "x~y~1" does not match "x~y~11". The
            ' caller's own row is left out of the count.
            If Trim(satir.Cells(0).Value) & Trim(satir.Cells(1).Value) <> ogretmen And Split(Trim(satir.Cells(2).Value), "|").Contains(kod) Then
                say = say + 1
            End If
        Next
        Return say
    End Function
    ''' <summary>
    ''' Gives a class's grade~course item its numbered code. Where several teachers share the item
    ''' (sinifdersicin), the first code whose used hours (column 3) plus hds stay within its limit
    ''' (column 2) is taken and its used hours grow by hds; otherwise the one code of kuyrugu1ler.
    ''' "" when no code fits.
    ''' </summary>
    Function uygundersibul(ByVal ders As String, ByVal hds As Integer) As String
        Dim paylasilan As Boolean = False
        For Each satir As DataGridViewRow In sinifdersicin.Rows
            If satir.Cells(0).Value = ders Then
                paylasilan = True
                ' Example: a row with limit 20 and used 16 rejects hds 6 (22 > 20); the next row
                ' with limit 20 and used 0 takes it, and its used hours become 6.
                If CInt(satir.Cells(3).Value) + hds <= CInt(satir.Cells(2).Value) Then
                    satir.Cells(3).Value = CInt(satir.Cells(3).Value) + hds
                    Return satir.Cells(1).Value
                End If
            End If
        Next
        ' kuyrugu1ler is consulted only when ders has no shared rows. If shared rows exist but all
        ' are full, the result is "".
        If paylasilan = False Then
            For Each satir As DataGridViewRow In kuyrugu1ler.Rows
                If satir.Cells(0).Value = ders Then Return satir.Cells(1).Value
            Next
        End If
        Return ""
    End Function
End Class
