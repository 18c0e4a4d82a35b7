''' <summary>
''' Shows a copy of Form2's teacher grid, lets the user pick a row, and passes that row with this
''' form's field values to Form2.ogretmenhdsisle before closing.
''' </summary>
Public Class Form8

    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DataGridView3.Rows.Clear()

        ' Copies only the first four cells of each row, so this grid mirrors Form2 as it was when
        ' this form loaded.
        For x = 0 To Form2.DataGridView3.Rows.Count - 1
            DataGridView3.Rows.Add(Form2.DataGridView3.Rows(x).Cells(0).Value, Form2.DataGridView3.Rows(x).Cells(1).Value, Form2.DataGridView3.Rows(x).Cells(2).Value, Form2.DataGridView3.Rows(x).Cells(3).Value)
        Next

    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click

        Dim ogretmen As String
        ogretmen = Trim(DataGridView3.CurrentRow.Cells(0).Value)
        Dim brans As String
        brans = Trim(DataGridView3.CurrentRow.Cells(1).Value)
        Dim hds As Integer
        hds = CInt(Label11.Text)

        ' CInt and CChar throw on text they cannot convert, and then the form stays open.
        Form2.ogretmenhdsisle(ogretmen, brans, hds, CInt(satirno.Text), CChar(grupsayisiguncelle.Text), CInt(yenigrupsayisi.Text), bakilacakgrup.Text)

        Me.Close()

    End Sub

End Class
