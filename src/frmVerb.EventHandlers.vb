' Shows one Latin verb at a time from the shared data set: the headword list in cboVerbList, four
' principal parts, the meaning, the conjugation class and every conjugated form, with example
' sentences on request. The combo's items are built from the same row array dr_Verb, in the same
' order, so a combo index is also a row index. That index drives every display step: Load, the
' four navigation buttons, the combo and the conjugation menu all end up in Display4Words.
' Display4Words builds a Verb subclass through DisplayAllWords and fills the 251 form labels in
' lblWD. It also filters the sentence table for the button that opens frmSentenseDisp.
Partial Public Class frmVerb
    Inherits System.Windows.Forms.Form

#Region "フォームロード"

    Private Sub frmVerb_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.WindowState = FormWindowState.Normal

        ' Each of the 251 slots first gets an unattached Label, so a Tag index with no matching
        ' designer label still holds a usable object for the handler loop and DisplayAllWords.
        For r As Integer = 0 To 250
            lblWD(r) = New Label
        Next

        ' Designer labels on every page of both tab controls replace the placeholders, each placed
        ' at the index in its Tag; the Tag must be a number from 0 to 250.
        For Each ctrl As Control In tbcSmall.Controls
            For Each x As Control In ctrl.Controls
                If x.Name.Contains("lblWD") Then
                    lblWD(x.Tag) = x
                End If
            Next
        Next
        For Each ctrl As Control In tbcLarge.Controls
            For Each x As Control In ctrl.Controls
                If x.Name.Contains("lblWD") Then
                    lblWD(x.Tag) = x
                End If
            Next
        Next

        dt_Verb = ds.Tables("d_Verb")
        ' Rows are sorted by Word1, and column 3 supplies the combo text, so combo index r and
        ' dr_Verb(r) always describe the same verb.
        dr_Verb = dt_Verb.Select("ID>0", "Word1", DataViewRowState.CurrentRows)

        For r As Integer = 0 To dr_Verb.Length - 1
            cboVerbList.Items.Add(dr_Verb(r).Item(3).ToString)
        Next

        For r As Integer = 0 To 250
            AddHandler lblWD(r).MouseEnter, AddressOf MouseHoverColorOn
            AddHandler lblWD(r).MouseLeave, AddressOf MouseHoverColorOff
        Next

        AddHandler lblWord2.MouseEnter, AddressOf MouseHoverColorOn
        AddHandler lblWord3.MouseEnter, AddressOf MouseHoverColorOn
        AddHandler lblWord4.MouseEnter, AddressOf MouseHoverColorOn
        AddHandler lblMeaning.MouseEnter, AddressOf MouseHoverColorOn
        AddHandler lblWord2.MouseLeave, AddressOf MouseHoverColorOff
        AddHandler lblWord3.MouseLeave, AddressOf MouseHoverColorOff
        AddHandler lblWord4.MouseLeave, AddressOf MouseHoverColorOff
        AddHandler lblMeaning.MouseLeave, AddressOf MouseHoverColorOff

        dt_SentenseVerb = ds.Tables("d_SentenseVerb")

        ' Setting the index raises SelectedIndexChanged, which already displays row 0; this needs
        ' at least one verb row, since an empty combo rejects index 0.
        cboVerbList.SelectedIndex = 0
        Display4Words(0)

        ' Opens the fifth page of the large tab control.
        tbcLarge.SelectedIndex = 4

        ' ReleaseMenuItem is the "all verbs" entry (tag "releas"), matching the ID>0 list loaded
        ' above; MenuItem_Click later unchecks whatever is stored here.
        mnuVariCheckedItem = ReleaseMenuItem
        mnuVariCheckedItem.Checked = True

        pnlFoundation.Visible = True

    End Sub

    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNext.Click

        Dim r As Integer

        ' At the last item the index is clamped, not advanced. The combo raises no change event
        ' when the index stays the same, so the explicit Display4Words call below still refreshes
        ' the screen.
        If cboVerbList.SelectedIndex >= cboVerbList.Items.Count - 1 Then
            cboVerbList.SelectedIndex = cboVerbList.Items.Count - 1
        Else
            cboVerbList.SelectedIndex += 1
        End If

        r = cboVerbList.SelectedIndex
        Display4Words(r)
        cboVerbList.Focus()

    End Sub

    Private Sub btnLast_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLast.Click

        Dim r As Integer

        cboVerbList.SelectedIndex = cboVerbList.Items.Count - 1

        r = cboVerbList.Items.Count - 1

        Display4Words(r)
        cboVerbList.Focus()

    End Sub

    Private Sub btnPrevious_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrevious.Click

        Dim r As Integer

        ' Same clamping as btnNext, at the first item.
        If cboVerbList.SelectedIndex <= 0 Then
            cboVerbList.SelectedIndex = 0
        Else
            cboVerbList.SelectedIndex -= 1
        End If

        r = cboVerbList.SelectedIndex
        Display4Words(r)
        cboVerbList.Focus()

    End Sub

    Private Sub btnFirst_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFirst.Click

        cboVerbList.SelectedIndex = 0

        Display4Words(0)
        cboVerbList.Focus()
    End Sub

#End Region

    Private Sub cboVerbList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboVerbList.SelectedIndexChanged

        Dim r As Integer = cboVerbList.SelectedIndex
        Display4Words(r)

    End Sub

    ''' <summary>
    ''' Row columns as used here: 0 ID, 1 conjugation code, 2 deponent flag, 3 Word1, 4 to 6 Word2
    ''' to Word4, 7 meaning.
    ''' </summary>
    Private Sub Display4Words(ByVal r As Integer)

        Dim s As String


        lblWord2.Text = dr_Verb(r).Item(4).ToString
        lblWord3.Text = dr_Verb(r).Item(5).ToString
        lblWord4.Text = dr_Verb(r).Item(6).ToString
        lblMeaning.Text = dr_Verb(r).Item(7).ToString

        Select Case dr_Verb(r).Item(1).ToString
            Case "1", "2", "3", "3b", "4"
                lblVariation.Text = "第" & dr_Verb(r).Item(1).ToString & "変化"
            Case "5"
                lblVariation.Text = "不規則動詞"
            Case "6"
                lblVariation.Text = "不完全動詞"
        End Select

        ' The string is compared with the integers 1 and 2; flag 1 or 2 switches the part captions
        ' to passive forms and leaves the fourth caption empty.
        Select Case dr_Verb(r).Item(2).ToString
            Case 1
                lblDep.Text = "形式所相動詞"
                lblWord1M.Text = "受・直・現・１人称・単"
                lblWord2M.Text = "受・不・現"
                lblWord3M.Text = "完了分詞"
                lblWord4M.Text = ""

            Case 2
                lblDep.Text = "半形式所相動詞"
                lblWord1M.Text = "受・直・現・１人称・単"
                lblWord2M.Text = "受・不・現"
                lblWord3M.Text = "完了分詞"
                lblWord4M.Text = ""
            Case Else
                lblDep.Text = ""
                lblWord1M.Text = "能・直・現・１人称・単"
                lblWord2M.Text = "能・不・現"
                lblWord3M.Text = "能・直・完・１人称・単"
                lblWord4M.Text = "目的分詞・対格"
        End Select

        ' These writes go into the DataRow itself, so the table keeps the replaced values. They
        ' must come before DisplayAllWords, whose dep parameter is an Integer.
        For r2 As Integer = 1 To 6
            ' An empty database field reads as DBNull; an empty Deponent counts as 0, a normal verb.
            If IsDBNull(dr_Verb(r).Item(r2)) Then dr_Verb(r).Item(r2) = IIf(r2 = 2, 0, "")
        Next

        ' Word1 comes from the row, while Word2 to Word4 come from the labels just set from
        ' columns 4 to 6.
        DisplayAllWords(dr_Verb(r).Item(1), dr_Verb(r).Item(2), dr_Verb(r).Item(3), _
                        lblWord2.Text, lblWord3.Text, lblWord4.Text)

        ' vID keeps the current verb's ID; for example, ID 12 gives the filter "ID=12", and the
        ' resulting view is sorted by Sentense.
        vID = dr_Verb(r).Item(0)
        s = "ID=" & vID.ToString

        dv_SentenseVerb = New DataView(ds.Tables("d_SentenseVerb"), s, "Sentense", DataViewRowState.CurrentRows)


        ' The sentence button is offered only when at least one example exists for this verb.
        If dv_SentenseVerb.Count > 0 Then
            btnSentenseDisp.Visible = True
        Else
            btnSentenseDisp.Visible = False
        End If

    End Sub

    Private Sub DisplayAllWords(ByVal vari As String, ByVal dep As Integer, _
                                ByVal w1 As String, ByVal w2 As String, ByVal w3 As String, ByVal w4 As String)

        Dim v As Verb = Nothing

        ' The code must be one of the seven handled values; any other leaves v as Nothing before
        ' the property assignments.
        Select Case vari
            Case "1" : v = New Verb1
            Case "2" : v = New Verb2
            Case "3" : v = New Verb3
            Case "3b" : v = New Verb3b
            Case "4" : v = New Verb4
            Case "5" : v = New Verb5
            Case "6" : v = New Verb6
        End Select

        v.Word1 = w1
        v.Word2 = w2
        v.Word3 = w3
        v.Word4 = w4
        v.Verb_dep = dep

        ' The Verb object must supply myres entries 0 to 250, one for each label slot.
        For r As Integer = 0 To 250
            lblWD(r).Text = v.myres(r)
        Next

    End Sub

#Region "変化選択メニュー"
    Private Sub MenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles No1MenuItem.Click, No2MenuItem.Click, No3MenuItem.Click, No3bMenuItem.Click, _
                No4MenuItem.Click, IregularMenuItem.Click, ImperfectMenuItem.Click, ReleaseMenuItem.Click

        Dim r As Integer
        Dim wd As Object

        dr_Verb = Nothing
        ' Menu tags map to codes as follows: "1" to "4" and "3b" directly, "ireg" to 5, "imper" to
        ' 6, and "releas" to all rows with ID above 0.
        wd = sender.tag

        If wd = "1" Then
            dr_Verb = dt_Verb.Select("VerbVariation='1'", "Word1", DataViewRowState.CurrentRows)
        ElseIf wd = "2" Then
            dr_Verb = dt_Verb.Select("VerbVariation='2'", "Word1", DataViewRowState.CurrentRows)
        ElseIf wd = "3" Then
            dr_Verb = dt_Verb.Select("VerbVariation='3'", "Word1", DataViewRowState.CurrentRows)
        ElseIf wd = "3b" Then
            dr_Verb = dt_Verb.Select("VerbVariation='3b'", "Word1", DataViewRowState.CurrentRows)
        ElseIf wd = "4" Then
            dr_Verb = dt_Verb.Select("VerbVariation='4'", "Word1", DataViewRowState.CurrentRows)
        ElseIf wd = "ireg" Then
            dr_Verb = dt_Verb.Select("VerbVariation='5'", "Word1", DataViewRowState.CurrentRows)
        ElseIf wd = "imper" Then
            dr_Verb = dt_Verb.Select("VerbVariation='6'", "Word1", DataViewRowState.CurrentRows)
        ElseIf wd = "releas" Then
            dr_Verb = dt_Verb.Select("ID>0", "Word1", DataViewRowState.CurrentRows)
        End If

        ' The combo is rebuilt from the new dr_Verb, keeping combo index and row index aligned.
        ' The selected category needs at least one verb, or setting index 0 below fails.
        cboVerbList.Items.Clear()
        For r = 0 To dr_Verb.Length - 1
            cboVerbList.Items.Add(dr_Verb(r).Item(3).ToString)
        Next

        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' After Clear the index is -1, so this raises SelectedIndexChanged; together with the
        ' direct call, row 0 is displayed.
        cboVerbList.SelectedIndex = 0
        Display4Words(0)

        ' Moves the check mark so only the chosen category stays checked.
        mnuVariCheckedItem.Checked = False
        mnuVariCheckedItem = CType(sender, ToolStripMenuItem)
        mnuVariCheckedItem.Checked = True

    End Sub
#End Region

#Region "タブコントロールの処理"

    ''' <summary>
    ''' Returns keyboard focus to the verb list after a tab page is chosen.
    ''' </summary>
    Private Sub tbcSmall_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbcSmall.Click
        cboVerbList.Focus()
    End Sub

    Private Sub tbcLarge_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbcLarge.Click
        cboVerbList.Focus()
    End Sub

#End Region

    Private Sub btnMainPanel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMainPanel.Click
        ' Shows the default instance of frmMain again after this form closes.
        Me.Dispose()
        Me.Close()
        frmMain.Visible = True
    End Sub

    Private Sub btnSentenseDisp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSentenseDisp.Click
        Dim f As New frmSentenseDisp
        ' A little narrower than the verb screen, titled with the verb and its meaning.
        f.Width = Me.Width - 20
        f.Text = Me.cboVerbList.Text & "(" & Me.lblMeaning.Text & ")の例文"
        With f.dgvSentenseDisp
            .DataSource = dv_SentenseVerb
            .RowHeadersWidth = 30
            ' Column 0 of the view is hidden from the grid.
            .Columns(0).Visible = False
            ' With f.Width 820, the usable width is 820 - 30 - 30 = 760, giving the sentence
            ' column about 507 and the translation column about 253, a 2:1 split.
            .Columns(1).Width = (f.Width - .RowHeadersWidth - 30) / 3 * 2
            .Columns(2).Width = (f.Width - .RowHeadersWidth - 30) / 3
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        End With
        ' The verb screen stays disabled until frmSentenseDisp's Close enables it again.
        For Each ctrx As Control In Me.pnlFoundation.Controls
            ctrx.Enabled = False
        Next
        Me.mnuVariFilter.Enabled = False
        Me.ControlBox = False

        ' flg is set to 1 while the non-modal sentence window is open.
        flg = 1
        f.Show()
    End Sub

    Private Sub btnMouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnMainPanel.MouseEnter, btnSentenseDisp.MouseEnter
        ' Late-bound ForeColor change shared by the two buttons for the hover highlight.
        sender.ForeColor = Color.Goldenrod
    End Sub
    Private Sub btnMouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnMainPanel.MouseLeave, btnSentenseDisp.MouseLeave
        sender.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Attached in Load to all 251 form labels and the four word labels.
    ''' </summary>
    Private Sub MouseHoverColorOn(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.forecolor = Color.Goldenrod
    End Sub
    Private Sub MouseHoverColorOff(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.forecolor = Color.Black
    End Sub

End Class
