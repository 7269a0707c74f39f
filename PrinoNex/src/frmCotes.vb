' Holds the designer-side declarations of a Windows form: the columns of a grid, laid out as
' image-and-text column pairs split by separator columns, plus public user and language objects
' and private state for a date, a list, a file name, a year and month, and a hashtable. The
' Dispose override releases the component container before the base form cleans up.
Imports PrinoNex.FonctionsUtiles
Imports System.Threading
Imports System.Drawing.Drawing2D
Imports System.Math

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmCotes
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Each data column in the pairs below follows its own image column, and separator text columns
    ''' divide the groups.
    ''' </summary>
    Friend WithEvents imgU As DataGridViewImageColumn
    Friend WithEvents colU As DataGridViewTextBoxColumn
    Friend WithEvents colSepHA As DataGridViewTextBoxColumn
    Friend WithEvents imgHAm As DataGridViewImageColumn
    Friend WithEvents colHAm As DataGridViewTextBoxColumn
    Friend WithEvents imgHAp As DataGridViewImageColumn
    Friend WithEvents colHAp As DataGridViewTextBoxColumn
    Friend WithEvents colSepDNB As DataGridViewTextBoxColumn
    Friend WithEvents imgDNBDom As DataGridViewImageColumn
    Friend WithEvents colDNBDom As DataGridViewTextBoxColumn
    Friend WithEvents imgDNBExt As DataGridViewImageColumn
    Friend WithEvents colDNBExt As DataGridViewTextBoxColumn
    Friend WithEvents colSepDC As DataGridViewTextBoxColumn
    Friend WithEvents imgDC1X As DataGridViewImageColumn
    Friend WithEvents colDC1X As DataGridViewTextBoxColumn
    Friend WithEvents imgDCX2 As DataGridViewImageColumn
    Friend WithEvents colDCX2 As DataGridViewTextBoxColumn
    Friend WithEvents colSepDNBO As DataGridViewTextBoxColumn
    Friend WithEvents imgDNBODom As DataGridViewImageColumn
    Friend WithEvents colDNBODom As DataGridViewTextBoxColumn
    Friend WithEvents imgDNBOExt As DataGridViewImageColumn
    Friend WithEvents colDNBOExt As DataGridViewTextBoxColumn
    Friend WithEvents colSepDCO As DataGridViewTextBoxColumn
    Friend WithEvents imgDCO1X As DataGridViewImageColumn
    Friend WithEvents colDCO1X As DataGridViewTextBoxColumn
    Friend WithEvents imgDCOX2 As DataGridViewImageColumn
    Friend WithEvents colDCOX2 As DataGridViewTextBoxColumn
    Friend WithEvents col1 As DataGridViewTextBoxColumn
    Friend WithEvents colAverage As DataGridViewTextBoxColumn
    Friend WithEvents colBest As DataGridViewTextBoxColumn
    Friend WithEvents colAveHA As DataGridViewTextBoxColumn
    Friend WithEvents colOU As DataGridViewTextBoxColumn
    Friend WithEvents colHA As DataGridViewTextBoxColumn
    Friend WithEvents colDNBBooks As DataGridViewTextBoxColumn
    Friend WithEvents colDC As DataGridViewTextBoxColumn
    Friend WithEvents colDNBOwn As DataGridViewTextBoxColumn
    Friend WithEvents colDCOwn As DataGridViewTextBoxColumn
    Friend WithEvents lbl5 As Label

    ''' <summary>
    ''' Public fields that callers outside the form can assign; they hold Nothing until assigned.
    ''' </summary>
    Public curUser As clsUser
    Public curLanguage As clsLanguage

    Private currentDateValue As Date

    Private tt As ToolTip

    Private tSurebet As ArrayList

    Private Const xRect As Integer = 558
    Private Const yRect As Integer = 119


    Private nomFichierRM As String

    ''' <summary>
    ''' Year and month are kept as separate integers and start at 0 until set.
    ''' </summary>
    Private anneeRMsurebets As Integer
    Private moisRMsurebets As Integer

    Private htBmkLinks As Hashtable

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block runs MyBase.Dispose even if disposing the container throws, so the
        ' base form always gets to release its own resources.
        Try
            ' When disposing is False the call comes from finalization, so managed objects such as
            ' the container are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
