' Stand-in for the hidden-string accessor: the program's own strings are hidden and are not
' decoded here. Every id gives an empty string.
Namespace Global.vJiGl01UUJfXfNWas3
    Public Class DyyVDbaRvM1YfIq9il
        Public Shared Function KX0HrYNeb(ByVal id As Integer) As String
            Return String.Empty
        End Function
    End Class
End Namespace
