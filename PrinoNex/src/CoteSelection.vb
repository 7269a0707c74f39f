''' <summary>
''' Holds one selected odds line for a match entirely as text: date, time, league, match, odds type,
''' odds value, and a best odds paired with its bookmaker. Each property reads and writes its own
''' backing field directly, with no checks, so any string, Nothing included, can be stored after
''' construction.
''' </summary>
Public Class CoteSelection

    #Region "Proprietes"
    
    Private mdate As String 
    Private mheure As String 
    Private mligue As String 
    Private mmatch As String 
    ''' <summary>
    ''' Stores the name text of a typeCote value rather than the enum; the typed constructor
    ''' converts with ToString and typeCoteS exposes only the string.
    ''' </summary>
    Private mtypeCote As String 
    Private mvaleurCote As String 
    Private mbestCote As String
    Private mbestBmk As String

    Public Property DateMatch() As String 
        Set(ByVal value As String)
            mdate = value
        End Set 

         Get
             Return mdate 
         End Get 
    End Property

    Public Property HeureMatch() As String 
        Set(ByVal value As String)
            mheure = value
        End Set

        Get
            Return mheure
        End Get 
    End Property 

    Public Property Ligue() As String
        Set(ByVal value As String)
            mligue = value
        End Set

        Get
            Return mligue
        End Get 
    End Property 

    Public Property Match() As String
        Set(ByVal value As String)
            mmatch = value
        End Set

        Get
            Return mmatch
        End Get 
    End Property 

    ''' <summary>
    ''' Unlike the typed constructor, this setter accepts any text, so the value need not match a
    ''' typeCote name.
    ''' </summary>
    Public Property typeCoteS() As String
        Set(ByVal value As String)
            mtypeCote = value
        End Set

        Get
            Return mtypeCote
        End Get
    End Property

    Public Property valeurCote() As String
        Set(ByVal value As String)
            mvaleurCote = value
        End Set

        Get
            Return mvaleurCote 
        End Get
    End Property

    Public Property bestCote() As String
        Set(ByVal value As String)
            mbestCote = value
        End Set

        Get
            Return mbestCote
        End Get
    End Property

    Public Property bestBmk() As String
        Set(ByVal value As String)
            mbestBmk = value
        End Set

        Get
            Return mbestBmk
        End Get
    End Property

    #End Region

    #Region "Constructeur"

    ''' <summary>
    ''' Starts every field as String.Empty so that a selection built without arguments returns empty
    ''' text, not Nothing, from each getter.
    ''' </summary>
    Public Sub New()
        mdate = String.Empty 
        mheure = String.Empty
        mligue = String.Empty 
        mmatch = String.Empty
        mtypeCote = String.Empty
        mvaleurCote = String.Empty
        mbestCote = String.Empty
        mbestBmk = String.Empty
    End Sub

    ''' <summary>
    ''' Copies each argument into its matching field; typeCote is the only one converted, its
    ''' ToString name being kept.
    ''' </summary>
    Public Sub New(ByVal dateMatch As String, ByVal heureMatch As String, ByVal ligue As String, _
                   ByVal match As String, ByVal typeCote As typeCote, ByVal valeurCote As String, _
                   ByVal bestCote As String, ByVal bestBmk As String)
        mdate = dateMatch
        mheure = heureMatch
        mligue = ligue
        mmatch = match
        mtypeCote = typeCote.ToString
        mvaleurCote = valeurCote
        mbestCote = bestCote
        mbestBmk = bestBmk
    End Sub

    #End Region
End Class
