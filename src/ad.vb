''' <summary>
''' Finds Active Directory users and groups by account name under a given directory entry, and
''' checks a user's group membership through the user's memberOf values. Search terms are escaped
''' before they go into LDAP filters. Lookups return Nothing when no entry matches or the search
''' throws. GetUser and GetGroup produce the entries that IsUserInGroup and UserAtt take.
''' </summary>
Module ad
    Dim logfile As System.IO.StreamWriter
    Dim pwdfile As System.IO.StreamReader

    ''' <summary>
    ''' Replaces backslash, asterisk, parentheses and NUL with a backslash plus two hex digits, so a
    ''' name cannot change the filter's structure. For example, a*(b becomes a\2a\28b. Each
    ''' character is visited once, so the backslashes added here are not escaped again. Nothing is
    ''' passed through unchanged.
    ''' </summary>
    Private Function EscapeLdapFilter(ByVal value As String) As String
        If value Is Nothing Then
            Return value
        End If

        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In value
            Select Case c
                Case "\"c
                    sb.Append("\5c")
                Case "*"c
                    sb.Append("\2a")
                Case "("c
                    sb.Append("\28")
                Case ")"c
                    sb.Append("\29")
                Case ChrW(0)
                    sb.Append("\00")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString
    End Function

    Function GetGroup(ByVal de As System.DirectoryServices.DirectoryEntry, ByVal groupName As String) As System.DirectoryServices.DirectoryEntry
        Dim deSearch As New System.DirectoryServices.DirectorySearcher(de)

        deSearch.Filter = "(&(objectClass=group)(SAMAccountName=" & EscapeLdapFilter(groupName) & "))"

        Try
            ' FindOne gives only the first match, so a duplicate account name yields one arbitrary
            ' entry.
            Dim result As System.DirectoryServices.SearchResult = deSearch.FindOne
            If result Is Nothing Then
                GetGroup = Nothing
            Else
                GetGroup = result.GetDirectoryEntry
            End If
        Catch ex As Exception
            GetGroup = Nothing
        End Try
    End Function


    Function GetUser(ByVal de As System.DirectoryServices.DirectoryEntry, ByVal login As String) As System.DirectoryServices.DirectoryEntry
        Try
            Dim deSearch As New System.DirectoryServices.DirectorySearcher(de)
            deSearch.Filter = "(&(objectClass=User)(sAMAccountName=" & EscapeLdapFilter(login) & "))"
            Dim result As System.DirectoryServices.SearchResult = deSearch.FindOne
            If result Is Nothing Then
                GetUser = Nothing
            Else
                GetUser = result.GetDirectoryEntry
            End If
        Catch ex As Exception
            GetUser = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Membership is an exact string match between each memberOf value and the group's
    ''' distinguishedName. Only groups listed in memberOf are checked, and nested groups are not
    ''' followed.
    ''' </summary>
    Function IsUserInGroup(ByVal user As System.DirectoryServices.DirectoryEntry, ByVal group As System.DirectoryServices.DirectoryEntry) As Boolean
        If group Is Nothing Or user Is Nothing Then
            Return False
        End If

        Dim ds As System.DirectoryServices.PropertyValueCollection
        ds = user.Properties("memberOf")

        If ds Is Nothing Then
            Return False
        End If

        ' A user with no memberOf values counts as being in no group.
        If ds.Count = 0 Then
            Return False
        End If

        Dim o As Object
        For Each o In ds
            If o.ToString = group.Properties("distinguishedName").Value.ToString Then
                Return True
            End If
        Next

        Return False
    End Function

    Function UserAtt(ByVal user As System.DirectoryServices.DirectoryEntry, ByVal group As System.DirectoryServices.DirectoryEntry, ByVal att As String) As String
        If group Is Nothing Or user Is Nothing Then
            Return False
        End If

        Dim ds As System.DirectoryServices.PropertyValueCollection
        ds = user.Properties("memberOf")

        If ds Is Nothing Then
            Return False
        End If

        If ds.Count = 0 Then
            Return False
        End If

        Dim o As Object
        ' The body returns on its first pass, so the attribute is read once no matter how many
        ' groups the user has.
        For Each o In ds.Value
            If user.Properties(att).Value Is Nothing Then
                Return False
            End If
            Return user.Properties(att).Value.ToString
        Next

        Return False
    End Function
End Module
