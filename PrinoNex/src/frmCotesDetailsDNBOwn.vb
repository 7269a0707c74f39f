''' <summary>
''' Own draw-no-bet odds of one match: home and away (fields 18/19 and their stake splits 20/21),
''' each with the best odds it is built from (home: best 1 and best X; away: best 2 and best X).
''' </summary>
Public Class frmCotesDetailsDNBOwn
  Inherits frmCotesDetails

  Public curUser As clsUser

  Public Overloads Sub showCotesDetails(ByVal blnRM As Boolean)
    ' The base builds the two header rows and adds the monthly offset to intDI.
    MyBase.showCotesDetails(2, blnRM)
    AddOwnBlock("Domicile, X remboursé", 18 + intDI, Split(arrCotesDetail(20 + intDI), "/"), New Integer() {7 + intDI, 9 + intDI}, New String() {"1", "X"})
    AddOwnBlock("Extérieur, X remboursé", 19 + intDI, Split(arrCotesDetail(21 + intDI), "/"), New Integer() {11 + intDI, 9 + intDI}, New String() {"2", "X"})
    lblDNBOwn.Visible = True
  End Sub

End Class
