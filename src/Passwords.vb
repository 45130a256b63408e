''' <summary>
''' The passwords that Song Bank remembers (FBPW, TPW, SBPassword) are kept in the user settings
''' encrypted for the current user (ProtectedData), never as plain text. An empty one stays empty.
''' </summary>
Module Passwords
    Public Function Protect(ByVal password As String) As String
        If password = "" Then Return ""
        Return Convert.ToBase64String(Security.Cryptography.ProtectedData.Protect(Text.Encoding.UTF8.GetBytes(password), Nothing, Security.Cryptography.DataProtectionScope.CurrentUser))
    End Function

    ''' <summary>The password kept by Protect; "" where there is none that this user can read.</summary>
    Public Function Unprotect(ByVal stored As String) As String
        Try
            Return Text.Encoding.UTF8.GetString(Security.Cryptography.ProtectedData.Unprotect(Convert.FromBase64String(stored), Nothing, Security.Cryptography.DataProtectionScope.CurrentUser))
        Catch
            Return ""
        End Try
    End Function
End Module
