Partial Class Form1

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart52()
        Me.ComboBox81.Items.AddRange(New Object() {"0", "1", "2", "3", "01", "02", "03", "12", "13", "23", "012", "013", "023", "123"})
    End Sub
End Class
