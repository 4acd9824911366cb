' Stand-in for the outside KeyManagement library (the CD-key validator), which can't be had here.
' It is a stand-in that refuses every key, so the licence check stays in force: no key is ever
' accepted and the program stays in demo mode.
Namespace KeyManagement

    Public Class CDKeyValidator

        ''' <summary>Whether key is a valid CD key: never, here.</summary>
        Public Shared Function IsValid(ByVal key As String) As Boolean
            Return False
        End Function

    End Class

End Namespace
