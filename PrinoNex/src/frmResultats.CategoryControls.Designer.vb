Partial Class frmResultats
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents lblPourcentCategorie3 As System.Windows.Forms.Label
    Friend WithEvents lblPCategorie3 As System.Windows.Forms.Label
    Friend WithEvents lblRCategorie3 As System.Windows.Forms.Label
    Friend WithEvents lblGCategorie3 As System.Windows.Forms.Label
    Friend WithEvents lblNbCategorie3 As System.Windows.Forms.Label
    Friend WithEvents lblNomCat3 As System.Windows.Forms.Label
    Friend WithEvents lblNomCat1 As System.Windows.Forms.Label
    Friend WithEvents lblNbCategorie1 As System.Windows.Forms.Label
    Friend WithEvents lblRCategorie1 As System.Windows.Forms.Label
    Friend WithEvents lblPCategorie1 As System.Windows.Forms.Label
    Friend WithEvents lblPourcentCategorie1 As System.Windows.Forms.Label
    Friend WithEvents lblPourcentCategorie2 As System.Windows.Forms.Label
    Friend WithEvents lblNomCat2 As System.Windows.Forms.Label
    Friend WithEvents lblRCategorie2 As System.Windows.Forms.Label
    Friend WithEvents lblGCategorie2 As System.Windows.Forms.Label
    Friend WithEvents lblNbCategorie2 As System.Windows.Forms.Label
    Friend WithEvents lblPCategorie2 As System.Windows.Forms.Label
    Friend WithEvents lblGCategorie1 As System.Windows.Forms.Label
    Friend WithEvents lblPourcentCat16 As System.Windows.Forms.Label
    Friend WithEvents lblPCat16 As System.Windows.Forms.Label
    Friend WithEvents lblRCat16 As System.Windows.Forms.Label
    Friend WithEvents lblGCat16 As System.Windows.Forms.Label
    Friend WithEvents lblNbCat16 As System.Windows.Forms.Label
    Friend WithEvents lblNomCat16 As System.Windows.Forms.Label
    Friend WithEvents lblPourcentCat15 As System.Windows.Forms.Label
    Friend WithEvents lblPCat15 As System.Windows.Forms.Label
    Friend WithEvents lblRCat15 As System.Windows.Forms.Label
    Friend WithEvents lblGCat15 As System.Windows.Forms.Label
    Friend WithEvents lblNbCat15 As System.Windows.Forms.Label
    Friend WithEvents lblNomCat15 As System.Windows.Forms.Label
    Friend WithEvents lblPourcentCat14 As System.Windows.Forms.Label
    Friend WithEvents lblPCat14 As System.Windows.Forms.Label
    Friend WithEvents lblRCat14 As System.Windows.Forms.Label
    Friend WithEvents lblGCat14 As System.Windows.Forms.Label
    Friend WithEvents lblNbCat14 As System.Windows.Forms.Label
    Friend WithEvents lblNomCat14 As System.Windows.Forms.Label
    Friend WithEvents lblPourcentCat13 As System.Windows.Forms.Label
    Friend WithEvents lblPCat13 As System.Windows.Forms.Label
    Friend WithEvents lblRCat13 As System.Windows.Forms.Label
    Friend WithEvents lblGCat13 As System.Windows.Forms.Label
    Friend WithEvents lblNbCat13 As System.Windows.Forms.Label
    Friend WithEvents lblNomCat13 As System.Windows.Forms.Label
    Friend WithEvents lblPourcentCat12 As System.Windows.Forms.Label
    Friend WithEvents lblPCat12 As System.Windows.Forms.Label
    Friend WithEvents lblRCat12 As System.Windows.Forms.Label
    Friend WithEvents lblGCat12 As System.Windows.Forms.Label
    Friend WithEvents lblNbCat12 As System.Windows.Forms.Label
    Friend WithEvents lblNomCat12 As System.Windows.Forms.Label
    Friend WithEvents lblPourcentCat11 As System.Windows.Forms.Label
    Friend WithEvents lblPCat11 As System.Windows.Forms.Label
    Friend WithEvents lblRCat11 As System.Windows.Forms.Label
    Friend WithEvents lblGCat11 As System.Windows.Forms.Label
    Friend WithEvents lblNbCat11 As System.Windows.Forms.Label
    Friend WithEvents lblNomCat11 As System.Windows.Forms.Label
    Friend WithEvents lblPourcentCat10 As System.Windows.Forms.Label
    Friend WithEvents lblPCat10 As System.Windows.Forms.Label
    Friend WithEvents lblRCat10 As System.Windows.Forms.Label
    Friend WithEvents lblGCat10 As System.Windows.Forms.Label
    Friend WithEvents lblNbCat10 As System.Windows.Forms.Label
    Friend WithEvents lblNomCat10 As System.Windows.Forms.Label
    Friend WithEvents lblPourcentCat9 As System.Windows.Forms.Label
    Friend WithEvents lblPCat9 As System.Windows.Forms.Label
    Friend WithEvents lblRCat9 As System.Windows.Forms.Label
    Friend WithEvents lblGCat9 As System.Windows.Forms.Label
    Friend WithEvents lblNbCat9 As System.Windows.Forms.Label
    Friend WithEvents lblNomCat9 As System.Windows.Forms.Label
    Friend WithEvents lblVert As System.Windows.Forms.Label
    Friend WithEvents lblViolet As System.Windows.Forms.Label
    Friend WithEvents lblLigue As System.Windows.Forms.Label
    Friend WithEvents lblBleu As System.Windows.Forms.Label
    Friend WithEvents lblCoupeInter As System.Windows.Forms.Label
    Friend WithEvents lblMarron As System.Windows.Forms.Label
    Friend WithEvents lblCoupeNat As System.Windows.Forms.Label
    Friend WithEvents lblAmicaux As System.Windows.Forms.Label
    Friend WithEvents lblRemarque As System.Windows.Forms.Label
    Friend WithEvents lblTypePronostic As System.Windows.Forms.Label
#End Region

End Class
