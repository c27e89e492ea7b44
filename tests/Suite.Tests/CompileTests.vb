Public Class CompileTests
    <Fact>
    Public Sub RefusesASourceThatIsNotSrc()
        Dim f As New compile.frmCompiler()
        f.SourcePath = "/tmp/x.txt"
        Using w As New DialogWatcher("OK")
            f.CompileSource()
            Assert.Equal("compile: No SRC file was entered in your batch file", w.Last)
        End Using
    End Sub
End Class
