' The main window: one button per work window, each opened through its default instance, as the
' forms reach each other that way.
Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets the Handles clauses below bind each button's Click without AddHandler.
    ''' </summary>
    Friend WithEvents Button4 As New Button With {.Text = "SABIT BILGILER", .Dock = DockStyle.Top, .Height = 40}
    Friend WithEvents Button5 As New Button With {.Text = "OGRENCI KAYIT ISLEMLERI", .Dock = DockStyle.Top, .Height = 40}
    Friend WithEvents Button2 As New Button With {.Text = "OGRENCI GRUPLAMA", .Dock = DockStyle.Top, .Height = 40}
    Friend WithEvents Button10 As New Button With {.Text = "VERILERI AKTARMA", .Dock = DockStyle.Top, .Height = 40}

    Public Sub New()
        Text = "DALNEFEN"
        ClientSize = New Size(300, 200)
        StartPosition = FormStartPosition.CenterScreen
        ' Docked controls are laid out from the end of the collection, so this reversed order puts
        ' Button4 at the top and Button10 at the bottom. The four 40-pixel buttons fill 160 of the
        ' 200-pixel height.
        Controls.AddRange({Button10, Button2, Button5, Button4})
    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        ' ShowDialog blocks this window until Form4 closes. A closed modal form is hidden, not
        ' disposed, so the default instance keeps its state between clicks.
        Form4.ShowDialog()
    End Sub

    Private Sub Button5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button5.Click
        Form5.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        Form2.ShowDialog()
    End Sub

    Private Sub Button10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button10.Click
        Form10.ShowDialog()
    End Sub

End Class
