''' <summary>
''' Searches the student grid on Form5 for a name fragment typed into TextBox1, and moves that
''' grid's selection to the first matching row. Button1 runs the search and closes this dialog on a
''' match. Button2 closes it without searching.
''' </summary>
Public Class Form7

    ''' <summary>
    ''' Shown runs once the form is visible, so the focus call takes effect here.
    ''' </summary>
    Private Sub Form7_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown

        TextBox1.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim OgrenciIsmi As String
        Dim bulunan_ogrenci As Boolean
        bulunan_ogrenci = False
        ' An empty grid closes the dialog at once.
        If Form5.OgrencilerDataGridView.Rows.Count = 0 Then
            Call MsgBox("          Henuz Listenizde Hicbir Ogrenci Yok.", MsgBoxStyle.OkOnly, "Ogrenci Yok")
            Me.Close()
            Exit Sub
        End If
        If Len(Trim(TextBox1.Text)) = 0 Then
            Call MsgBox("          Bulmak Istediginiz Ogrenciye Ait Ad veya Soyad Bilgisini Lutfen Kutucuga Yazdiktan Sonra (BUL) Butonuna Basiniz.", MsgBoxStyle.OkOnly, "Aranacak Bilgi Yazilmamis")
            Exit Sub
        End If

        ' Both the query and each second-column cell are trimmed and put in proper case, so
        ' matching ignores letter case. For example, " ali " becomes "Ali" and matches "VELI ALI"
        ' as "Veli Ali".
        TextBox1.Text = StrConv(Trim(TextBox1.Text), VbStrConv.ProperCase)
        For i = 0 To Form5.OgrencilerDataGridView.Rows.Count - 1
            OgrenciIsmi = StrConv(Trim(CType(Form5.OgrencilerDataGridView.Rows(i).Cells(1).Value, String)), VbStrConv.ProperCase)
            If OgrenciIsmi.Contains(TextBox1.Text) Then
                ' Scrolls the row into view, then makes it current. Exit For keeps only the first
                ' match.
                Form5.OgrencilerDataGridView.FirstDisplayedScrollingRowIndex = i
                Form5.OgrencilerDataGridView.Rows(i).Cells(1).Selected = True
                Form5.OgrencilerDataGridView.CurrentCell = Form5.OgrencilerDataGridView.Rows(i).Cells(1)
                bulunan_ogrenci = True
                Exit For
            End If
        Next
        If bulunan_ogrenci = True Then
            Me.Close()
        Else
            MsgBox("          Yazdiginiz " + Trim(TextBox1.Text) + " Adi veya Soyadi Ogrenciler Arasinda Bulunamadi. (Ogrencinizin Adinda/Soyadinda Turkce Karakterler Varsa Bunlara Dikkat Edip Tekrar Arayin. Orn: Çelik yerine Celik gibi)", MsgBoxStyle.OkOnly, "Kayit Bulunamadi")
        End If
    End Sub

End Class
