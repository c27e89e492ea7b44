Imports System.IO

''' <summary>
''' compile.exe as a batch file runs it: SRC NAME ATR CTLDIR TYPE LICEXE [LIC] [MMDDYY]. Each run
''' starts the program's own entry point through BoxRunner in a fresh app folder holding compile.exe
''' and the compiler and FileSystemObject stand-ins, and reads the message boxes it showed. The
''' program upper-cases the source path, so the paths given are relative ones in upper case, from
''' the app folder.
''' </summary>
Public Class CompileTests
    Implements IDisposable

    Private ReadOnly work As String = Path.Combine(Path.GetTempPath(), "compile-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly app As String = Path.Combine(work, "app")

    Public Sub New()
        Directory.CreateDirectory(app)
        Directory.CreateDirectory(Path.Combine(work, "CTL"))
        Directory.CreateDirectory(Path.Combine(work, "SRC"))
        Dim here = AppDomain.CurrentDomain.BaseDirectory
        Dim suite = Path.GetFullPath(Path.Combine(here, "..", "..", "..", "..", "..", "bin"))
        For Each f In {"compile.exe", "BoxRunner.exe", "Scripting.dll"}.Select(Function(n) Path.Combine(here, n)).Concat(Directory.GetFiles(suite, "loadfdll*"))
            File.Copy(f, Path.Combine(app, Path.GetFileName(f)))
        Next
        File.WriteAllText(Path.Combine(work, "SRC", "MILL.SRC"), "*HEADER" & vbCrLf & ":SYSTEM=MILL" & vbCrLf)
        File.WriteAllText(Path.Combine(work, "SRC", "PLAIN.SRC"), "*HEADER" & vbCrLf)
        File.WriteAllText(Path.Combine(work, "MASTER.ATR"), "")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(work, True)
    End Sub

    ''' <summary>Runs compile.exe with the arguments and returns the message boxes, one a line.</summary>
    Private Function Run(answers As String, ParamArray args As String()) As String
        Dim psi As New ProcessStartInfo("mono", """" & Path.Combine(app, "BoxRunner.exe") & """ " & String.Join(" ", args.Select(Function(a) """" & a & """"))) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .WorkingDirectory = app}
        psi.EnvironmentVariables("BOXRUNNER_PROGRAM") = "compile.exe"
        psi.EnvironmentVariables("BOXRUNNER_ANSWERS") = answers
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Using p = Process.Start(psi)
            Dim output = p.StandardOutput.ReadToEnd()
            Assert.True(p.WaitForExit(60000))
            Return output.Trim()
        End Using
    End Function

    Private Function Args(source As String, ParamArray more As String()) As String()
        Return {"../SRC/" & source, "MILL", "../MASTER.ATR", "../CTL", "S", "../LICENSE.EXE"}.Concat(more).ToArray()
    End Function

    <Fact>
    Public Sub CompilesASource_PassesTheLicenceOn_AndCopiesItsKin()
        File.WriteAllText(Path.Combine(work, "SRC", "MILL.kin"), "kin")
        Dim messages = Run("OK", Args("MILL.SRC", "1234", "123130"))

        Assert.Equal("No errors: ../SRC/MILL.SRC - Post compiled successfully!", messages)
        Assert.Equal({"../SRC/MILL.SRC", "../MASTER.ATR", "../CTL", "S", app, "1234", "123130"}, File.ReadAllLines(Path.Combine(app, "loadfile.spc")))
        Assert.Equal("kin", File.ReadAllText(Path.Combine(work, "CTL", "MILL.kin")))
    End Sub

    ''' <summary>An include with no drive takes the source's: "..", as the relative path starts.</summary>
    <Fact>
    Public Sub CompilesASourceWhoseIncludeHasNoDrive()
        Directory.CreateDirectory(Path.Combine(work, "LIB"))
        File.WriteAllText(Path.Combine(work, "LIB", "A.INC"), "")
        File.WriteAllLines(Path.Combine(work, "SRC", "MILL.SRC"), {":SYSTEM=MILL", ":INCLUDE=\LIB\A.INC"})

        Assert.Equal("No errors: ../SRC/MILL.SRC - Post compiled successfully!", Run("OK", Args("MILL.SRC")))
        Assert.Equal("../SRC/MILL.SRC", File.ReadAllLines(Path.Combine(app, "loadfile.spc"))(0))
        Assert.Equal({":SYSTEM=MILL", ":INCLUDE=..\LIB\A.INC"}, File.ReadAllLines(Path.Combine(work, "SRC", "MILL.SRC")))
    End Sub

    <Fact>
    Public Sub ReportsTheErrorsTheCompilerFound()
        File.Delete(Path.Combine(work, "MASTER.ATR"))

        Assert.Equal("Error - in Open_Errors: The compiler found errors, do you want to view them?", Run("No", Args("MILL.SRC")))
        Assert.Equal({"Post compile of ../SRC/MILL.SRC", "Master.atr not found - ../MASTER.ATR"}, File.ReadAllLines(Path.Combine(app, "loadfile.err")))
    End Sub

    ''' <summary>A compiler that cannot write loadfile.err reports failure: the code's own Compile Error.</summary>
    <Fact>
    Public Sub ReportsACompilerThatCouldNotRun()
        Directory.CreateDirectory(Path.Combine(app, "loadfile.err"))

        Assert.Equal("Error: Compile Error", Run("OK", Args("MILL.SRC")))
    End Sub

    <Theory>
    <InlineData("", "Error: No Source path entered - Program will now exit!")>
    <InlineData("MILL.TXT", "compile: No SRC file was entered in your batch file")>
    <InlineData("PLAIN.SRC", "Error - in CompileSource: Not SRC source file - ")>
    <InlineData("MILL.SRC 1234 1331", "compile: Invalid Date - Please enter a valid Date in your batch file")>
    <InlineData("MILL.SRC 1234 133125", "compile: Invalid Date - Please enter a valid Date in your batch file")>
    Public Sub RefusesBadArguments(given As String, expected As String)
        Dim words = given.Split(" "c)
        Dim messages = If(given = "", Run("OK"), Run("OK", Args(words(0), words.Skip(1).ToArray())))

        Assert.StartsWith(expected, messages)
        Assert.False(File.Exists(Path.Combine(app, "loadfile.spc")))
    End Sub
End Class
