' Form4 (SABIT BILGILER): each job through the real form and data layer on a new database.
Public Class Form4Tests
    Inherits TestOrtami

    <Fact>
    Public Sub AyarlarKaydedilirVeGeriOkunur()
        ' Sets the course count, the three grouping numbers, a level and the login fields before
        ' Button3 saves them.
        Dim f = Ac(My.MyProject.Forms.Form4)
        f.NumericUpDown1.Value = 3
        f.NumericUpDown34.Value = 4
        f.NumericUpDown35.Value = 6
        f.NumericUpDown36.Value = 9
        f.ComboBox1.SelectedIndex = 3
        f.TextBox1.Text = "kullanici"
        f.TextBox2.Text = "parola"
        f.Button3.PerformClick()
        Assert.Equal({"İŞLEM BAŞARILI"}, Basliklar)
        f.Dispose()

        ' The 34, 36, 35 crossing: NumericUpDown36 is stored in max1 and NumericUpDown35 in kacar1.
        Assert.Equal({"4|9|6"}, Sorgu("SELECT secim1, max1, kacar1 FROM kurum_bilgi1"))

        ' A new default instance after disposal reads kurum_bilgi1 again and puts max1 back in
        ' NumericUpDown36 and kacar1 in NumericUpDown35.
        Dim g = Ac(My.MyProject.Forms.Form4)
        Assert.Equal(3D, g.NumericUpDown1.Value)
        Assert.Equal(4D, g.NumericUpDown34.Value)
        Assert.Equal(6D, g.NumericUpDown35.Value)
        Assert.Equal(9D, g.NumericUpDown36.Value)
        Assert.Equal(g.ComboBox1.Items(3), g.ComboBox1.SelectedItem)
        ' A level never chosen stays at "SECINIZ".
        Assert.Equal("SECINIZ", g.ComboBox2.SelectedItem)
        Assert.Equal("kullanici", g.TextBox1.Text)
        Assert.Equal("parola", g.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub DersEklenirBosVeAyniAdReddedilir()
        Dim f = Ac(My.MyProject.Forms.Form4)
        ' The padded name is trimmed before saving, so the plain FIZIK that follows counts as the
        ' same name and is refused, as is a name of spaces only.
        f.TextBox6.Text = " FIZIK "
        f.Button18.PerformClick()
        f.TextBox6.Text = "FIZIK"
        f.Button18.PerformClick()
        f.TextBox6.Text = "   "
        f.Button18.PerformClick()
        f.TextBox6.Text = "BIYOLOJI"
        f.Button18.PerformClick()

        Assert.Equal({"Islem Basarili", "UYARI", "UYARI", "Islem Basarili"}, Basliklar)
        ' Only the two accepted names reach verilen_dersler.
        Assert.Equal({"FIZIK", "BIYOLOJI"}, Sorgu("SELECT ders_adi FROM verilen_dersler"))
        ' The list is kept in name order.
        Assert.Equal("BIYOLOJI", f.Verilen_derslerDataGridView.Rows(0).Cells(0).Value)
    End Sub

    <Fact>
    Public Sub SecilenDersSilinir()
        Dim f = Ac(My.MyProject.Forms.Form4)
        For Each ad In {"A", "B", "C"}
            f.TextBox6.Text = ad
            f.Button18.PerformClick()
        Next
        ' The grid is in name order, so row 1 is B.
        f.Verilen_derslerDataGridView.CurrentCell = f.Verilen_derslerDataGridView.Rows(1).Cells(0)

        ' Cevap answers the delete confirmation: No leaves all three rows, Yes removes only the
        ' current one.
        Cevap = DialogResult.No
        f.Button5.PerformClick()
        Assert.Equal(3, Sorgu("SELECT ders_adi FROM verilen_dersler").Count)

        Cevap = DialogResult.Yes
        f.Button5.PerformClick()
        Assert.Equal({"A", "C"}, Sorgu("SELECT ders_adi FROM verilen_dersler"))
        Assert.Equal(2, f.Verilen_derslerDataGridView.Rows.Count)
    End Sub

    <Fact>
    Public Sub TumDerslerSilinir()
        Dim f = Ac(My.MyProject.Forms.Form4)
        For Each ad In {"A", "B"}
            f.TextBox6.Text = ad
            f.Button18.PerformClick()
        Next
        ' Answered Yes, Button6 empties both the table and the grid.
        Cevap = DialogResult.Yes
        f.Button6.PerformClick()
        Assert.Empty(Sorgu("SELECT ders_adi FROM verilen_dersler"))
        Assert.Equal(0, f.Verilen_derslerDataGridView.Rows.Count)
    End Sub
End Class
