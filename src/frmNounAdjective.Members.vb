' Holds the form's state for noun and adjective data: tables, label arrays and a menu item for
' each, plus two sentence tables; the constructor builds the designer controls, and Dispose
' releases them before base cleanup.
Partial Public Class frmNounAdjective
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

#Region "Member Variables"
    '' Noun
    Private dt_Noun As New DataTable
    ''' <summary>
    ''' VB array bounds are upper indices, so this holds 16 label slots (0 to 15), each Nothing
    ''' until assigned.
    ''' </summary>
    Private lblWDN(15) As Label
    Private mnuVariCheckedItemNoun As New ToolStripMenuItem

    '' Adjective
    Private dt_Adjective As New DataTable
    ''' <summary>
    ''' Upper bounds 2 and 35 give 3 × 36 = 108 label slots.
    ''' </summary>
    Private lblWDA(2, 35) As Label
    Private mnuVariCheckedItemAdjective As New ToolStripMenuItem

    '' Sentense
    Private dt_SentenseNoun As New DataTable
    Private dt_SentenseAdjective As New DataTable
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so base disposal still runs if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
