Partial Class Form1

    ' Placeholder until issues 6 and 7 writes this layout part.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart29()
    End Sub
End Class
