''' <summary>
''' Own double-chance odds of one match: 1X and X2 (fields 26/27, stake splits 28/29 and 30/31),
''' each with the best odds it is built from (1X: best 1 and best X; X2: best X and best 2).
''' </summary>
Public Class frmCotesDetailsDCOwn
  Inherits frmCotesDetails

  Public curUser As clsUser

  Public Overloads Sub showCotesDetails(ByVal blnRM As Boolean)
    ' The base builds the two header rows and adds the monthly offset to intDI.
    MyBase.showCotesDetails(4, blnRM)
    AddOwnBlock("Double chance 1X", 26 + intDI, New String() {arrCotesDetail(28 + intDI), arrCotesDetail(29 + intDI)}, New Integer() {7 + intDI, 9 + intDI}, New String() {"1", "X"})
    AddOwnBlock("Double chance X2", 27 + intDI, New String() {arrCotesDetail(30 + intDI), arrCotesDetail(31 + intDI)}, New Integer() {9 + intDI, 11 + intDI}, New String() {"X", "2"})
  End Sub

End Class
