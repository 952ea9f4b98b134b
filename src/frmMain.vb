Imports System.Data.OleDb

Public Class frmMain

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Normal

        ' The division yields a Double that is rounded into the Integer Left, so a width of 1032
        ' gives (1032 - 895) / 2 = 68.5, stored as 68.
        lblTitle.Left = (Me.Width - lblTitle.Width) / 2
        Dim Conn As New OleDb.OleDbConnection 'Create new connection        
        Dim strPath As String                'Read the path of the application.

        strPath = Application.StartupPath
        Conn.ConnectionString = "Provider=Microsoft.Jet.OleDB.4.0;" 'Connect by this provider because Access 2003.
        Conn.ConnectionString += "Data Source=" & strPath & "\Latin2.mdb;"
        Conn.ConnectionString += "Jet OLEDB:Database Password=YOUR_PASSWORD;"    'Connection database and password

        Dim da_Verb As OleDb.OleDbDataAdapter    'Create a dataAdapter corresponding to the Table T_Verb
        da_Verb = New OleDb.OleDbDataAdapter("Select * From T_Verb Order by Word1", Conn)
        ' The connection is never opened here, so each Fill opens it and closes it again on its
        ' own.
        da_Verb.Fill(ds, "d_Verb")    'Read a dataset.

        Dim da_Noun As OleDb.OleDbDataAdapter    'Create a dataAdapter corresponding to the Table T_Noun
        da_Noun = New OleDb.OleDbDataAdapter("Select * From T_Noun Order by SNomina", Conn)
        da_Noun.Fill(ds, "d_Noun")    'Read a dataset.

        Dim da_Adjective As OleDb.OleDbDataAdapter    'Create a dataAdapter corresponding to the Table T_Adjective
        da_Adjective = New OleDb.OleDbDataAdapter("Select * From T_Adjective Order by Word1", Conn)
        da_Adjective.Fill(ds, "d_Adjective")    'Read a dataset.

        '***************************************
        '*  Read dataset from sentense and verb   *
        '***************************************
        Dim MySentenseVerbQuery As String = "SELECT T_Verb.ID, T_Sentense.Sentense, T_Sentense.Meaning "
        MySentenseVerbQuery += "FROM (T_Verb INNER JOIN T_SentenseVerb ON T_Verb.ID = T_SentenseVerb.Verb) "
        MySentenseVerbQuery += "INNER JOIN T_Sentense ON T_SentenseVerb.Sentense = T_Sentense.ID "
        ' Sorting by verb ID keeps all sentences of one verb next to each other.
        MySentenseVerbQuery += "ORDER BY T_Verb.ID;"
        Dim da_SentenseVerb As OleDb.OleDbDataAdapter
        da_SentenseVerb = New OleDb.OleDbDataAdapter(MySentenseVerbQuery, Conn)
        da_SentenseVerb.Fill(ds, "d_SentenseVerb")

        '***************************************
        '*  Read dataset from sentense and adjective   *
        '***************************************
        Dim MySentenseAdjectiveQuery As String = "SELECT T_Adjective.ID, T_Sentense.Sentense, T_Sentense.Meaning "
        MySentenseAdjectiveQuery += "FROM T_Sentense INNER JOIN (T_Adjective INNER JOIN T_SentenseAdjective ON T_Adjective.ID = T_SentenseAdjective.Adjective) ON T_Sentense.ID = T_SentenseAdjective.Sentense "
        ' Sorted by adjective ID and then sentence text, so each adjective's sentences come out
        ' grouped and alphabetical.
        MySentenseAdjectiveQuery += "ORDER BY T_Adjective.ID, T_Sentense.Sentense;"
        Dim da_SentenseAdjective As OleDb.OleDbDataAdapter
        da_SentenseAdjective = New OleDb.OleDbDataAdapter(MySentenseAdjectiveQuery, Conn)
        da_SentenseAdjective.Fill(ds, "d_SentenseAdjective")

        '***************************************
        '*  Read dataset from sentense and noun   *
        '***************************************
        Dim MySentenseNounQuery As String = "SELECT T_Noun.ID, T_Sentense.Sentense, T_Sentense.Meaning "
        MySentenseNounQuery += "FROM T_Noun INNER JOIN (T_Sentense INNER JOIN T_SentenseNoun ON T_Sentense.ID = T_SentenseNoun.Sentense) "
        MySentenseNounQuery += "ON T_Noun.ID = T_SentenseNoun.Noun "
        MySentenseNounQuery += "ORDER BY T_Noun.ID, T_Sentense.Sentense;"
        Dim da_SentenseNoun As OleDb.OleDbDataAdapter
        da_SentenseNoun = New OleDb.OleDbDataAdapter(MySentenseNounQuery, Conn)
        da_SentenseNoun.Fill(ds, "d_SentenseNoun")


        Conn.Close()    'Close the connection.
        Conn.Dispose()    'Relase the memory.


        ' Runtime handlers let all three buttons share one pair of hover routines.
        AddHandler Me.btnVerb.MouseEnter, AddressOf MouseHoverColorOn
        AddHandler Me.btnVerb.MouseLeave, AddressOf MouseHoverColorOff
        AddHandler Me.btnNounAdjective.MouseEnter, AddressOf MouseHoverColorOn
        AddHandler Me.btnNounAdjective.MouseLeave, AddressOf MouseHoverColorOff
        AddHandler Me.btnExit.MouseEnter, AddressOf MouseHoverColorOn
        AddHandler Me.btnExit.MouseLeave, AddressOf MouseHoverColorOff

        ' The password dialog appears only until frmPassword has saved the author's password.
        If My.Settings.QUALARAPassword <> "Caesar" Then
            Dim fPassword As New frmPassword
            ' The start menu is disabled before the modal dialog so it cannot be used while the
            ' dialog is open.
            Me.Enabled = False
            fPassword.ShowDialog()
        End If
    End Sub

    Private Sub btnVerb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerb.Click
        fVerb = New frmVerb        'Create a form of Verb
        fVerb.Show()    'Show the form of Verb
        Me.Hide()    'Hide the form of Main
    End Sub

    Private Sub btnNounAdjative_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNounAdjective.Click
        fNounAdjective = New frmNounAdjective
        fNounAdjective.Show()
        Me.Hide()
    End Sub

    Private Sub MouseHoverColorOn(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The sender is late-bound, so this works for any control with a ForeColor property.
        sender.forecolor = Color.Goldenrod
    End Sub

    Private Sub MouseHoverColorOff(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Leaving always restores Black, not the colour the control had before.
        sender.forecolor = Color.Black
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
