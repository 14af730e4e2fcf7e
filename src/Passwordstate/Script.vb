Namespace Passwordstate

    Public Class Script

        Private Const PasswordResetType As String = "Password Reset"
        Private Const ValidationType As String = "Validation"

        ''' <summary>
        ''' The scripts of the chosen types whose name contains ScriptName (PartialNameMatch) or equals it.
        ''' </summary>
        Public Shared Function QueryScripts(ByVal ScriptName As String, ByVal PasswordResetScripts As Boolean, ByVal ValidationScripts As Boolean, ByVal PartialNameMatch As Boolean) As DataTable
            Return Common.QueryTable("Scripts", Function(row) _
                ((PasswordResetScripts AndAlso row("ScriptType") = PasswordResetType) OrElse (ValidationScripts AndAlso row("ScriptType") = ValidationType)) AndAlso
                If(PartialNameMatch, row("ScriptName").ToString.Contains(ScriptName), row("ScriptName") = ScriptName))
        End Function

        ''' <summary>The ID of the validation script with that name, or 0 when there is none.</summary>
        Public Shared Function GetValidationScriptID(ByVal ScriptName As String, ByVal ExactNameMatch As Boolean) As Integer
            Dim scripts As DataTable = QueryScripts(ScriptName, False, True, Not ExactNameMatch)
            Return If(scripts.Rows.Count = 0, 0, CInt(scripts.Rows(0)("ScriptID")))
        End Function

    End Class

End Namespace
