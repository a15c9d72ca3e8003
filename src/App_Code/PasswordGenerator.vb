Namespace Passwordstate

    Public Class PasswordGenerator

        ''' <summary>The generators whose name holds any of the given words; an empty word matches them all.</summary>
        Public Shared Function QueryPasswordGenerators(ByVal nameContains As String()) As DataTable
            Return Database.Query("SELECT ""GeneratorName"", ""PasswordGeneratorID"", ""GeneratorDescription"" FROM passwordgenerators " &
                                  "WHERE ""GeneratorName"" ILIKE ANY(@p0) ORDER BY ""GeneratorName""", CObj(nameContains.Select(Function(word) "%" & word & "%").ToArray()))
        End Function

    End Class

    Public Class PasswordStrengthPolicy

        ''' <summary>The policies whose name holds any of the given words; an empty word matches them all.</summary>
        Public Shared Function QueryPasswordStrengthPolicy(ByVal nameContains As String()) As DataTable
            Return Database.Query("SELECT ""PolicyName"", ""PasswordStrengthPolicyID"", ""PolicyDescription"" FROM passwordstrengthpolicies " &
                                  "WHERE ""PolicyName"" ILIKE ANY(@p0) ORDER BY ""PolicyName""", CObj(nameContains.Select(Function(word) "%" & word & "%").ToArray()))
        End Function

    End Class

End Namespace
