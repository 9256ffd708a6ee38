' The program's own start: Form1 as My.Application creates it.
Public Class StartTests
    Inherits Form1Test
    <Fact>
    Public Sub Start_builds_the_window_and_the_number_sets_in_the_free_edition()
        Using f As New Form1
            Assert.True(f.TabControl2.TabPages.Count > 5)
            Assert.True(启动标识)
            Assert.NotEmpty(直选全集)
            Assert.NotEmpty(组选全集)
            Assert.True(f.免费版)
        End Using
    End Sub
End Class
