Imports System.Linq

''' <summary>
''' Drives the program's own forms as a user would, on the test's thread.
''' </summary>
Friend Module Ui
    ''' <summary>
    ''' Starts the main menu through frmMain's own load, as the program does. The password dialog is
    ''' answered by answer, or else by typing the string it displays.
    ''' </summary>
    Function StartMain(Optional ByVal answer As Action(Of frmPassword) = Nothing) As frmMain
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        ds = New DataSet
        If answer Is Nothing Then answer = Sub(p) Enter(p, p.lblRandom.Text)
        Dim onIdle As EventHandler = Nothing
        onIdle = Sub(s, e)
                     Dim p = Application.OpenForms.OfType(Of frmPassword)().FirstOrDefault()
                     If p Is Nothing OrElse Not p.Visible Then Return
                     RemoveHandler Application.Idle, onIdle
                     answer(p)
                 End Sub
        AddHandler Application.Idle, onIdle
        Dim main = QUALARA.My.MyProject.Forms.frmMain
        main.Show()
        RemoveHandler Application.Idle, onIdle
        Application.DoEvents()
        Return main
    End Function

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

    Function Items(ByVal list As ComboBox) As String()
        Return list.Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToArray()
    End Function
End Module
