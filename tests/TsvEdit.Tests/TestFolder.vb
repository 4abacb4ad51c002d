Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>A folder of .tsv files made for one test, and the program's command line.</summary>
Module TestFolder
    ''' <summary>
    ''' Non-public instance members, used to reach the application's stored argument list.
    ''' </summary>
    Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    Public Function Make() As String
        Dim d = Path.Combine(Path.GetTempPath(), "tsvedit-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(d, "sub"))
        ' a.tsv has two rows of three columns and b.tsv has one row of two columns. The tests
        ' assert on these exact values.
        File.WriteAllText(Path.Combine(d, "a.tsv"), "1" & vbTab & "A" & vbTab & "x" & vbCrLf & "2" & vbTab & "B" & vbTab & "y" & vbCrLf)
        File.WriteAllText(Path.Combine(d, "sub", "b.tsv"), "7" & vbTab & "C" & vbCrLf)
        Return d
    End Function

    Public Sub SetArgs(ParamArray args() As String)
        ' This overwrites ConsoleApplicationBase's private arguments field, so My.Application sees
        ' args as its command line. Because this is shared state, test parallelization is turned
        ' off.
        GetType(ApplicationServices.ConsoleApplicationBase).GetField("arguments", Hidden) _
            .SetValue(Global.TsvEdit.My.MyProject.Application, New ObjectModel.ReadOnlyCollection(Of String)(args))
    End Sub
End Module
