' Declares part of a designer-attributed Windows Forms form: a large set of labels, two buttons,
' and private state made up of two DataRow arrays, an Adjective object, two integer fields and two
' DataViews. No code here fills or reads this state, so other parts of the class must assign it
' before use.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmNounAdjective
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Friend WithEvents lets handlers in this class bind to these labels' events with Handles
    ''' clauses, and lets other code in the same assembly reach them.
    ''' </summary>
    Friend WithEvents lblWDAdj84 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents lblWDAdj83 As System.Windows.Forms.Label
    Friend WithEvents lblWDAdj82 As System.Windows.Forms.Label
    Friend WithEvents lblWDAdj81 As System.Windows.Forms.Label
    Friend WithEvents lblWDAdj80 As System.Windows.Forms.Label
    Friend WithEvents lblWDAdj79 As System.Windows.Forms.Label
    Friend WithEvents lblWDAdj78 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents lblWDAdj77 As System.Windows.Forms.Label
    Friend WithEvents lblWDAdj76 As System.Windows.Forms.Label
    Friend WithEvents lblWDAdj75 As System.Windows.Forms.Label
    Friend WithEvents lblWDAdj74 As System.Windows.Forms.Label
    Friend WithEvents lblWDAdj73 As System.Windows.Forms.Label
    Friend WithEvents lblWDAdj72 As System.Windows.Forms.Label
    Friend WithEvents lblAdjType As System.Windows.Forms.Label
    Friend WithEvents lblAdjMeaning As System.Windows.Forms.Label
    ''' <summary>
    ''' Declared WithEvents so click handlers can be attached with Handles clauses.
    ''' </summary>
    Friend WithEvents btnSentenseAdjectiveDisp As System.Windows.Forms.Button
    Friend WithEvents btnSentenseNounDisp As System.Windows.Forms.Button

    ''' <summary>
    ''' Array fields start as Nothing, so code must assign them before indexing or reading Length.
    ''' </summary>
    Private dr_Noun() As DataRow

    Private dr_Adjective() As DataRow

    ''' <summary>
    ''' Stays Nothing until assigned.
    ''' </summary>
    Private adj As Adjective

    ''' <summary>
    ''' Integer fields start at 0 until set.
    ''' </summary>
    Private nID As Integer

    ''' <summary>
    ''' DataView fields start as Nothing until assigned.
    ''' </summary>
    Private dv_SentenseNoun As DataView
    Private aID As Integer
    Private dv_SentenseAdjective As DataView
End Class
