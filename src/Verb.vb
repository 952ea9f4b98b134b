''' <summary>
''' Base of the conjugation classes. Slots 1 to 4 of mystring hold the four principal parts, which
''' the classes read as mystring(n) or Me(n); Verb_dep is 0 normal, 1 deponent, 2 semi-deponent.
''' </summary>
Public MustInherit Class Verb
    Protected mystring(4) As String
    Public Verb_dep As Integer

    Default Public Property Verb_string(ByVal Index As Integer) As String
        Get
            Return mystring(Index)
        End Get
        Set(ByVal Value As String)
            mystring(Index) = Value
        End Set
    End Property

    WriteOnly Property Word1() As String
        Set(ByVal Value As String)
            mystring(1) = Value
        End Set
    End Property

    WriteOnly Property Word2() As String
        Set(ByVal Value As String)
            mystring(2) = Value
        End Set
    End Property

    WriteOnly Property Word3() As String
        Set(ByVal Value As String)
            mystring(3) = Value
        End Set
    End Property

    WriteOnly Property Word4() As String
        Set(ByVal Value As String)
            mystring(4) = Value
        End Set
    End Property

    MustOverride Function myres() As String()
End Class
