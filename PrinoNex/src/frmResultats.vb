' Partial form class with public fields open to other code, private tooltip and year and month
' fields, and a Dispose that releases designer components.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmResultats
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is still disposed if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public curUser As clsUser
    Public currentSport As String
    Public currentDate As Date
    Public fichierDonnees As String

    Private tt As ToolTip
    ''' <summary>
    ''' Both stay 0 until assigned.
    ''' </summary>
    Private anneeRMResultat As Integer
    Private moisRMResultat As Integer

End Class
