Partial Class Form1

    ' Placeholder until issue 8 writes this layout part.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart47()
    End Sub
End Class
