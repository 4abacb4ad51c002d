Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Folders made for one test, and the calls that reach private members.</summary>
Module TestProject
    Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    Public Function NewFolder() As String
        Dim d = Path.Combine(Path.GetTempPath(), "hpm-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    Public Function CallPrivate(target As Object, name As String, ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, Hidden).Invoke(target, args)
    End Function
End Module
