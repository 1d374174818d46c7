''' <summary>
''' Tests compile plugin source in Visual Basic and C#, load the resulting assembly and ask it for
''' an instance of a type that implements a named interface. IGreeter lives in the test assembly, so
''' passing that assembly's location lets plugin code implement it. The other tests cover compiling
''' with no reference, the error numbers reported for bad source, and the Nothing returned when no
''' type implements the name.
''' </summary>
Public Interface IGreeter
    Function Greet(ByVal name As String) As String
End Interface

Public Class SourceCompilerTests
    <Fact>
    Public Sub CompilesVisualBasicPluginAgainstGivenReference()
        Dim code As String = "Public Class Hello" & vbLf &
            "    Implements IGreeter" & vbLf &
            "    Public Function Greet(ByVal name As String) As String Implements IGreeter.Greet" & vbLf &
            "        Return ""Hello, "" & name" & vbLf &
            "    End Function" & vbLf &
            "End Class"
        Dim results = SourceCompiler.CompileFromSource(code, GetType(IGreeter).Assembly.Location, SourceLanguage.VB_NET)
        Assert.Empty(results.Errors)
        ' The lowercase name still finds IGreeter, so the test expects the interface name to match
        ' without regard to case.
        Dim plugin = CType(SourceCompiler.CreateImplementation(results.CompiledAssembly, "igreeter"), IGreeter)
        Assert.Equal("Hello, VB", plugin.Greet("VB"))
    End Sub

    <Fact>
    Public Sub CompilesCSharpPluginAgainstAppWithoutReference()
        ' SourceLanguage comes from App.dll, which every compile references.
        Dim code As String = "public class Plugin : System.ICloneable {" &
            " public object Clone() { return SourceLanguage.CSHARP; } }"
        Dim results = SourceCompiler.CompileFromSource(code, Nothing, SourceLanguage.CSHARP)
        Assert.Empty(results.Errors)
        Dim plugin = CType(SourceCompiler.CreateImplementation(results.CompiledAssembly, "ICloneable"), ICloneable)
        Assert.Equal(SourceLanguage.CSHARP, plugin.Clone())
    End Sub

    <Fact>
    Public Sub ReportsCompileErrorsAndMissingImplementation()
        ' Both sources use an undeclared y, giving BC30451 in Visual Basic and CS0103 in C#, and
        ' no assembly is expected.
        Dim vb = SourceCompiler.CompileFromSource("Public Class Broken : Dim x As Integer = y : End Class", "", SourceLanguage.VB_NET)
        Assert.Contains(vb.Errors.Cast(Of CodeDom.Compiler.CompilerError), Function(e) e.ErrorNumber = "BC30451")
        Assert.Null(vb.CompiledAssembly)
        Dim cs = SourceCompiler.CompileFromSource("public class Broken { int x = y; }", "", SourceLanguage.CSHARP)
        Assert.Contains(cs.Errors.Cast(Of CodeDom.Compiler.CompilerError), Function(e) e.ErrorNumber = "CS0103")
        Assert.Null(cs.CompiledAssembly)

        Dim ok = SourceCompiler.CompileFromSource("public class Plain { }", Nothing, SourceLanguage.CSHARP)
        ' Plain implements nothing, so no instance can be made and Nothing is expected.
        Assert.Null(SourceCompiler.CreateImplementation(ok.CompiledAssembly, "IGreeter"))
    End Sub
End Class
