Imports System.Resources

Public Class clsLanguage

    ' Variables
    Private mlocRM As ResourceManager

    ''' <summary>
    ''' GetString looks msg up for the current UI culture and returns Nothing when no resource has
    ''' that name.
    ''' </summary>
    Public Function Translate(msg As String) As String
        Return mlocRM.GetString(msg)
    End Function

    ''' <summary>
    ''' After Dispose, Translate throws NullReferenceException.
    ''' </summary>
    Public Sub Dispose()
        mlocRM = Nothing
    End Sub

    Public Sub New()
        mlocRM = New ResourceManager(My.Application.Info.AssemblyName + ".msg", GetType(frmMain).Assembly)
    End Sub
End Class
