' Loads four tables of one typed dataset into the form's grids. It then copies the first row of
' kurum_bilgi1, seviyeler and Mebbis into 36 numeric boxes, 12 level combo boxes and two text
' boxes. Button3 writes those controls back by calling tumunusil on each of the three adapters and
' then inserting one row built from the controls, so load and save must keep the same
' control-to-column pairing. The verilen_dersler list is edited on its own by Button18, Button5
' and Button6. Each calls its adapter and refills the table, and all but Button6 then re-sort the
' grid by its first column.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The rest of Load reads its values through the grids, not straight from the tables, so
        ' these fills have to run before any Rows(0) access below.
        Me.MebbisTableAdapter.Fill(Me.Bilsem_dataDataSet1.Mebbis)
        Me.SeviyelerTableAdapter.Fill(Me.Bilsem_dataDataSet1.seviyeler)
        Me.Kurum_bilgi1TableAdapter.Fill(Me.Bilsem_dataDataSet1.kurum_bilgi1)
        Me.Verilen_derslerTableAdapter.Fill(Me.Bilsem_dataDataSet1.verilen_dersler)

        ' Sorting by the first column ascending gives the course list its order. The add and
        ' single-delete handlers repeat this after each refill to keep that order.
        Verilen_derslerDataGridView.Sort(Verilen_derslerDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        ' A level box that was never chosen shows its first item, "SECINIZ", and is saved as that.
        For Each kutu As ComboBox In {ComboBox1, ComboBox2, ComboBox3, ComboBox4, ComboBox5, ComboBox6, ComboBox7, ComboBox8, ComboBox9, ComboBox10, ComboBox11, ComboBox12}
            kutu.SelectedIndex = 0
        Next


        ' Every field below, including the level boxes and the Mebbis text boxes, is set only when
        ' kurum_bilgi1 has at least one row. Otherwise the numeric boxes keep their initial values
        ' and the combo boxes stay at index 0.
        If Kurum_bilgi1DataGridView.Rows.Count > 0 Then
            ' Each cell value is converted to Decimal on assignment. A value outside the box's
            ' Minimum to Maximum range makes the Value setter throw ArgumentOutOfRangeException,
            ' which ends Load at that point. Cell n goes to NumericUpDown n+1; for example,
            ' Cells(0) goes to NumericUpDown1.
            NumericUpDown1.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(0).Value
            NumericUpDown2.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(1).Value
            NumericUpDown3.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(2).Value
            NumericUpDown4.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(3).Value
            NumericUpDown5.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(4).Value
            NumericUpDown6.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(5).Value
            NumericUpDown7.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(6).Value
            NumericUpDown8.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(7).Value
            NumericUpDown9.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(8).Value
            NumericUpDown10.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(9).Value
            NumericUpDown11.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(10).Value
            NumericUpDown12.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(11).Value
            NumericUpDown13.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(12).Value
            NumericUpDown14.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(13).Value
            NumericUpDown15.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(14).Value
            NumericUpDown16.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(15).Value

            NumericUpDown17.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(16).Value
            NumericUpDown18.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(17).Value
            NumericUpDown19.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(18).Value
            NumericUpDown20.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(19).Value
            NumericUpDown21.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(20).Value
            NumericUpDown22.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(21).Value
            NumericUpDown23.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(22).Value
            NumericUpDown24.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(23).Value
            NumericUpDown25.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(24).Value
            NumericUpDown26.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(25).Value
            NumericUpDown27.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(26).Value
            NumericUpDown28.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(27).Value
            NumericUpDown29.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(28).Value
            NumericUpDown30.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(29).Value
            NumericUpDown31.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(30).Value
            NumericUpDown32.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(31).Value
            NumericUpDown33.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(32).Value
            NumericUpDown34.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(33).Value
            ' The last two are crossed: NumericUpDown35 reads Cells(35) and NumericUpDown36 reads
            ' Cells(34). Button3 passes NumericUpDown36 before NumericUpDown35 to Insert. If
            ' Insert takes its arguments in column order, each box returns to the column it was
            ' loaded from. Change both places together, or the two values trade columns on every
            ' save.
            NumericUpDown35.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(35).Value
            NumericUpDown36.Value = Kurum_bilgi1DataGridView.Rows(0).Cells(34).Value

            ' The stored text selects the item equal to it. If nothing matches, the selection is
            ' left as it was. The same rule applies to the twelve loops below.
            For Each cmb As Object In ComboBox1.Items
                ' The loop does not stop at a match, so if two items had the same text, the later
                ' one would end up selected. Cell n of the single seviyeler row feeds ComboBox
                ' n+1.
                If cmb.ToString = SeviyelerDataGridView.Rows(0).Cells(0).Value Then
                    ComboBox1.SelectedItem = cmb
                End If
            Next

            For Each cmb As Object In ComboBox2.Items
                If cmb.ToString = SeviyelerDataGridView.Rows(0).Cells(1).Value Then
                    ComboBox2.SelectedItem = cmb
                End If
            Next

            For Each cmb As Object In ComboBox3.Items
                If cmb.ToString = SeviyelerDataGridView.Rows(0).Cells(2).Value Then
                    ComboBox3.SelectedItem = cmb
                End If
            Next

            For Each cmb As Object In ComboBox4.Items
                If cmb.ToString = SeviyelerDataGridView.Rows(0).Cells(3).Value Then
                    ComboBox4.SelectedItem = cmb
                End If
            Next

            For Each cmb As Object In ComboBox5.Items
                If cmb.ToString = SeviyelerDataGridView.Rows(0).Cells(4).Value Then
                    ComboBox5.SelectedItem = cmb
                End If
            Next

            For Each cmb As Object In ComboBox6.Items
                If cmb.ToString = SeviyelerDataGridView.Rows(0).Cells(5).Value Then
                    ComboBox6.SelectedItem = cmb
                End If
            Next

            For Each cmb As Object In ComboBox7.Items
                If cmb.ToString = SeviyelerDataGridView.Rows(0).Cells(6).Value Then
                    ComboBox7.SelectedItem = cmb
                End If
            Next

            For Each cmb As Object In ComboBox8.Items
                If cmb.ToString = SeviyelerDataGridView.Rows(0).Cells(7).Value Then
                    ComboBox8.SelectedItem = cmb
                End If
            Next

            For Each cmb As Object In ComboBox9.Items
                If cmb.ToString = SeviyelerDataGridView.Rows(0).Cells(8).Value Then
                    ComboBox9.SelectedItem = cmb
                End If
            Next

            For Each cmb As Object In ComboBox10.Items
                If cmb.ToString = SeviyelerDataGridView.Rows(0).Cells(9).Value Then
                    ComboBox10.SelectedItem = cmb
                End If
            Next

            For Each cmb As Object In ComboBox11.Items
                If cmb.ToString = SeviyelerDataGridView.Rows(0).Cells(10).Value Then
                    ComboBox11.SelectedItem = cmb
                End If
            Next

            For Each cmb As Object In ComboBox12.Items
                If cmb.ToString = SeviyelerDataGridView.Rows(0).Cells(11).Value Then
                    ComboBox12.SelectedItem = cmb
                End If
            Next

            ' Cleared first so that, with no Mebbis row, the two boxes end up empty instead of
            ' keeping earlier text.
            TextBox1.Text = ""
            TextBox2.Text = ""

            ' Cell 0 goes to TextBox1 and cell 1 to TextBox2, the same order in which Button3
            ' passes them to MebbisTableAdapter.Insert.
            If MebbisDataGridView.Rows.Count > 0 Then
                TextBox1.Text = MebbisDataGridView.Rows(0).Cells(0).Value
                TextBox2.Text = MebbisDataGridView.Rows(0).Cells(1).Value
            End If

        End If

    End Sub
    ''' <summary>
    ''' Saves the three settings tables in a fixed order: kurum_bilgi1, then seviyeler, then Mebbis.
    ''' Each one gets tumunusil followed by a single Insert. An exception in a later step leaves the
    ''' earlier tables already written and skips the success message.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click


        Kurum_bilgi1TableAdapter.tumunusil()
        ' Convert.ToInt32 on a Decimal rounds half to even, so a box holding 2.5 is stored as 2
        ' and one holding 3.5 as 4; whole numbers pass through unchanged. Arguments run
        ' NumericUpDown1 to 34, then 36, then 35.
        Kurum_bilgi1TableAdapter.Insert(Convert.ToInt32(NumericUpDown1.Value),
                                    Convert.ToInt32(NumericUpDown2.Value),
                                    Convert.ToInt32(NumericUpDown3.Value),
                                    Convert.ToInt32(NumericUpDown4.Value),
                                    Convert.ToInt32(NumericUpDown5.Value),
                                    Convert.ToInt32(NumericUpDown6.Value),
                                    Convert.ToInt32(NumericUpDown7.Value),
                                    Convert.ToInt32(NumericUpDown8.Value),
                                    Convert.ToInt32(NumericUpDown9.Value),
                                    Convert.ToInt32(NumericUpDown10.Value),
                                    Convert.ToInt32(NumericUpDown11.Value),
                                    Convert.ToInt32(NumericUpDown12.Value),
                                    Convert.ToInt32(NumericUpDown13.Value),
                                    Convert.ToInt32(NumericUpDown14.Value),
                                    Convert.ToInt32(NumericUpDown15.Value),
                                    Convert.ToInt32(NumericUpDown16.Value),
                                    Convert.ToInt32(NumericUpDown17.Value),
                                    Convert.ToInt32(NumericUpDown18.Value),
                                    Convert.ToInt32(NumericUpDown19.Value),
                                    Convert.ToInt32(NumericUpDown20.Value),
                                    Convert.ToInt32(NumericUpDown21.Value),
                                    Convert.ToInt32(NumericUpDown22.Value),
                                    Convert.ToInt32(NumericUpDown23.Value),
                                    Convert.ToInt32(NumericUpDown24.Value),
                                    Convert.ToInt32(NumericUpDown25.Value),
                                    Convert.ToInt32(NumericUpDown26.Value),
                                    Convert.ToInt32(NumericUpDown27.Value),
                                    Convert.ToInt32(NumericUpDown28.Value),
                                    Convert.ToInt32(NumericUpDown29.Value),
                                    Convert.ToInt32(NumericUpDown30.Value),
                                    Convert.ToInt32(NumericUpDown31.Value),
                                    Convert.ToInt32(NumericUpDown32.Value),
                                    Convert.ToInt32(NumericUpDown33.Value),
                                    Convert.ToInt32(NumericUpDown34.Value),
                                    Convert.ToInt32(NumericUpDown36.Value),
                                    Convert.ToInt32(NumericUpDown35.Value)
                                    )

        SeviyelerTableAdapter.tumunusil()
        ' The typed Text is saved, not the SelectedItem, so any text typed into an editable box is
        ' stored as is. On load it is matched back by equal text.
        SeviyelerTableAdapter.Insert(ComboBox1.Text,
                                     ComboBox2.Text,
                                     ComboBox3.Text,
                                     ComboBox4.Text,
                                     ComboBox5.Text,
                                     ComboBox6.Text,
                                     ComboBox7.Text,
                                     ComboBox8.Text,
                                     ComboBox9.Text,
                                     ComboBox10.Text,
                                     ComboBox11.Text,
                                     ComboBox12.Text)


        ' TextBox1 and TextBox2 are stored exactly as typed, with no trimming or empty check.
        MebbisTableAdapter.tumunusil()
        MebbisTableAdapter.Insert(TextBox1.Text, TextBox2.Text)

        ' Reached only when every adapter call above returned without throwing.
        MsgBox("VERİLERİNİZ BAŞARIYLA KAYDEDİLDİ", MsgBoxStyle.OkOnly, "İŞLEM BAŞARILI")
    End Sub

    ''' <summary>
    ''' Adds one course name to verilen_dersler after rejecting blank input and any name already
    ''' shown in the grid.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click

        ' Trim removes leading and trailing spaces, so input made only of spaces counts as empty.
        If Len(Trim(TextBox6.Text)) = 0 Then
            MsgBox("          Ders Adini Yazmamissiniz. Lutfen Yukaridaki Kutucuga Yeni Eklemek Istediginiz Dersin Adini Yaziniz.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        If Verilen_derslerDataGridView.Rows.Count > 0 Then
            For i As Integer = 0 To Verilen_derslerDataGridView.Rows.Count - 1

                ' The grid's first cell is compared with the trimmed text, which is also what
                ' Insert stores. For example, typing "  Math " is compared as "Math", so an
                ' existing "Math" row stops the add.
                If Verilen_derslerDataGridView.Rows(i).Cells(0).Value = Trim(TextBox6.Text) Then

                    MsgBox("          " & TextBox6.Text & " Adli Ders Sistemde Zaten Kayitlidir.", MsgBoxStyle.OkOnly, "UYARI")
                    Exit Sub
                End If
            Next
        End If

        ' Storing the trimmed name keeps stored values consistent with the duplicate check above.
        ' The refill and re-sort that follow make the new name appear in order in the grid.
        Verilen_derslerTableAdapter.Insert(Trim(TextBox6.Text))
        Verilen_derslerTableAdapter.Fill(Bilsem_dataDataSet1.verilen_dersler)
        Verilen_derslerDataGridView.Sort(Verilen_derslerDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

        ' The message shows the untrimmed box text. The box is cleared afterwards so the next
        ' entry starts empty.
        MsgBox("          " & TextBox6.Text & " Adli Ders Sisteme Basariyla Eklendi.", MsgBoxStyle.OkOnly, "Islem Basarili")
        TextBox6.Text = ""
    End Sub

    ''' <summary>
    ''' Deletes the course in the grid's current row after a Yes/No confirmation, passing its first
    ''' cell value to dersegoresil.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' With no rows there is no current row to read, so the handler returns without a message.
        If Verilen_derslerDataGridView.Rows.Count = 0 Then Exit Sub

        ' Declining leaves the table untouched.
        If MsgBox("          " & Verilen_derslerDataGridView.CurrentRow.Cells(0).Value & " Ders Adiniz Kalici Olarak Silinecektir. Devam Edip Silme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "SILME ONAYI") = vbNo Then Exit Sub
        ' The same CurrentRow value shown in the prompt is passed here. The refill and sort that
        ' follow bring the grid back in step with the table.
        Verilen_derslerTableAdapter.dersegoresil(Verilen_derslerDataGridView.CurrentRow.Cells(0).Value)
        Verilen_derslerTableAdapter.Fill(Bilsem_dataDataSet1.verilen_dersler)
        Verilen_derslerDataGridView.Sort(Verilen_derslerDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        MsgBox("          Ders Adiniz Sistemden Basariyla Silindi.", MsgBoxStyle.OkOnly, "Islem Basarili")
    End Sub

    ''' <summary>
    ''' Calls tumunusil on the course adapter after confirmation and then refills the table; unlike
    ''' the other two list handlers, it does not re-sort the grid.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' An empty grid returns without asking for confirmation.
        If Verilen_derslerDataGridView.Rows.Count = 0 Then Exit Sub

        If MsgBox("          Sisteme Kayitli Tum Ders Adlari Kalici Olarak Silinecektir. Devam Edip Silme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "SILME ONAYI") = vbNo Then Exit Sub
        Verilen_derslerTableAdapter.tumunusil()
        Verilen_derslerTableAdapter.Fill(Bilsem_dataDataSet1.verilen_dersler)
        MsgBox("          Tum Ders Adlariniz Sistemden Basariyla Silindi.", MsgBoxStyle.OkOnly, "Islem Basarili")


    End Sub

End Class
