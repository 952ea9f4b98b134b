Partial Public Class frmVerb
    Inherits System.Windows.Forms.Form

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
            ' Runs even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

    Dim dt_Verb As New DataTable
    ''' <summary>
    ''' The bound is the upper index, so this holds 251 labels, 0 through 250, each Nothing until
    ''' assigned.
    ''' </summary>
    Dim lblWD(250) As Label

    Dim mnuVariCheckedItem As New ToolStripMenuItem

    Dim dt_SentenseVerb As New DataTable
End Class
