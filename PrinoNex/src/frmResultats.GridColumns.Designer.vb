Partial Class frmResultats
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnStatistiques As System.Windows.Forms.Button
    Friend WithEvents colSport As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colJour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colHeure As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colLigue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colMatch As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCote As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPronostic As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colScore As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colResultat As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
