' The pupils who chose no course; Form2_Load fills DataGridView3 and its Label10 opens this window.
Public Class Form9
    Inherits System.Windows.Forms.Form

    Friend DataGridView3 As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .ReadOnly = True, .RowHeadersVisible = False, .ColumnCount = 3}

    Public Sub New()
        Text = "SECIM YAPMAYAN OGRENCILER"
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(420, 300)
        DataGridView3.Columns(0).HeaderText = "ADI SOYADI"
        DataGridView3.Columns(1).HeaderText = "SINIFI"
        DataGridView3.Columns(2).HeaderText = "ACIKLAMA"
        DataGridView3.Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        Controls.Add(DataGridView3)
    End Sub
End Class
