' Form10 (VERILERI AKTARMA): each job through the real form and both data layers on new databases.
Public Class Form10Tests
    Inherits TestOrtami

    ''' <summary>
    ''' DeleteSetting raises ArgumentException when the win_bing section does not exist yet, so a
    ''' run that starts with no stored hours is simply let through.
    ''' </summary>
    Public Sub New()
        ' The hours are kept in the user's settings: each test starts without them.
        Try
            DeleteSetting("win_bing")
        Catch ex As ArgumentException
        End Try
    End Sub

    ''' <summary>
    ''' Seeds the three atama tables and one teacher, then shows the default Form10 instance, which
    ''' loads its grids from them; class keys such as '5~SALI S|1' carry a pipe of their own.
    ''' </summary>
    Private Function Form10Ac() As Form10
        Sorgu("INSERT INTO atama_ders_adlari VALUES ('5~MAT~1', '5~MAT~1', 3), ('5~FEN~1', '5~FEN~1', 2)")
        Sorgu("INSERT INTO atama_ogretmen_ders VALUES ('Ali Veli Can', 'MATEMATİK', '5~MAT~1', '3'), ('Ayse Kara', 'FEN', '5~FEN~1', '2')")
        Sorgu("INSERT INTO atama_sinif_ders VALUES ('5~SALI S|1', '5~MAT~1|5~FEN~1', 2), ('5~CUMA Ö|1', '5~FEN~1', 2)")
        Sorgu("INSERT INTO ogretmenler VALUES ('Ali Veli Can', 'MATEMATİK', 12)")
        Return Ac(My.MyProject.Forms.Form10)
    End Function

    ''' <summary>
    ''' Joins each row's cell values with a pipe; because some values hold a pipe too, expected rows
    ''' are compared as whole strings and never split back into cells.
    ''' </summary>
    Private Shared Function Satirlar(grid As DataGridView) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))).ToList()
    End Function

    <Fact>
    Public Sub KayitliAtamaVeSaatlerYuklenir()
        ' The stored slgrs and pzcka values come back in NumericUpDown3 and NumericUpDown42, while
        ' NumericUpDown4, with nothing stored, reads 16.
        SaveSetting("win_bing", "Module", "slgrs", "3")
        SaveSetting("win_bing", "Module", "pzcka", "12")
        Dim f = Form10Ac()
        Assert.Equal({"1|5~MAT~1|5~MAT~1|3", "2|5~FEN~1|5~FEN~1|2"}, Satirlar(f.dgvders))
        ' A teacher missing from ogretmenler may teach 20 hours.
        Assert.Equal({"1|Ali Veli Can|MATEMATİK|12|5~MAT~1|3", "2|Ayse Kara|FEN|20|5~FEN~1|2"}, Satirlar(f.dgvogretmen))
        ' In the class grid gunkisalt shortens the day, SALI S to SL-S and CUMA Ö to CM-Ö.
        Assert.Equal({"1|5~SALI S|1|5~SL-S|1|2|SALI S|5~MAT~1|5~FEN~1|5", "2|5~CUMA Ö|1|5~CM-Ö|1|2|CUMA Ö|5~FEN~1|5"}, Satirlar(f.dgvsinif))
        Assert.Equal(3D, f.NumericUpDown3.Value)
        Assert.Equal(12D, f.NumericUpDown42.Value)
        Assert.Equal(16D, f.NumericUpDown4.Value)
    End Sub

    <Fact>
    Public Sub SaatlerKaydedilirBaslangicBitistenSonraReddedilir()
        ' Start 9 after end 4 is refused with UYARI and nothing is written under crgrs; equal
        ' start and end, 9 and 9, are then accepted and saved.
        Dim f = Form10Ac()
        f.NumericUpDown5.Value = 9
        f.NumericUpDown6.Value = 4
        f.Button1.PerformClick()
        Assert.Equal("", GetSetting("win_bing", "Module", "crgrs", ""))

        f.NumericUpDown6.Value = 9
        f.NumericUpDown33.Value = 2
        f.NumericUpDown34.Value = 7
        f.Button1.PerformClick()
        Assert.Equal({"UYARI", "İşlem Başarılı"}, Basliklar)
        ' Once the form is disposed My.MyProject.Forms builds a new default instance, so the
        ' values below come from the saved settings, not from old controls.
        f.Dispose()

        Dim g = Ac(My.MyProject.Forms.Form10)
        Assert.Equal({9D, 9D, 2D, 7D}, {g.NumericUpDown5.Value, g.NumericUpDown6.Value, g.NumericUpDown33.Value, g.NumericUpDown34.Value})
    End Sub

    <Fact>
    Public Sub VerilerZamanCizelgesineAktarilir()
        Dim f = Form10Ac()
        f.NumericUpDown3.Value = 2
        f.NumericUpDown4.Value = 4
        ' Two runs still leave one copy of each row, so a second transfer replaces the peryod
        ' tables rather than adding to them.
        For i = 1 To 2
            f.Button3.PerformClick()
        Next
        Assert.Equal({"İŞLEM BAŞARILI", "İŞLEM BAŞARILI"}, Basliklar)
        Dim peryod = Function(sql As String) Sorgu(sql, "data\peryod.mdb", "peryod")
        Assert.Equal({"1|5~MAT~1|5~MAT~1|3", "2|5~FEN~1|5~FEN~1|2"}, peryod("SELECT * FROM TABLO_DERS"))
        ' Short names are the initials of each word: Ali Veli Can gives AVC and Ayse Kara gives
        ' AK.
        Assert.Equal({"1|Ali Veli Can|AVC|MATEMATİK|12", "2|Ayse Kara|AK|FEN|20"}, peryod("SELECT * FROM TABLO_OGRETMEN"))
        ' The ones fall at the 18th to 20th characters: SALI is the second 16-character day,
        ' starting after character 16, and NumericUpDown3 = 2 to NumericUpDown4 = 4 opens its
        ' hours 2 to 4.
        Assert.Equal("1|5~SALI S|1|5~SL-S|1|" & New String("0"c, 17) & "111" & New String("0"c, 92), peryod("SELECT * FROM TABLO_SINIF")(0))
        ' Class, teacher and course of each link; the odd hours end with a one-hour block.
        Assert.Equal({"1|1|1|1", "2|1|2|2", "3|2|2|2"}, peryod("SELECT * FROM TABLO_SOD"))
        ' Each block is a row whose second column is the TABLO_SOD link: link 1's 3 hours give
        ' blocks of 2 and 1, links 2 and 3 one block of 2 each.
        Assert.Equal({"1|1|0|2|-1|-1|False|False", "2|1|0|1|-1|-1|False|False", "3|2|0|2|-1|-1|False|False", "4|3|0|2|-1|-1|False|False"}, peryod("SELECT * FROM TABLO_ATAMA"))
    End Sub

    ' The rules the transfer rests on.
    <Fact>
    Public Sub AcikSaatKoduGunVeOturumaGoreKurulur()
        Dim f = Form10Ac()
        f.NumericUpDown19.Value = 3
        f.NumericUpDown20.Value = 5
        ' ÇARŞAMBA is the third day, so its segment starts after 32 characters, and
        ' NumericUpDown19 = 3 to NumericUpDown20 = 5 opens its 3rd to 5th hours; PAZAR A opens all
        ' 16 characters of the last day.
        Assert.Equal(New String("0"c, 32) & "0011100000000000" & New String("0"c, 64), f.kapaliacikbul("ÇARŞAMBA Ö"))
        Assert.Equal(New String("0"c, 96) & New String("1"c, 16), f.kapaliacikbul("PAZAR A"))
        f.NumericUpDown1.Value = 9
        f.NumericUpDown2.Value = 4
        Assert.Equal(New String("0"c, 112), f.kapaliacikbul("PAZARTESİ S"))
        ' An unknown day leaves every hour open.
        Assert.Equal(New String("1"c, 112), f.kapaliacikbul("PAZARTESI S"))
    End Sub

    <Fact>
    Public Sub DersSaatleriBloklaraBolunur()
        Dim f = Form10Ac()
        ' Of the three calls only the one for course row 3, with 7 hours, adds rows: 2, 2, 2 and
        ' 1, numbered 10 to 13 from atamaindex, which is left at 14.
        f.dgvders.Rows.Add(3, "X", "X", 7)
        f.dgvders.Rows.Add(4, "Y", "Y", 15)
        f.atamaindex = 10
        f.tablo_atama_isle("5", "3")
        f.tablo_atama_isle("6", "4")
        f.tablo_atama_isle("7", "9")
        Assert.Equal({"10|5|2", "11|5|2", "12|5|2", "13|5|1"}, Satirlar(f.tabloatamatut))
        Assert.Equal(14, f.atamaindex)
    End Sub

    <Fact>
    Public Sub GirisCikisVeGunAdlariDenetlenir()
        Dim f = Form10Ac()
        Assert.Equal("", f.giriscikiskontrol())
        f.NumericUpDown2.Value = 1
        Assert.Equal("", f.giriscikiskontrol())
        f.NumericUpDown1.Value = 5
        f.NumericUpDown41.Value = 9
        ' NumericUpDown1 = 5 now exceeds NumericUpDown2 = 1 and NumericUpDown41 = 9 exceeds
        ' NumericUpDown42 = 8, so two pairs fail.
        f.NumericUpDown42.Value = 8
        ' The last failing pair's message is the one given.
        Assert.Equal("PAZAR AKŞAM GİRİŞ SAATİ, ÇIKIŞ SAATİNDEN DAHA BÜYÜK BİR DEĞER OLAMAZ.", f.giriscikiskontrol())
        Assert.Equal("ÇR-Ö", f.gunkisalt("ÇARŞAMBA Ö"))
        ' A name gunkisalt does not know, here spelt with a dotless I, comes back unchanged.
        Assert.Equal("PAZARTESI S", f.gunkisalt("PAZARTESI S"))
    End Sub
End Class
