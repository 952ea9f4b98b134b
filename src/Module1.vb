''' <summary>
''' Program-wide variables shared by the forms.
''' </summary>
Module Module1
    ' Filled by frmMain_Load, read by frmVerb and frmNounAdjective.
    Public ds As New DataSet
    ' The screens opened from the main menu, for frmSentenseDisp to enable again.
    Public fVerb As frmVerb
    Public fNounAdjective As frmNounAdjective
    ' The screen that opened frmSentenseDisp: 1 verb, 2 noun, 3 adjective.
    Public flg As Integer
End Module
