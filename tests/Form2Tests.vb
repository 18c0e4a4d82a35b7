' Form2 (OGRENCI GRUPLAMA) with Form8 and Form9: each job through the real forms and data layer
' on a new database with two grades, two days, four teachers and more pupils than a group holds.
Public Class Form2Tests
    Inherits TestOrtami

    ''' <summary>
    ''' Seeds one kurum_bilgi1 row, four teachers with hour limits, the courses each may give per
    ''' grade, eight grade-5 and four grade-6 pupils listing three courses each, and one grade-6
    ''' pupil with no choice.
    ''' </summary>
    Private Function Form2Ac() As Form2
        ' Every grade chooses 2 courses of 2 hours, in groups of at most 3.
        Sorgu("INSERT INTO kurum_bilgi1 VALUES (" & String.Join(",", Enumerable.Repeat("2", 11).Concat(Enumerable.Repeat("3", 11)).Concat(Enumerable.Repeat("2", 11))) & ", 2, 3, 2)")
        Sorgu("INSERT INTO ogretmenler VALUES ('Ahmet', 'MATEMATİK', 10), ('Deniz', 'MATEMATİK', 8), ('Elif', 'FEN', 10), ('Okan', 'RESİM', 6)")
        Sorgu("INSERT INTO ogretmen_ders VALUES ('Ahmet', '5. SINIF', 'MATEMATİK', 'MATEMATİK'), ('Ahmet', '6. SINIF', 'MATEMATİK', 'MATEMATİK'), ('Deniz', '5. SINIF', 'MATEMATİK', 'MATEMATİK'), " &
              "('Elif', '5. SINIF', 'FEN', 'FEN'), ('Elif', '6. SINIF', 'FEN', 'FEN'), ('Okan', '5. SINIF', 'RESİM', 'RESİM'), ('Okan', '6. SINIF', 'RESİM', 'RESİM')")
        For i = 1 To 8
            Sorgu("INSERT INTO ogrenciler VALUES ('Ogr5 " & i & "', '5. SINIF', 'SALI S', 'MATEMATİK~FEN~RESİM', 3, '5" & i & "')")
        Next
        For i = 1 To 4
            Sorgu("INSERT INTO ogrenciler VALUES ('Ogr6 " & i & "', '6. SINIF', 'PERŞEMBE A', 'FEN~RESİM~MATEMATİK', 3, '6" & i & "')")
        Next
        Sorgu("INSERT INTO ogrenciler VALUES ('Secimsiz', '6. SINIF', 'PERŞEMBE A', '', 0, '69')")
        Return Ac(My.MyProject.Forms.Form2)
    End Function

    Private Shared Function Yesil(f As Form2, satir As Integer, sutun As Integer) As Boolean
        ' A cell counts as assigned when its back colour equals Panel2's; an unfinished row
        ' carries Panel3's colour instead.
        Return f.DataGridView1.Rows(satir).Cells(sutun).Style.BackColor = f.Panel2.BackColor
    End Function

    ' The teacher of a new group is chosen in Form8.
    Private Sub Form8deSec(ogretmen As String)
        ' Arms the handler for the next Form8 only: the row whose column 0 is the teacher becomes
        ' current and Button18 confirms it.
        DiyalogTipi = GetType(Form8)
        Diyalog = Sub(d)
                      Dim g = CType(d, Form8)
                      Dim satir = g.DataGridView3.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(0).Value = ogretmen)
                      g.DataGridView3.CurrentCell = satir.Cells(0)
                      g.Button18.PerformClick()
                  End Sub
    End Sub

    ''' <summary>
    ''' Column 3 of DataGridView3 holds a teacher's assigned hours and column 2 the hours allowed.
    ''' </summary>
    Private Shared Function Yuk(f As Form2, ogretmen As String) As Integer
        Return f.DataGridView3.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(0).Value = ogretmen).Cells(3).Value
    End Function

    ''' <summary>
    ''' Each group as its column 0 key, its column 1 fill such as 1/3, and its column 3 teacher.
    ''' </summary>
    Private Shared Function Gruplar(f As Form2) As List(Of String)
        Return f.DataGridView2.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value & " " & r.Cells(1).Value & " " & r.Cells(3).Value)).ToList()
    End Function

    <Fact>
    Public Sub YuklenirVeSecimsizlerForm9daGosterilir()
        Dim f = Form2Ac()
        ' Twelve rows for thirteen pupils: the pupil with no choice stays out of DataGridView1 and
        ' is listed by Form9 instead.
        Assert.Equal(12, f.DataGridView1.Rows.Count)
        Assert.Equal("0/2", f.DataGridView1.Rows(0).Cells(4).Value)
        Assert.Equal(f.Panel3.BackColor, f.DataGridView1.Rows(0).Cells(0).Style.BackColor)
        Assert.Equal(4, f.DataGridView3.Rows.Count)
        Dim secimsizler As List(Of String) = Nothing
        DiyalogTipi = GetType(Form9)
        Diyalog = Sub(d)
                      secimsizler = CType(d, Form9).DataGridView3.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value & "|" & r.Cells(1).Value)).ToList()
                      d.Close()
                  End Sub
        ' Clicking Label10 opens Form9 modally; the action reads its list and closes it so that
        ' the click can return.
        Olay(f.Label10, "OnClick", EventArgs.Empty)
        Assert.Equal({"Secimsiz|6. SINIF"}, secimsizler)
    End Sub

    <Fact>
    Public Sub DersElleAtanirVeKaldirilir()
        Dim f = Form2Ac()
        Form8deSec("Deniz")
        ' Double-clicking column 5 of pupil row 0 opens Form8 and forms a group with Deniz, whose
        ' load rises by the course's 2 hours.
        CiftTikla(f.DataGridView1, 0, 5)
        Assert.True(Yesil(f, 0, 5))
        Assert.Equal("1/2", f.DataGridView1.Rows(0).Cells(4).Value)
        Assert.Equal({"5~SALI S~MATEMATİK|1 1/3 Deniz"}, Gruplar(f))
        Assert.Equal(2, Yuk(f, "Deniz"))

        Form8deSec("Elif")
        CiftTikla(f.DataGridView1, 0, 6)
        ' With both chosen courses assigned, the row's first cell turns green.
        Assert.True(Yesil(f, 0, 0))
        ' At the limit, a third course is refused.
        CiftTikla(f.DataGridView1, 0, 7)
        ' The refused third course shows exactly one message box.
        Assert.Equal(1, Basliklar.Count)
        Assert.False(Yesil(f, 0, 7))

        ' A second double-click unassigns; the emptied group goes and so do its hours.
        CiftTikla(f.DataGridView1, 0, 5)
        Assert.False(Yesil(f, 0, 5))
        Assert.False(Yesil(f, 0, 0))
        Assert.Equal("1/2", f.DataGridView1.Rows(0).Cells(4).Value)
        Assert.Equal({"5~SALI S~FEN|1 1/3 Elif"}, Gruplar(f))
        ' Deniz's load falls from 2 back to 0.
        Assert.Equal(0, Yuk(f, "Deniz"))
    End Sub

    <Fact>
    Public Sub OtomatikAtamaGruplariVeSiniflariKurar()
        Dim f = Form2Ac()
        ' Button2 assigns every pupil at once; grade-5 MATEMATİK groups go to Ahmet, Deniz and
        ' Ahmet again, as Ahmet is taken with both at 0 and again with both at 2.
        f.Button2.PerformClick()
        For Each satir As DataGridViewRow In f.DataGridView1.Rows
            Assert.Equal("2/2", satir.Cells(4).Value)
            Assert.True(Yesil(f, satir.Index, 0))
        Next
        ' A full group opens the next one: 8 pupils of grade 5 take MATEMATİK in groups of 3.
        Assert.Equal({"5~SALI S~MATEMATİK|1 3/3 Ahmet", "5~SALI S~MATEMATİK|2 3/3 Deniz", "5~SALI S~MATEMATİK|3 2/3 Ahmet"},
                     Gruplar(f).Where(Function(g) g.StartsWith("5~SALI S~MATEMATİK")))
        ' No teacher goes past the hours allowed.
        For Each satir As DataGridViewRow In f.DataGridView3.Rows
            Assert.True(CInt(satir.Cells(3).Value) <= CInt(satir.Cells(2).Value))
        Next
        ' Elif ends exactly at her limit of 10 hours.
        Assert.Equal(10, Yuk(f, "Elif"))
        ' Classes of at most 3 pupils per grade and day, each with its numbered course codes.
        Assert.Equal(12, f.sinifatamatut.Rows.Count)
        Assert.Equal({"5~SALI S|1", "5~SALI S|2", "5~SALI S|3", "5~SALI S|4", "6~PERŞEMBE A|1", "6~PERŞEMBE A|2"},
                     f.sinifdersatamatut.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value))
        ' Row 4 is grade 6's first class, its course codes joined by a pipe.
        Assert.Equal("6~FEN~1|6~RESİM~1", f.sinifdersatamatut.Rows(4).Cells(1).Value)
    End Sub

    <Fact>
    Public Sub AtamayaDevamEksikleriTamamlar()
        Dim f = Form2Ac()
        f.Button2.PerformClick()
        Dim grupSayisi = Gruplar(f).Count
        ' Unassigning column 5 of row 1 leaves that pupil one course short.
        CiftTikla(f.DataGridView1, 1, 5)
        Assert.False(Yesil(f, 1, 0))
        ' Button1 fills the missing course, and the group count equals the automatic run's, so no
        ' group is added for it.
        f.Button1.PerformClick()
        Assert.True(Yesil(f, 1, 0))
        Assert.Equal("2/2", f.DataGridView1.Rows(1).Cells(4).Value)
        Assert.Equal(grupSayisi, Gruplar(f).Count)
    End Sub

    <Fact>
    Public Sub AtamaKaydedilirVeGeriYuklenir()
        Dim f = Form2Ac()
        f.Button2.PerformClick()
        Dim onceki = Gruplar(f)
        ' Button3 saves; atamalar keeps each pupil's chosen courses joined by ~ with their count,
        ' atama_ogrenci_sinif one row per grouped pupil and atama_sinif_ders one per class.
        f.Button3.PerformClick()
        Assert.Equal({"İŞLEM BAŞARILI"}, Basliklar)
        Assert.Equal("Ogr5 2|5. SINIF|MATEMATİK~FEN|2", Sorgu("SELECT * FROM atamalar")(1))
        Assert.Equal(12, Sorgu("SELECT * FROM atama_ogrenci_sinif").Count)
        Assert.Equal(6, Sorgu("SELECT * FROM atama_sinif_ders").Count)
        Assert.Equal(f.dersadlari.Rows.Count, Sorgu("SELECT * FROM atama_ders_adlari").Count)
        Assert.Contains("Elif|FEN|5~FEN~1|6~FEN~1|2|2", Sorgu("SELECT * FROM atama_ogretmen_ders"))
        Dim siniflar = SinifTablolari()
        ' After disposal My.MyProject.Forms makes a new Form2, which rebuilds groups, colours and
        ' loads from the saved tables.
        f.Dispose()

        Dim g = Ac(My.MyProject.Forms.Form2)
        Assert.Equal(onceki, Gruplar(g))
        Assert.Equal("2/2", g.DataGridView1.Rows(0).Cells(4).Value)
        Assert.True(Yesil(g, 0, 0))
        Assert.True(Yesil(g, 1, 5))
        Assert.Equal(10, Yuk(g, "Elif"))
        ' Saved again with no change, the class assignment stays as it was.
        g.Button3.PerformClick()
        Assert.Equal(siniflar, SinifTablolari())
    End Sub

    Private Function SinifTablolari() As List(Of String)
        ' Each row is prefixed with its table name so that rows of different tables cannot match
        ' each other when the lists are compared.
        Return {"atama_ogrenci_sinif", "atama_sinif_ders", "atama_ogretmen_ders", "atama_ders_adlari"}.SelectMany(Function(t) Sorgu("SELECT '" & t & "', * FROM " & t)).ToList()
    End Function

    ' The rules the assignment rests on.
    <Fact>
    Public Sub EnUygunOgretmenSaatSiniriniAsmaz()
        Dim f = Form2Ac()
        ' The private field bakilansecim is set to 5 by reflection before the search.
        Dim bakilansecim = GetType(Form2).GetField("bakilansecim", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        bakilansecim.SetValue(f, 5)
        ' The least loaded of the teachers who still have room.
        Assert.Equal("Ahmet~MATEMATİK~MATEMATİK", f.enuygunogretmenbul(0))
        ' With 9 of Ahmet's 10 hours taken only 1 is left, under a 2-hour group, so Deniz is
        ' chosen; with Deniz at 7 of 8 neither has room.
        f.DataGridView3.Rows(0).Cells(3).Value = 9
        Assert.Equal("Deniz~MATEMATİK~MATEMATİK", f.enuygunogretmenbul(0))
        f.DataGridView3.Rows(1).Cells(3).Value = 7
        Assert.Equal("YOK", f.enuygunogretmenbul(0))
    End Sub

    <Fact>
    Public Sub DersKodlariNumaralanir()
        Dim f = Form2Ac()
        f.ogretmenatamatut.Rows.Add("Ahmet", "MATEMATİK", "5~MATEMATİK~1|6~MATEMATİK~1", "2|2")
        ' The code in Ahmet's row counts 1 for another teacher's key, 0 for Ahmet's own key, and a
        ' code no row holds counts 0.
        Assert.Equal(1, f.derssay("5~MATEMATİK~1", "DenizMATEMATİK"))
        Assert.Equal(0, f.derssay("5~MATEMATİK~1", "AhmetMATEMATİK"))
        Assert.Equal(0, f.derssay("5~MATEMATİK~2", "DenizMATEMATİK"))

        f.sinifdersicin.Rows.Add("5~MATEMATİK", "5~MATEMATİK~2", 4, "0")
        f.sinifdersicin.Rows.Add("5~MATEMATİK", "5~MATEMATİK~1", 10, "0")
        f.kuyrugu1ler.Rows.Add("5~FEN", "5~FEN~1", 10)
        ' Rows are tried in order: the 4-hour ~2 row takes the first request of 3, the second goes
        ' to ~1, whose column 3 then reads 3.
        Assert.Equal("5~MATEMATİK~2", f.uygundersibul("5~MATEMATİK", 3))
        Assert.Equal("5~MATEMATİK~1", f.uygundersibul("5~MATEMATİK", 3))
        Assert.Equal(3, CInt(f.sinifdersicin.Rows(1).Cells(3).Value))
        ' A key held only in kuyrugu1ler is answered from there.
        Assert.Equal("5~FEN~1", f.uygundersibul("5~FEN", 2))
        ' A request of 8 finds no row with room, since ~1 now holds 10 and 3, so the answer is
        ' empty, as for a key neither table holds.
        Assert.Equal("", f.uygundersibul("5~MATEMATİK", 8))
        Assert.Equal("", f.uygundersibul("5~RESİM", 2))
    End Sub
End Class
