' Compiles VB.NET or C# source text into an in-memory library and creates objects from an assembly
' by interface name. CompileFromSource picks a CodeDom provider by language and hands it to
' CompileFromProvider, which sets the compiler options and references. CreateImplementation takes
' any assembly and is not called by the other two.
Partial Public NotInheritable Class SourceCompiler
    Public Shared Function CompileFromSource(ByVal code As String, ByVal reference As String, ByVal type As SourceLanguage) As CodeDom.Compiler.CompilerResults
        Dim provider As CodeDom.Compiler.CodeDomProvider = Nothing
        Select Case type
            Case SourceLanguage.VB_NET
                provider = New Microsoft.VisualBasic.VBCodeProvider
            Case SourceLanguage.CSHARP
                provider = New Microsoft.CSharp.CSharpCodeProvider
        End Select
        ' A language value outside both cases leaves provider as Nothing, so CreateCompiler fails with
        ' a NullReferenceException.
        Return CompileFromProvider(code, reference, provider)
    End Function
    Public Shared Function CompileFromProvider(ByVal code As String, ByVal reference As String, ByVal compiler As CodeDom.Compiler.CodeDomProvider) As CodeDom.Compiler.CompilerResults
        Dim codeCompiler As CodeDom.Compiler.ICodeCompiler = compiler.CreateCompiler()
        Dim cp As New CodeDom.Compiler.CompilerParameters
        With cp
            .GenerateExecutable = False
            .GenerateInMemory = True
            .IncludeDebugInformation = False
            ' A Nothing or empty reference adds no extra assembly.
            If reference IsNot Nothing AndAlso reference.Length <> 0 Then
                .ReferencedAssemblies.Add(reference)
            End If

            .ReferencedAssemblies.Add("interfaces.dll")
            ' Adds the running assembly's simple name with ".dll", so the compiled source can use
            ' its types.
            .ReferencedAssemblies.Add(System.Reflection.Assembly.GetExecutingAssembly.GetName.Name & ".dll")
        End With
        Return codeCompiler.CompileAssemblyFromSource(cp, code)
    End Function
    Public Shared Function CreateImplementation(ByVal referencedAssembly As System.Reflection.Assembly, ByVal [interface] As String) As Object
        Dim tp As Type
        For Each tp In referencedAssembly.GetTypes
            ' The interface name is matched ignoring case, and the first matching type in GetTypes
            ' order wins.
            If tp.GetInterface([interface], True) IsNot Nothing Then
                Return referencedAssembly.CreateInstance(tp.FullName)
            End If
        Next
        ' Reached when no type implements the interface.
        Return Nothing
    End Function

End Class
