' Stand-in: the encoded table behind ProtectedStrings.Table.Read is not in the sources; every id gives empty text and nothing is decoded.
Friend NotInheritable Class ProtectedStrings
    Friend Shared ReadOnly Table As New ProtectedStrings

    Friend Function Read(ByVal id As Integer) As String
        Return ""
    End Function
End Class
