' Stand-in: the encoded table behind StringStore.Table.GetString is not in the sources; every id gives empty text and nothing is decoded.
Friend NotInheritable Class StringStore
    Friend Shared ReadOnly Table As New StringStore

    Friend Function GetString(ByVal id As Integer) As String
        Return ""
    End Function
End Class
