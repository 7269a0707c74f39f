''' <summary>
''' Definisce le possibili cote su cui effettuare scommesse
''' </summary>
Public Enum typeCote As Byte
    ''' <summary>
    ''' Cote a Vincente di casa
    ''' </summary>
    cote1
    ''' <summary>
    ''' Cote di Pareggio
    ''' </summary>
    coteX
    ''' <summary>
    ''' Cote a Vincente in trasferta
    ''' </summary>
    cote2
End Enum
