Imports System.Data.OleDb
Imports Intel.GSTag.WinControls.StarRating
Imports system.ComponentModel

Partial Public Class Player
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Unlike the Friend fields, only code inside Player can reach this grid; other classes in the
    ''' assembly cannot read or fill it directly.
    ''' </summary>
    Private WithEvents ViewEval_EvalSummary As System.Windows.Forms.DataGridView

End Class
