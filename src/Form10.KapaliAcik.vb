' Builds a string of '0' and '1' characters for one weekday key from the start and end values of a
' pair of NumericUpDown controls on the form. The function compares its argument with twenty-one
' fixed keys: seven Turkish day names, each followed by a space and one of S, Ö or A. For the
' matching key it reads that key's two controls and turns the inclusive range into a 16-character
' mask. It then places the mask in that day's 16-character block, with zeros everywhere else.
' Nothing is kept between calls, so the controls must already hold the intended ranges when it
' runs.
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared without an As clause, so the return type is Object even though every path returns a
    ''' String. Matching is exact and case-sensitive, including the dotted capital İ and the single
    ''' space before the suffix letter, so any other spelling falls through to the default.
    ''' </summary>
    Function kapaliacikbul(ByVal gunadi As String)

        ' baslangic and bitis receive Decimal control values. Under implicit conversion to
        ' Integer, a fractional value such as 2.5 rounds to the nearest even integer, 2.
        Dim baslangic, bitis, i As Integer
        Dim saat As String
        ' Result used when gunadi matches none of the keys: every position stays '1'. A matching
        ' branch replaces it entirely with a string that is '0' outside one 16-character block.
        Dim kapaliacik As String = "1111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111111"

        ' Each day name appears in three branches. The S keys read NumericUpDown1 to 14 in
        ' consecutive pairs, the Ö keys read the pairs 14 higher (15 to 28), and the A keys read
        ' the pairs 28 higher (29 to 42). The keys are distinct, so at most one branch runs per
        ' call.
        If gunadi = "PAZARTESİ S" Then
            ' The first control of each pair is the inclusive lower bound and the second is the
            ' inclusive upper bound. Both are compared against slot indexes 1 to 16.
            baslangic = NumericUpDown1.Value
            bitis = NumericUpDown2.Value
            saat = ""

            ' Position i of saat (1-based) becomes '1' exactly when baslangic <= i <= bitis. For
            ' example, baslangic 3 and bitis 5 give "0011100000000000". Bounds below 1 or above 16
            ' are effectively clipped, and a baslangic greater than bitis yields sixteen '0's.
            For i = 1 To 16 Step 1
                If i >= baslangic And i <= bitis Then
                    saat = saat & "1"
                Else
                    saat = saat & "0"

                End If
            Next
            ' The first day's block sits at offset 0, so the mask is followed only by zero
            ' padding. Each later day moves the block 16 characters further right.
            kapaliacik = saat + "000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000"
        End If

        ' Same computation using the NumericUpDown15/16 pair. The output layout is identical to
        ' the S branch, so only the source controls distinguish the S, Ö and A results for a day.
        If gunadi = "PAZARTESİ Ö" Then
            baslangic = NumericUpDown15.Value
            bitis = NumericUpDown16.Value
            saat = ""

            For i = 1 To 16 Step 1
                If i >= baslangic And i <= bitis Then
                    saat = saat & "1"
                Else
                    saat = saat & "0"

                End If
            Next
            kapaliacik = saat + "000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000"
        End If
        ' Third variant for the same day, reading NumericUpDown29/30. The block position is
        ' unchanged.
        If gunadi = "PAZARTESİ A" Then
            baslangic = NumericUpDown29.Value
            bitis = NumericUpDown30.Value
            saat = ""

            For i = 1 To 16 Step 1
                If i >= baslangic And i <= bitis Then
                    saat = saat & "1"
                Else
                    saat = saat & "0"

                End If
            Next
            kapaliacik = saat + "000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000"
        End If


        ' Second day: the mask occupies characters 17 to 32, preceded by 16 zeros and followed by
        ' 80.
        If gunadi = "SALI S" Then
            baslangic = NumericUpDown3.Value
            bitis = NumericUpDown4.Value
            saat = ""

            For i = 1 To 16 Step 1
                If i >= baslangic And i <= bitis Then
                    saat = saat & "1"
                Else
                    saat = saat & "0"

                End If
            Next
            ' Example: with NumericUpDown3 at 1 and NumericUpDown4 at 2, the result is sixteen
            ' '0's, then "11", then fourteen '0's from the mask, then the trailing zeros.
            kapaliacik = "0000000000000000" + saat + "00000000000000000000000000000000000000000000000000000000000000000000000000000000"
        End If
        If gunadi = "SALI Ö" Then
            baslangic = NumericUpDown17.Value
            bitis = NumericUpDown18.Value
            saat = ""

            For i = 1 To 16 Step 1
                If i >= baslangic And i <= bitis Then
                    saat = saat & "1"
                Else
                    saat = saat & "0"

                End If
            Next
            kapaliacik = "0000000000000000" + saat + "00000000000000000000000000000000000000000000000000000000000000000000000000000000"
        End If
        If gunadi = "SALI A" Then
            baslangic = NumericUpDown31.Value
            bitis = NumericUpDown32.Value
            saat = ""

            For i = 1 To 16 Step 1
                If i >= baslangic And i <= bitis Then
                    saat = saat & "1"
                Else
                    saat = saat & "0"

                End If
            Next
            kapaliacik = "0000000000000000" + saat + "00000000000000000000000000000000000000000000000000000000000000000000000000000000"
        End If
        ' Third day: the block covers characters 33 to 48, with 32 leading and 64 trailing zeros.
        If gunadi = "ÇARŞAMBA S" Then
            baslangic = NumericUpDown5.Value
            bitis = NumericUpDown6.Value
            saat = ""

            For i = 1 To 16 Step 1
                If i >= baslangic And i <= bitis Then
                    saat = saat & "1"
                Else
                    saat = saat & "0"

                End If
            Next
            kapaliacik = "00000000000000000000000000000000" + saat + "0000000000000000000000000000000000000000000000000000000000000000"
        End If
        If gunadi = "ÇARŞAMBA Ö" Then
            baslangic = NumericUpDown19.Value
            bitis = NumericUpDown20.Value
            saat = ""

            For i = 1 To 16 Step 1
                If i >= baslangic And i <= bitis Then
                    saat = saat & "1"
                Else
                    saat = saat & "0"

                End If
            Next
            kapaliacik = "00000000000000000000000000000000" + saat + "0000000000000000000000000000000000000000000000000000000000000000"
        End If
        If gunadi = "ÇARŞAMBA A" Then
            baslangic = NumericUpDown33.Value
            bitis = NumericUpDown34.Value
            saat = ""

            For i = 1 To 16 Step 1
                If i >= baslangic And i <= bitis Then
                    saat = saat & "1"
                Else
                    saat = saat & "0"

                End If
            Next
            kapaliacik = "00000000000000000000000000000000" + saat + "0000000000000000000000000000000000000000000000000000000000000000"
        End If
        ' Fourth day: 48 leading and 48 trailing zeros, which puts the mask in the middle of the
        ' seven blocks.
        If gunadi = "PERŞEMBE S" Then
            baslangic = NumericUpDown7.Value
            bitis = NumericUpDown8.Value
            saat = ""

            For i = 1 To 16 Step 1
                If i >= baslangic And i <= bitis Then
                    saat = saat & "1"
                Else
                    saat = saat & "0"

                End If
            Next
            kapaliacik = "000000000000000000000000000000000000000000000000" + saat + "000000000000000000000000000000000000000000000000"
        End If
        If gunadi = "PERŞEMBE Ö" Then
            baslangic = NumericUpDown21.Value
            bitis = NumericUpDown22.Value
            saat = ""

            For i = 1 To 16 Step 1
                If i >= baslangic And i <= bitis Then
                    saat = saat & "1"
                Else
                    saat = saat & "0"

                End If
            Next
            kapaliacik = "000000000000000000000000000000000000000000000000" + saat + "000000000000000000000000000000000000000000000000"
        End If
        If gunadi = "PERŞEMBE A" Then
            baslangic = NumericUpDown35.Value
            bitis = NumericUpDown36.Value
            saat = ""

            For i = 1 To 16 Step 1
                If i >= baslangic And i <= bitis Then
                    saat = saat & "1"
                Else
                    saat = saat & "0"

                End If
            Next
            kapaliacik = "000000000000000000000000000000000000000000000000" + saat + "000000000000000000000000000000000000000000000000"
        End If
        ' Fifth day: 64 leading zeros and 32 trailing.
        If gunadi = "CUMA S" Then
            baslangic = NumericUpDown9.Value
            bitis = NumericUpDown10.Value
            saat = ""

            For i = 1 To 16 Step 1
                If i >= baslangic And i <= bitis Then
                    saat = saat & "1"
                Else
                    saat = saat & "0"

                End If
            Next
            kapaliacik = "0000000000000000000000000000000000000000000000000000000000000000" + saat + "00000000000000000000000000000000"
        End If
        If gunadi = "CUMA Ö" Then
            baslangic = NumericUpDown23.Value
            bitis = NumericUpDown24.Value
            saat = ""

            For i = 1 To 16 Step 1
                If i >= baslangic And i <= bitis Then
                    saat = saat & "1"
                Else
                    saat = saat & "0"

                End If
            Next
            kapaliacik = "0000000000000000000000000000000000000000000000000000000000000000" + saat + "00000000000000000000000000000000"
        End If
        If gunadi = "CUMA A" Then
            baslangic = NumericUpDown37.Value
            bitis = NumericUpDown38.Value
            saat = ""

            For i = 1 To 16 Step 1
                If i >= baslangic And i <= bitis Then
                    saat = saat & "1"
                Else
                    saat = saat & "0"

                End If
            Next
            kapaliacik = "0000000000000000000000000000000000000000000000000000000000000000" + saat + "00000000000000000000000000000000"
        End If
        ' Sixth day: 80 leading zeros and 16 trailing.
        If gunadi = "CUMARTESİ S" Then
            baslangic = NumericUpDown11.Value
            bitis = NumericUpDown12.Value
            saat = ""

            For i = 1 To 16 Step 1
                If i >= baslangic And i <= bitis Then
                    saat = saat & "1"
                Else
                    saat = saat & "0"

                End If
            Next
            kapaliacik = "00000000000000000000000000000000000000000000000000000000000000000000000000000000" + saat + "0000000000000000"
        End If
        If gunadi = "CUMARTESİ Ö" Then
            baslangic = NumericUpDown25.Value
            bitis = NumericUpDown26.Value
            saat = ""

            For i = 1 To 16 Step 1
                If i >= baslangic And i <= bitis Then
                    saat = saat & "1"
                Else
                    saat = saat & "0"

                End If
            Next
            kapaliacik = "00000000000000000000000000000000000000000000000000000000000000000000000000000000" + saat + "0000000000000000"
        End If
        If gunadi = "CUMARTESİ A" Then
            baslangic = NumericUpDown39.Value
            bitis = NumericUpDown40.Value
            saat = ""

            For i = 1 To 16 Step 1
                If i >= baslangic And i <= bitis Then
                    saat = saat & "1"
                Else
                    saat = saat & "0"

                End If
            Next
            kapaliacik = "00000000000000000000000000000000000000000000000000000000000000000000000000000000" + saat + "0000000000000000"
        End If
        ' Seventh day: 96 leading zeros and no trailing padding, so the mask ends the string.
        If gunadi = "PAZAR S" Then
            baslangic = NumericUpDown13.Value
            bitis = NumericUpDown14.Value
            saat = ""

            For i = 1 To 16 Step 1
                If i >= baslangic And i <= bitis Then
                    saat = saat & "1"
                Else
                    saat = saat & "0"

                End If
            Next
            ' The loop bound and every padding string encode the same block width of 16. Changing
            ' one without the others would make blocks from different days overlap or give
            ' different days results of different lengths.
            kapaliacik = "000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000" + saat
        End If
        If gunadi = "PAZAR Ö" Then
            baslangic = NumericUpDown27.Value
            bitis = NumericUpDown28.Value
            saat = ""

            For i = 1 To 16 Step 1
                If i >= baslangic And i <= bitis Then
                    saat = saat & "1"
                Else
                    saat = saat & "0"

                End If
            Next
            kapaliacik = "000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000" + saat
        End If
        ' Last variant of the last day, reading NumericUpDown41/42. Its layout matches the other
        ' two branches for this day.
        If gunadi = "PAZAR A" Then
            baslangic = NumericUpDown41.Value
            bitis = NumericUpDown42.Value
            saat = ""

            For i = 1 To 16 Step 1
                If i >= baslangic And i <= bitis Then
                    saat = saat & "1"
                Else
                    saat = saat & "0"

                End If
            Next
            kapaliacik = "000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000" + saat
        End If
        ' Returns either the all-'1' default or the single matching branch's string. Every branch
        ' builds seven 16-character blocks, so each of those results is 112 characters long with
        ' at most one block containing '1's.
        Return kapaliacik


    End Function


End Class
