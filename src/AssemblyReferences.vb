' Stand-in for the program's hidden string table. By the owner's rule the table is not decoded
' here: this holds no strings, decodes nothing, and every lookup throws, naming the id.
Friend NotInheritable Class AssemblyReferences
    Friend Shared Function yv(ByVal id As Integer) As String
        Throw New NotSupportedException("The hidden string table is not available: id " & id)
    End Function
End Class
