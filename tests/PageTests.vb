Imports System.IO
Imports Mono.Cecil
Imports Mono.Cecil.Cil
Imports Xunit

Public Class PageTests

    ''' <summary>Every content path that Form1's code names, read from its methods' IL, is a file under Dbs/.</summary>
    <Fact>
    Public Sub EveryPathInForm1NamesAFileInDbs()
        Dim module1 = ModuleDefinition.ReadModule(GetType(Form1).Assembly.Location)
        Dim paths = (From method In module1.GetType("Türkler.Form1").Methods
                     Where method.HasBody
                     From instruction In method.Body.Instructions
                     Where instruction.OpCode = OpCodes.Ldstr
                     Let path = CStr(instruction.Operand)
                     Where path.StartsWith("C:\WINDOWS\system32\Dbs\")
                     Select path).Distinct().ToList()
        Assert.Equal(421, paths.Count)
        Assert.Empty(paths.Where(Function(path) Not File.Exists(path)))
    End Sub
End Class
