' Declares the form's controls and its display state: labels for fixed text and values, menu
' items, a separator, a panel and two buttons, each kept as a Friend WithEvents field, plus three
' private fields holding a DataRow array, an integer position and a DataView that the form's
' members share.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmVerb
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' As WithEvents fields, any Handles clause bound to one of these labels follows whatever
    ''' object the field holds, so assigning a new control to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents lblWD146 As System.Windows.Forms.Label
    Friend WithEvents lblWD145 As System.Windows.Forms.Label
    Friend WithEvents lblWD144 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents lblWD143 As System.Windows.Forms.Label
    Friend WithEvents lblWD142 As System.Windows.Forms.Label
    Friend WithEvents lblWD141 As System.Windows.Forms.Label
    Friend WithEvents lblWD140 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents lblWD160 As System.Windows.Forms.Label
    Friend WithEvents lblWD159 As System.Windows.Forms.Label
    Friend WithEvents lblWD158 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents lblWD157 As System.Windows.Forms.Label
    Friend WithEvents lblWD156 As System.Windows.Forms.Label
    Friend WithEvents lblWD155 As System.Windows.Forms.Label
    Friend WithEvents lblWD154 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents lblWD179 As System.Windows.Forms.Label
    ''' <summary>
    ''' These menu items are also WithEvents, so their Click handlers can be attached by Handles
    ''' clauses instead of AddHandler.
    ''' </summary>
    Friend WithEvents No1MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents No2MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents No3MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents No3bMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents No4MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IregularMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImperfectMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReleaseMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The panel and the two buttons are declared like the other controls, and their layout and
    ''' properties are set wherever the form builds its controls.
    ''' </summary>
    Friend WithEvents pnlFoundation As System.Windows.Forms.Panel
    Friend WithEvents btnMainPanel As System.Windows.Forms.Button
    Friend WithEvents btnSentenseDisp As System.Windows.Forms.Button

    ''' <summary>
    ''' The array stays Nothing until it is assigned, so any code that indexes it must run after it
    ''' is filled.
    ''' </summary>
    Private dr_Verb() As DataRow    '現在表示されているレコードを格納するデータ行オブジェクト
    ''' <summary>
    ''' Like any Integer field, this starts at 0 before code sets it.
    ''' </summary>
    Private vID As Integer           '現在表示されているデータ行のインデックス
    ''' <summary>
    ''' A DataView sorts and filters the rows of a DataTable without changing the table itself, and
    ''' this field stays Nothing until it is assigned.
    ''' </summary>
    Private dv_SentenseVerb As DataView  'INDEXテーブルをインデックスヴューに変換したもの

End Class
