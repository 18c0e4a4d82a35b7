' Turns a course's weekly hour count into timetable block rows, and validates and stores the entry
' and exit hours of three daily periods for each day of the week. tablo_atama_isle finds the
' course's hour count in dgvders and appends one row per block to tabloatamatut. It advances the
' form-level atamaindex counter, which persists between calls, so blocks from successive courses
' get increasing, distinct indexes. Button1_Click first calls giriscikiskontrol, which compares 21
' entry/exit NumericUpDown pairs. Only when that returns an empty string does it write all 42
' values to the VB application settings store.
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Splits the hour count of course dersid into timetable blocks. Each block becomes one row in
    ''' tabloatamatut holding atamaindex, sodid and the block length. The rule is as many 2-hour
    ''' blocks as fit, plus one 1-hour block when the count is odd. For example, saatsayisi = 7 adds
    ''' four rows with lengths 2, 2, 2, 1 and moves atamaindex on by 4.
    ''' </summary>
    Public Function tablo_atama_isle(ByVal sodid As String, ByVal dersid As String)
        Dim i As Integer
        Dim saatsayisi As Integer
        If dgvders.Rows.Count > 0 Then
            ' The loop does not exit on a match, so if dersid appears in several rows, the hour
            ' count comes from the last matching row.
            For i = 0 To dgvders.Rows.Count - 1
                ' Only the cell value is trimmed, not dersid, so callers must pass the id without
                ' surrounding spaces or the lookup finds no row.
                If Trim(dgvders.Rows(i).Cells(0).Value) = dersid Then
                    ' If no row matches, saatsayisi keeps its default of 0 and the method adds no
                    ' rows.
                    saatsayisi = dgvders.Rows(i).Cells(3).Value
                End If
            Next
        End If
        ' A count of 1 or 2 becomes a single block whose length is the count itself. This call
        ' passes the Integer saatsayisi as the length, while every later branch passes the literal
        ' strings "2" and "1", so the third column of tabloatamatut receives both kinds of value.
        If saatsayisi = 1 Or saatsayisi = 2 Then
            tabloatamatut.Rows.Add(atamaindex, sodid, saatsayisi)
            ' Each Add uses the current atamaindex before it is incremented, so the first block of
            ' this call takes whatever value the previous call left behind.
            atamaindex = atamaindex + 1
        End If
        ' Each branch below adds saatsayisi \ 2 rows of "2" and, when saatsayisi is odd, a final
        ' "1" row. Odd counts therefore always end with the short block.
        If saatsayisi = 3 Then
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "1")
            atamaindex = atamaindex + 1
        End If
        ' Even counts give only 2-hour blocks. A count of 4 adds two rows of "2" and moves
        ' atamaindex on by 2.
        If saatsayisi = 4 Then
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
        End If
        If saatsayisi = 5 Then
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "1")
            atamaindex = atamaindex + 1
        End If
        If saatsayisi = 6 Then
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
        End If
        If saatsayisi = 7 Then
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "1")
            atamaindex = atamaindex + 1
        End If
        If saatsayisi = 8 Then
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
        End If
        If saatsayisi = 9 Then
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "1")
            atamaindex = atamaindex + 1
        End If
        ' A count of 10 adds five "2" rows; 11 adds the same five plus a "1" row, so atamaindex
        ' moves by 5 and 6 respectively.
        If saatsayisi = 10 Then
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
        End If
        If saatsayisi = 11 Then
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "1")
            atamaindex = atamaindex + 1
        End If
        If saatsayisi = 12 Then
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
        End If
        If saatsayisi = 13 Then
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "1")
            atamaindex = atamaindex + 1
        End If
        ' 14 is the highest count handled. A count of 15 or more, or 0 or below, matches no
        ' branch, so it adds no rows and leaves atamaindex unchanged.
        If saatsayisi = 14 Then
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
            tabloatamatut.Rows.Add(atamaindex, sodid, "2")
            atamaindex = atamaindex + 1
        End If
        ' Returns 1 whether or not rows were added, so the result does not show whether dersid was
        ' found or its count was in range. With no declared return type, the value comes back as
        ' Object.
        Return 1
    End Function
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Validation runs before any write, so a rejected form leaves every previously stored
        ' value as it was.
        Dim hata As String = giriscikiskontrol()
        If Len(hata) > 0 Then
            ' Only the single message returned by giriscikiskontrol is shown, even when several
            ' pairs are out of order.
            MsgBox(hata, , "UYARI")
            Exit Sub
        End If
        ' Each value is stored as a string under application "win_bing", section "Module". Within
        ' each key pair, the odd-numbered control is the entry hour and the next even-numbered
        ' control is the exit hour, matching the pairs checked in giriscikiskontrol.
        SaveSetting("win_bing", "Module", "ptgrs", CStr(NumericUpDown1.Value))
        SaveSetting("win_bing", "Module", "ptcks", CStr(NumericUpDown2.Value))
        ' Keys ending in "o" read controls 15 to 28 and keys ending in "a" read 29 to 42, in the
        ' same day order as the "s" keys, which read 1 to 14. A new control must be given a key
        ' that fits this layout.
        SaveSetting("win_bing", "Module", "ptgro", CStr(NumericUpDown15.Value))
        SaveSetting("win_bing", "Module", "ptcko", CStr(NumericUpDown16.Value))
        SaveSetting("win_bing", "Module", "ptgra", CStr(NumericUpDown29.Value))
        SaveSetting("win_bing", "Module", "ptcka", CStr(NumericUpDown30.Value))
        SaveSetting("win_bing", "Module", "slgrs", CStr(NumericUpDown3.Value))
        SaveSetting("win_bing", "Module", "slcks", CStr(NumericUpDown4.Value))
        SaveSetting("win_bing", "Module", "slgro", CStr(NumericUpDown17.Value))
        SaveSetting("win_bing", "Module", "slcko", CStr(NumericUpDown18.Value))
        SaveSetting("win_bing", "Module", "slgra", CStr(NumericUpDown31.Value))
        SaveSetting("win_bing", "Module", "slcka", CStr(NumericUpDown32.Value))
        ' Days step by two control numbers within each period. Here the third day's morning pair
        ' is controls 5 and 6, its noon pair 19 and 20, and its evening pair 33 and 34.
        SaveSetting("win_bing", "Module", "crgrs", CStr(NumericUpDown5.Value))
        SaveSetting("win_bing", "Module", "crcks", CStr(NumericUpDown6.Value))
        SaveSetting("win_bing", "Module", "crgro", CStr(NumericUpDown19.Value))
        SaveSetting("win_bing", "Module", "crcko", CStr(NumericUpDown20.Value))
        SaveSetting("win_bing", "Module", "crgra", CStr(NumericUpDown33.Value))
        SaveSetting("win_bing", "Module", "crcka", CStr(NumericUpDown34.Value))
        SaveSetting("win_bing", "Module", "prgrs", CStr(NumericUpDown7.Value))
        SaveSetting("win_bing", "Module", "prcks", CStr(NumericUpDown8.Value))
        SaveSetting("win_bing", "Module", "prgro", CStr(NumericUpDown21.Value))
        SaveSetting("win_bing", "Module", "prcko", CStr(NumericUpDown22.Value))
        SaveSetting("win_bing", "Module", "prgra", CStr(NumericUpDown35.Value))
        SaveSetting("win_bing", "Module", "prcka", CStr(NumericUpDown36.Value))
        SaveSetting("win_bing", "Module", "cmgrs", CStr(NumericUpDown9.Value))
        SaveSetting("win_bing", "Module", "cmcks", CStr(NumericUpDown10.Value))
        SaveSetting("win_bing", "Module", "cmgro", CStr(NumericUpDown23.Value))
        SaveSetting("win_bing", "Module", "cmcko", CStr(NumericUpDown24.Value))
        SaveSetting("win_bing", "Module", "cmgra", CStr(NumericUpDown37.Value))
        SaveSetting("win_bing", "Module", "cmcka", CStr(NumericUpDown38.Value))
        SaveSetting("win_bing", "Module", "ctgrs", CStr(NumericUpDown11.Value))
        SaveSetting("win_bing", "Module", "ctcks", CStr(NumericUpDown12.Value))
        SaveSetting("win_bing", "Module", "ctgro", CStr(NumericUpDown25.Value))
        SaveSetting("win_bing", "Module", "ctcko", CStr(NumericUpDown26.Value))
        SaveSetting("win_bing", "Module", "ctgra", CStr(NumericUpDown39.Value))
        SaveSetting("win_bing", "Module", "ctcka", CStr(NumericUpDown40.Value))
        SaveSetting("win_bing", "Module", "pzgrs", CStr(NumericUpDown13.Value))
        SaveSetting("win_bing", "Module", "pzcks", CStr(NumericUpDown14.Value))
        SaveSetting("win_bing", "Module", "pzgro", CStr(NumericUpDown27.Value))
        SaveSetting("win_bing", "Module", "pzcko", CStr(NumericUpDown28.Value))
        SaveSetting("win_bing", "Module", "pzgra", CStr(NumericUpDown41.Value))
        SaveSetting("win_bing", "Module", "pzcka", CStr(NumericUpDown42.Value))
        ' The success message appears only after the last of the 42 writes has run.
        MsgBox("Bilgileriniz Başarıyla Kaydedildi", , "İşlem Başarılı")
    End Sub

    ''' <summary>
    ''' Returns an empty string when every entry hour is less than or equal to its exit hour. Equal
    ''' values pass because each test uses strictly greater.
    ''' </summary>
    Public Function giriscikiskontrol()
        Dim hata As String = ""
        ' Each failing test overwrites hata instead of appending to it, so only the last failing
        ' pair in this order is reported. For example, if controls 1 and 2 hold 10 and 9 and
        ' controls 41 and 42 hold 22 and 20, only the Sunday evening message is returned.
        If NumericUpDown1.Value > NumericUpDown2.Value Then
            hata = "PAZARTESİ GÜNÜ SABAH GİRİŞ SAATİ, ÇIKIŞ SAATİNDEN DAHA BÜYÜK BİR DEĞER OLAMAZ."
        End If
        If NumericUpDown3.Value > NumericUpDown4.Value Then
            hata = "SALI GÜNÜ SABAH GİRİŞ SAATİ, ÇIKIŞ SAATİNDEN DAHA BÜYÜK BİR DEĞER OLAMAZ."
        End If
        If NumericUpDown5.Value > NumericUpDown6.Value Then
            hata = "ÇARŞAMBA GÜNÜ SABAH GİRİŞ SAATİ, ÇIKIŞ SAATİNDEN DAHA BÜYÜK BİR DEĞER OLAMAZ."
        End If
        If NumericUpDown7.Value > NumericUpDown8.Value Then
            hata = "PERŞEMBE GÜNÜ SABAH GİRİŞ SAATİ, ÇIKIŞ SAATİNDEN DAHA BÜYÜK BİR DEĞER OLAMAZ."
        End If
        If NumericUpDown9.Value > NumericUpDown10.Value Then
            hata = "CUMA GÜNÜ SABAH GİRİŞ SAATİ, ÇIKIŞ SAATİNDEN DAHA BÜYÜK BİR DEĞER OLAMAZ."
        End If
        If NumericUpDown11.Value > NumericUpDown12.Value Then
            hata = "CUMARTESİ GÜNÜ SABAH GİRİŞ SAATİ, ÇIKIŞ SAATİNDEN DAHA BÜYÜK BİR DEĞER OLAMAZ."
        End If
        If NumericUpDown13.Value > NumericUpDown14.Value Then
            hata = "PAZAR GÜNÜ SABAH GİRİŞ SAATİ, ÇIKIŞ SAATİNDEN DAHA BÜYÜK BİR DEĞER OLAMAZ."
        End If
        ' Controls 15 to 28 hold the noon pairs, checked Monday to Sunday in the same order as the
        ' morning pairs 1 to 14.
        If NumericUpDown15.Value > NumericUpDown16.Value Then
            hata = "PAZARTESİ ÖĞLEN GİRİŞ SAATİ, ÇIKIŞ SAATİNDEN DAHA BÜYÜK BİR DEĞER OLAMAZ."
        End If
        If NumericUpDown17.Value > NumericUpDown18.Value Then
            hata = "SALI ÖĞLEN GİRİŞ SAATİ, ÇIKIŞ SAATİNDEN DAHA BÜYÜK BİR DEĞER OLAMAZ."
        End If
        If NumericUpDown19.Value > NumericUpDown20.Value Then
            hata = "ÇARŞAMBA ÖĞLEN GİRİŞ SAATİ, ÇIKIŞ SAATİNDEN DAHA BÜYÜK BİR DEĞER OLAMAZ."
        End If
        If NumericUpDown21.Value > NumericUpDown22.Value Then
            hata = "PERŞEMBE ÖĞLEN GİRİŞ SAATİ, ÇIKIŞ SAATİNDEN DAHA BÜYÜK BİR DEĞER OLAMAZ."
        End If
        If NumericUpDown23.Value > NumericUpDown24.Value Then
            hata = "CUMA ÖĞLEN GİRİŞ SAATİ, ÇIKIŞ SAATİNDEN DAHA BÜYÜK BİR DEĞER OLAMAZ."
        End If
        If NumericUpDown25.Value > NumericUpDown26.Value Then
            hata = "CUMARTESİ ÖĞLEN GİRİŞ SAATİ, ÇIKIŞ SAATİNDEN DAHA BÜYÜK BİR DEĞER OLAMAZ."
        End If
        If NumericUpDown27.Value > NumericUpDown28.Value Then
            hata = "PAZAR ÖĞLEN GİRİŞ SAATİ, ÇIKIŞ SAATİNDEN DAHA BÜYÜK BİR DEĞER OLAMAZ."
        End If
        ' Controls 29 to 42 hold the evening pairs. Because they are checked last, an evening
        ' error replaces any morning or noon message found earlier.
        If NumericUpDown29.Value > NumericUpDown30.Value Then
            hata = "PAZARTESİ AKŞAM GİRİŞ SAATİ, ÇIKIŞ SAATİNDEN DAHA BÜYÜK BİR DEĞER OLAMAZ."
        End If
        If NumericUpDown31.Value > NumericUpDown32.Value Then
            hata = "SALI AKŞAM GİRİŞ SAATİ, ÇIKIŞ SAATİNDEN DAHA BÜYÜK BİR DEĞER OLAMAZ."
        End If
        If NumericUpDown33.Value > NumericUpDown34.Value Then
            hata = "ÇARŞAMBA AKŞAM GİRİŞ SAATİ, ÇIKIŞ SAATİNDEN DAHA BÜYÜK BİR DEĞER OLAMAZ."
        End If
        If NumericUpDown35.Value > NumericUpDown36.Value Then
            hata = "PERŞEMBE AKŞAM GİRİŞ SAATİ, ÇIKIŞ SAATİNDEN DAHA BÜYÜK BİR DEĞER OLAMAZ."
        End If
        If NumericUpDown37.Value > NumericUpDown38.Value Then
            hata = "CUMA AKŞAM GİRİŞ SAATİ, ÇIKIŞ SAATİNDEN DAHA BÜYÜK BİR DEĞER OLAMAZ."
        End If
        If NumericUpDown39.Value > NumericUpDown40.Value Then
            hata = "CUMARTESİ AKŞAM GİRİŞ SAATİ, ÇIKIŞ SAATİNDEN DAHA BÜYÜK BİR DEĞER OLAMAZ."
        End If
        If NumericUpDown41.Value > NumericUpDown42.Value Then
            hata = "PAZAR AKŞAM GİRİŞ SAATİ, ÇIKIŞ SAATİNDEN DAHA BÜYÜK BİR DEĞER OLAMAZ."
        End If
        ' Button1_Click treats any non-empty result as a failure and tests it with Len, so success
        ' must return the empty string set at the start.
        Return hata
    End Function
End Class
