' Declares a Windows Forms form class, marked as designer-generated, holding three DataGridView
' controls and their text columns as fields, plus two colours, three integers and a flag kept as
' form-level state.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend exposes these controls to other code in the same assembly, and WithEvents lets
    ''' Handles clauses attach to their events.
    ''' </summary>
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents duzeytut As System.Windows.Forms.DataGridView
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sinifdersicin As System.Windows.Forms.DataGridView
    Friend WithEvents kuyrugu1ler As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn89 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn90 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn92 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn87 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Colour fields start as Color.Empty until code assigns them.
    ''' </summary>
    Dim Renk_Kirmizi As Color
    Dim Renk_Yesil As Color

    ''' <summary>
    ''' All three variables share the one As Integer and start at zero.
    ''' </summary>
    Dim secimbasi, secimsonu, bakilansecim As Integer
    ''' <summary>
    ''' Starts as False for each new form instance.
    ''' </summary>
    Dim islemyapildimi As Boolean

End Class
