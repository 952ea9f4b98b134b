' Shows one noun and one adjective at a time from DataSet tables, each with its forms spread over
' arrays of labels, and lets the user step through each list, filter it by variation group, and
' open a window of example sentences. Load wires designer labels into lblWDN and lblWDA by their
' Tag values, fills both combo boxes, and draws the first row of each list. Each combo box index
' is used directly as the row index into dr_Noun or dr_Adjective, so every step that refills a
' list must rebuild the array and the combo items together in the same order. Changing a combo's
' SelectedIndex raises SelectedIndexChanged, which the Move handlers also handle, so the redraw
' follows any change of selection.
Partial Public Class frmNounAdjective
    Inherits System.Windows.Forms.Form

    Private Sub frmNounAdjective_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ctl1, ctl2 As Control
        Dim i, r, c As Integer
        Dim nadjID(1) As Integer
        Dim word(1) As String
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal

        'Design用
        '動的にコントロールを生成
        For i = 0 To 15
            lblWDN(i) = New Label
        Next
        With Me.spcNounAdjective
            For Each ctl1 In .Panel1.Controls
                If ctl1.Name.Contains("lblWDNoun") Then
                    ' The label's Tag is its slot number, which ties it to data column Tag in
                    ' DisplayNounAll (slots 1 to 14 are filled there).
                    lblWDN(CInt(ctl1.Tag)) = CType(ctl1, Label)
                    AddHandler ctl1.MouseEnter, AddressOf MouseHoverColorOn
                    AddHandler ctl1.MouseLeave, AddressOf MouseHoverColorOff
                End If
            Next
        End With

        '名詞リスト追加
        dt_Noun = ds.Tables.Item("d_Noun")
        ' Rows are sorted by SNomina; column 3 is the text shown in the list and column 0 is the
        ' ID.
        dr_Noun = dt_Noun.Select("ID>0", "SNomina")
        For i = 0 To UBound(dr_Noun)
            cboNounList.Items.Add(dr_Noun(i)(3).ToString)
        Next
        nID = CInt(dr_Noun(0)(0))
        cboNounList.SelectedIndex = 0
        ' Display must run after SelectedIndex is set, because later steps read rows by the
        ' combo's current index.
        DisplayNounAll(0)
        mnuVariCheckedItemNoun = Me.ReleaseNounMenuItem
        Me.mnuVariCheckedItemNoun.Checked = True


        '用言設定
        For r = 0 To 2
            For c = 0 To 35
                lblWDA(r, c) = New Label
            Next
        Next

        With tbcAdjective
            For Each ctl1 In .Controls
                For Each ctl2 In ctl1.Controls
                    If ctl2.Name.Contains("lblWDAdj") Then
                        ' The Tag number encodes both indexes across 36 columns per row, so for
                        ' example a Tag of 40 gives r = 40 \ 36 = 1 and c = 40 Mod 36 = 4.
                        r = CInt(ctl2.Tag) \ 36
                        c = CInt(ctl2.Tag) Mod 36
                        lblWDA(r, c) = CType(ctl2, Label)
                        AddHandler ctl2.MouseEnter, AddressOf MouseHoverColorOn
                        AddHandler ctl2.MouseLeave, AddressOf MouseHoverColorOff
                    End If
                Next ctl2
            Next ctl1
        End With

        AddHandler Me.lblNounMeaning.MouseEnter, AddressOf MouseHoverColorOn
        AddHandler Me.lblNounMeaning.MouseLeave, AddressOf MouseHoverColorOff
        AddHandler Me.lblAdjMeaning.MouseEnter, AddressOf MouseHoverColorOn
        AddHandler Me.lblAdjMeaning.MouseLeave, AddressOf MouseHoverColorOff
        '形容詞リスト追加
        dt_Adjective = ds.Tables.Item("d_Adjective")
        dr_Adjective = dt_Adjective.Select("ID>0", "Word1")
        For i = 0 To UBound(dr_Adjective)
            cboAdjectiveList.Items.Add(dr_Adjective(i)(3).ToString)
        Next
        cboAdjectiveList.SelectedIndex = 0
        lblAdjMeaning.Text = dr_Adjective(0).Item("Meaning").ToString
        ' Columns 1 and 2 hold the two numbers and columns 3 and 4 the two words that
        ' DisplayAdjectiveAll hands on to Adjective.
        nadjID(0) = CInt(dr_Adjective(0)(1))
        nadjID(1) = CInt(dr_Adjective(0)(2))
        word(0) = dr_Adjective(0)(3).ToString
        word(1) = dr_Adjective(0)(4).ToString
        DisplayAdjectiveAll(nadjID(0), nadjID(1), word(0), word(1))
        mnuVariCheckedItemAdjective = Me.ReleaseAdjectiveMenuItem
        Me.mnuVariCheckedItemAdjective.Checked = True

        ' The split container is shown only once both sides are filled.
        spcNounAdjective.Visible = True
    End Sub

    ''' <summary>
    ''' Copies data columns 1 to 14 of row r into the matching noun labels and column 15 into the
    ''' meaning. The declension and gender texts are then built from the numeric codes now held in
    ''' labels 1 and 2. For example, a code of 2 picks the second choice in each list.
    ''' </summary>
    Private Sub DisplayNounAll(ByVal r As Integer)
        Dim i As Integer
        Dim snID As String

        For i = 1 To 14
            lblWDN(i).Text = dr_Noun(r)(i).ToString
        Next
        Me.lblNounMeaning.Text = dr_Noun(r)(15).ToString
        Me.lblNounType.Text = "第" & Choose(CInt(lblWDN(1).Text), "１", "２", "３", "４", "５") & "変化"
        Me.lblNounGender.Text = Choose(CInt(lblWDN(2).Text), "男性", "女性", "中性", "男女共通", "複数") & "名詞"

        ' nID is set here on every redraw, so it always matches the row on screen.
        nID = CInt(dr_Noun(r)(0))
        snID = "ID=" & nID.ToString
        ' Only rows whose ID equals the shown noun are kept, sorted by Sentense, and the example
        ' button appears only when at least one such row exists.
        dv_SentenseNoun = New DataView(ds.Tables("d_SentenseNoun"), snID, "Sentense", DataViewRowState.CurrentRows)
        If dv_SentenseNoun.Count > 0 Then
            btnSentenseNounDisp.Visible = True
        Else
            btnSentenseNounDisp.Visible = False
        End If
    End Sub

    Private Sub DisplayAdjectiveAll(ByVal variNo As Integer, ByVal subvariNo As Integer, ByVal w1 As String, ByVal w2 As String)
        Dim r, c As Integer
        Dim saID As String
        Dim res(,) As String

        ' A fresh Adjective is built on each redraw. Its myres grid has rows 0 to 2 of 36 forms
        ' each for the labels, plus res(3, 0) for the type text.
        adj = New Adjective
        adj.myID = cboAdjectiveList.SelectedIndex
        adj(0) = variNo
        adj(1) = subvariNo
        adj.Adjective_elm(0) = w1
        adj.Adjective_elm(1) = w2

        res = adj.myres

        '変化表示
        For r = 0 To 2
            For c = 0 To 35
                lblWDA(r, c).Text = res(r, c)
            Next
        Next
        lblAdjType.Text = res(3, 0)

        ' myID is the combo's SelectedIndex, so this reads the row at that index, which works
        ' because the list and dr_Adjective are filled in the same order.
        aID = CInt(dr_Adjective(adj.myID)(0))
        saID = "ID=" & aID.ToString
        dv_SentenseAdjective = New DataView(ds.Tables("d_SentenseAdjective"), saID, "Sentense", DataViewRowState.CurrentRows)
        If dv_SentenseAdjective.Count > 0 Then
            btnSentenseAdjectiveDisp.Visible = True
        Else
            btnSentenseAdjectiveDisp.Visible = False
        End If
    End Sub

    '   名詞ソート------------------------------------------------------------------
    Private Sub NounMove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click, btnFirst.Click, btnLast.Click, btnNext.Click, cboNounList.SelectedIndexChanged
        Dim r As Integer
        ' Each button's Tag chooses the move. A tag that matches no case, which would be the
        ' combo's own when it raises SelectedIndexChanged, falls through and just redraws the
        ' current row.
        Select Case sender.tag
            Case "first"
                cboNounList.SelectedIndex = 0
            Case "previous"
                ' First and last are clamped, so pressing Previous on item 0 or Next on the last
                ' item stays put.
                If cboNounList.SelectedIndex <= 0 Then
                    cboNounList.SelectedIndex = 0
                Else
                    ' Changing SelectedIndex to a new value raises SelectedIndexChanged, which
                    ' runs this handler again before the redraw below.
                    cboNounList.SelectedIndex -= 1
                End If
            Case "next"
                If cboNounList.SelectedIndex >= cboNounList.Items.Count - 1 Then
                    cboNounList.SelectedIndex = cboNounList.Items.Count - 1
                Else
                    cboNounList.SelectedIndex += 1
                End If
            Case "last"
                cboNounList.SelectedIndex = cboNounList.Items.Count - 1
        End Select

        r = cboNounList.SelectedIndex
        Call DisplayNounAll(r)
        cboNounList.Focus()
    End Sub

    Private Sub NounMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles No1NounMenuItem.Click, No2NounMenuItem.Click, No3NounMenuItem.Click, No4NounMenuItem.Click, No5NounMenuItem.Click, ReleaseNounMenuItem.Click
        Dim i As Integer

        dr_Noun = Nothing
        Select Case sender.tag
            Case "1"
                ' NounVariation is compared as text. Release instead takes every row with ID > 0,
                ' the same set that Load uses.
                dr_Noun = dt_Noun.Select("NounVariation='1'", "SNomina")
            Case "2"
                dr_Noun = dt_Noun.Select("NounVariation='2'", "SNomina")
            Case "3"
                dr_Noun = dt_Noun.Select("NounVariation='3'", "SNomina")
            Case "4"
                dr_Noun = dt_Noun.Select("NounVariation='4'", "SNomina")
            Case "5"
                dr_Noun = dt_Noun.Select("NounVariation='5'", "SNomina")
            Case "release"
                dr_Noun = dt_Noun.Select("ID>0", "SNomina")

        End Select

        cboNounList.Items.Clear()
        For i = 0 To UBound(dr_Noun)
            cboNounList.Items.Add(dr_Noun(i)(3).ToString)
        Next
        ' Setting index 0 on the refilled list raises SelectedIndexChanged, and NounMove_Click
        ' then draws the first noun of the new set.
        cboNounList.SelectedIndex = 0
        ' The last checked menu item is unchecked before the sender is stored and checked, so at
        ' most one filter item shows a check at a time.
        mnuVariCheckedItemNoun.Checked = False
        mnuVariCheckedItemNoun = CType(sender, ToolStripMenuItem)
        mnuVariCheckedItemNoun.Checked = True

    End Sub

    '   形容詞ソート------------------------------------------------------------------

    Private Sub AdjectiveMove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAPevious.Click, btnAFirst.Click, btnALast.Click, btnANext.Click, cboAdjectiveList.SelectedIndexChanged
        Dim r As Integer
        Dim nadjID(1) As Integer
        Dim word(1) As String

        Select Case sender.tag
            Case "first"
                cboAdjectiveList.SelectedIndex = 0
            Case "previous"
                If cboAdjectiveList.SelectedIndex <= 0 Then
                    cboAdjectiveList.SelectedIndex = 0
                Else
                    cboAdjectiveList.SelectedIndex -= 1
                End If
            Case "next"
                If cboAdjectiveList.SelectedIndex >= cboAdjectiveList.Items.Count - 1 Then
                    cboAdjectiveList.SelectedIndex = cboAdjectiveList.Items.Count - 1
                Else
                    cboAdjectiveList.SelectedIndex += 1
                End If
            Case "last"
                cboAdjectiveList.SelectedIndex = cboAdjectiveList.Items.Count - 1
        End Select

        r = cboAdjectiveList.SelectedIndex
        ' Must stay in step with DisplayAdjectiveAll, which reads the same row again through the
        ' combo index.
        aID = CInt(dr_Adjective(r)(0))
        nadjID(0) = CInt(dr_Adjective(r)(1))
        nadjID(1) = CInt(dr_Adjective(r)(2))
        word(0) = dr_Adjective(r)(3).ToString
        word(1) = dr_Adjective(r)(4).ToString
        lblAdjMeaning.Text = dr_Adjective(r).Item("Meaning").ToString
        DisplayAdjectiveAll(nadjID(0), nadjID(1), word(0), word(1))
        cboAdjectiveList.Focus()

    End Sub

    Private Sub btnMainPanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainPanel.Click
        Me.Dispose()
        Me.Close()
        frmMain.Visible = True
    End Sub

    Private Sub btnMainPanel_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainPanel.MouseEnter, btnSentenseAdjectiveDisp.MouseEnter, btnSentenseNounDisp.MouseEnter
        ' The late-bound ForeColor lets one handler serve every button listed.
        sender.ForeColor = Color.Goldenrod
    End Sub

    Private Sub btnMainPanel_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainPanel.MouseLeave, btnSentenseAdjectiveDisp.MouseLeave, btnSentenseNounDisp.MouseLeave
        sender.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' These two handlers are attached by hand in Load to the noun and adjective labels and to both
    ''' meaning labels.
    ''' </summary>
    Private Sub MouseHoverColorOn(ByVal sender As System.Object, ByVal e As System.EventArgs)
        sender.forecolor = Color.Goldenrod
    End Sub

    Private Sub MouseHoverColorOff(ByVal sender As System.Object, ByVal e As System.EventArgs)
        sender.forecolor = Color.Black
    End Sub

    ''' <summary>
    ''' Entering either half of the split container moves focus to that side's list, so keyboard
    ''' input goes to that list.
    ''' </summary>
    Private Sub spcNounAdjective_Panel1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles spcNounAdjective.Panel1.MouseEnter
        cboNounList.Focus()
    End Sub

    Private Sub spcNounAdjective_Panel2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles spcNounAdjective.Panel2.MouseEnter
        cboAdjectiveList.Focus()
    End Sub

    Private Sub AdjectiveMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles No12AdjectiveMenuItem.Click, No3AdjectiveMenuItem.Click, IregAdjectiveMenuItem.Click, ReleaseAdjectiveMenuItem.Click
        Dim i As Integer

        dr_Adjective = Nothing
        Select Case sender.tag
            Case "12"
                ' Tag "12" selects VariationNo '1' and "iregular" selects '4'. Release takes all
                ' rows with ID > 0, as in Load.
                dr_Adjective = dt_Adjective.Select("VariationNo='1'", "Word1")
            Case "3"
                dr_Adjective = dt_Adjective.Select("VariationNo='3'", "Word1")
            Case "iregular"
                dr_Adjective = dt_Adjective.Select("VariationNo='4'", "Word1")
            Case "release"
                dr_Adjective = dt_Adjective.Select("ID>0", "Word1")

        End Select

        cboAdjectiveList.Items.Clear()
        For i = 0 To UBound(dr_Adjective)
            cboAdjectiveList.Items.Add(dr_Adjective(i)(3).ToString)
        Next
        ' As with nouns, this index change is what redraws the first adjective of the new set.
        cboAdjectiveList.SelectedIndex = 0
        mnuVariCheckedItemAdjective.Checked = False
        Me.mnuVariCheckedItemAdjective = CType(sender, ToolStripMenuItem)
        Me.mnuVariCheckedItemAdjective.Checked = True
    End Sub

    Private Sub btnSentenseAdjectiveDisp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSentenseAdjectiveDisp.Click
        Dim fsd As New frmSentenseDisp
        Dim ctl As Control

        fsd.Width = Me.Width - 20
        fsd.Text = cboAdjectiveList.Text & "(" & lblAdjMeaning.Text & ")の例文"
        With fsd.dgvSentenseDisp
            .DataSource = dv_SentenseAdjective
            .RowHeadersWidth = 30
            .Columns(0).Visible = False 'オリジナルID
            ' The two visible columns share the grid width, minus the row header and a 30-pixel
            ' margin, in a 2:1 ratio. For example, a form width of 830 leaves 770, giving about
            ' 513 and 257.
            .Columns(1).Width = (fsd.Width - .RowHeadersWidth - 30) / 3 * 2
            .Columns(2).Width = (fsd.Width - .RowHeadersWidth - 30) / 3
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        End With

        ' Show is modeless, so this handler returns at once; the disabled controls and menus and
        ' the hidden control box are what keep the user on the sentence window while it is open.
        For Each ctl In Me.spcNounAdjective.Controls
            ctl.Enabled = False
        Next
        Me.mnuAdjectiveフィルタ.Enabled = False
        Me.mnuNounフィルタ.Enabled = False
        Me.ControlBox = False

        flg = 3
        fsd.Show()
    End Sub
End Class
