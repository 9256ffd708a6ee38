Partial Class Form1

    ' Placeholder until issue 5 writes this layout part.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
    End Sub
End Class
