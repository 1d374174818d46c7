' A caller of App.dll: compiles a Visual Basic and a C# plugin that implement its IShout, runs
' each, then shows the errors of a source with a mistake.
Public Interface IShout
    Function Shout(ByVal text As String) As String
End Interface

Module Example
    Sub Main()
        ' The plugin sources name IShout, so each compile is given the path of the assembly that
        ' defines it as a reference.
        Dim host As String = GetType(IShout).Assembly.Location
        Dim vb As String = "Public Class VbShout" & vbLf & "Implements IShout" & vbLf &
            "Public Function Shout(ByVal text As String) As String Implements IShout.Shout" & vbLf &
            "Return text.ToUpper() & ""!""" & vbLf & "End Function" & vbLf & "End Class"
        Dim cs As String = "public class CsShout : IShout { public string Shout(string text) { return text.ToUpper() + ""!!""; } }"
        Run("Visual Basic", vb, host, SourceLanguage.VB_NET)
        Run("C#", cs, host, SourceLanguage.CSHARP)
        ' Broken names IShout but never defines Shout, so this run shows the error listing instead
        ' of a plugin.
        Run("Broken Visual Basic", "Public Class Broken : Implements IShout : End Class", host, SourceLanguage.VB_NET)
    End Sub

    Sub Run(ByVal title As String, ByVal code As String, ByVal host As String, ByVal language As SourceLanguage)
        Dim results = SourceCompiler.CompileFromSource(code, host, language)
        ' After errors there is no assembly to load, so the errors are printed and the plugin step
        ' is skipped.
        If results.Errors.HasErrors Then
            Console.WriteLine(title & " plugin did not compile:")
            For Each e As CodeDom.Compiler.CompilerError In results.Errors
                Console.WriteLine("  " & e.ErrorNumber & ": " & e.ErrorText)
            Next
            Return
        End If
        Dim plugin = CType(SourceCompiler.CreateImplementation(results.CompiledAssembly, "IShout"), IShout)
        ' For "hello" the Visual Basic plugin prints HELLO! and the C# one prints HELLO!!.
        Console.WriteLine(title & " plugin: " & plugin.Shout("hello"))
    End Sub
End Module
