' Stand-in for this assembly's hidden string table: its texts can't be had, so each member
' answers a neutral placeholder made from its own number, never the original text.
Namespace Global.Resources
    Friend Module StringTable
        Function GetText26() As String
            Return "#26"
        End Function
        Function GetText180() As String
            Return "#180"
        End Function
        Function GetText275() As String
            Return "#275"
        End Function
        Function GetText277() As String
            Return "#277"
        End Function
        Function GetText278() As String
            Return "#278"
        End Function
        Function GetText515() As String
            Return "#515"
        End Function
        Function GetText516() As String
            Return "#516"
        End Function
        Function GetText517() As String
            Return "#517"
        End Function
        Function GetText518() As String
            Return "#518"
        End Function
    End Module
End Namespace
