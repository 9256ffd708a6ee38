Partial Class Form1

    ' Placeholder until issue 10 writes this layout part.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart56()
    End Sub
End Class
