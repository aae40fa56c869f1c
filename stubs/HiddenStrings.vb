' Stand-in for the hidden-string helper that a code protector puts into the program's build.
' It decodes nothing: it hands back the string's number as text, so that its callers run.
Namespace Protection

    Friend Class HiddenStrings

        Friend Shared Function GetString(id As Integer) As String
            Return id.ToString()
        End Function
    End Class
End Namespace
