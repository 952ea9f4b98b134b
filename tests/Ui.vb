''' <summary>
''' Drives the program's own forms as a user would, on the test's thread.
''' </summary>
Friend Module Ui
    ''' <summary>
    ''' Starts the main menu through frmMain's own load, as the program does. The password dialog is
    ''' answered by answer, or else by typing the string it displays.
    ''' </summary>
    Function StartMain(Optional ByVal answer As Action(Of frmPassword) = Nothing) As frmMain
        CloseAll()
        Dim onIdle = AnswerPassword(answer)
        Dim main = QUALARA.My.MyProject.Forms.frmMain
        main.Show()
        RemoveHandler Application.Idle, onIdle
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>
    ''' Answers the password dialog once it is open, by answer or else by typing the string it
    ''' displays. The handler is returned so that the caller can remove it if no dialog came.
    ''' </summary>
    Function AnswerPassword(Optional ByVal answer As Action(Of frmPassword) = Nothing) As EventHandler
        If answer Is Nothing Then answer = Sub(p) Enter(p, p.lblRandom.Text)
        Dim onIdle As EventHandler = Nothing
        onIdle = Sub(s, e)
                     Dim p = Application.OpenForms.OfType(Of frmPassword)().FirstOrDefault()
                     If p Is Nothing OrElse Not p.Visible Then Return
                     RemoveHandler Application.Idle, onIdle
                     answer(p)
                 End Sub
        AddHandler Application.Idle, onIdle
        Return onIdle
    End Function

    ''' <summary>Closes what an earlier test left open and empties ds, as at a new start.</summary>
    Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        ds = New DataSet
    End Sub

    Sub Enter(ByVal p As frmPassword, ByVal text As String)
        p.txtInput.Text = text
        p.btnEntrance.PerformClick()
    End Sub

    ''' <summary>The texts of the labels under root whose names start with prefix, by Tag.</summary>
    Function Tagged(ByVal root As Control, ByVal prefix As String) As Dictionary(Of Integer, String)
        Dim found As New Dictionary(Of Integer, String)
        For Each c As Control In root.Controls
            If c.Name.StartsWith(prefix) Then found(CInt(c.Tag)) = c.Text
            For Each pair In Tagged(c, prefix)
                found(pair.Key) = pair.Value
            Next
        Next
        Return found
    End Function

    ''' <summary>
    ''' Clicks each filter item of menu in turn: the list must hold only its words, the screen show
    ''' the first of them, and the item be the only one checked; then release lists all again.
    ''' </summary>
    Sub AssertFilters(ByVal menu As ToolStripMenuItem, ByVal list As ComboBox, ByVal shown As Func(Of String),
                      ByVal filters As Dictionary(Of ToolStripMenuItem, String()), ByVal release As ToolStripMenuItem, ByVal all As Integer)
        Dim checkedItems = Function() menu.DropDownItems.OfType(Of ToolStripMenuItem)().Where(Function(m) m.Checked)
        For Each entry In filters
            entry.Key.PerformClick()
            Assert.Equal(entry.Value, Items(list))
            Assert.Equal(entry.Value(0), shown())
            Assert.Equal({entry.Key}, checkedItems())
        Next
        release.PerformClick()
        Assert.Equal(all, list.Items.Count)
        Assert.Equal({release}, checkedItems())
    End Sub

    Function Items(ByVal list As ComboBox) As String()
        Return list.Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToArray()
    End Function
End Module
