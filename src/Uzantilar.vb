' The extension that Form2 calls as DataGridView1.DoubleBuffered(True): it sets the grid's
' protected DoubleBuffered property, so the grid does not flicker while it is redrawn.
Public Module Uzantilar
    <System.Runtime.CompilerServices.Extension()>
    Public Sub DoubleBuffered(ByVal grid As DataGridView, ByVal deger As Boolean)
        GetType(DataGridView).GetProperty("DoubleBuffered", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(grid, deger, Nothing)
    End Sub
End Module
