Imports System.Reflection

''' <summary>Calls that reach private members of the forms, and the answer to a modal window. Both test projects compile it.</summary>
Module FormHelpers
    Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    Public Function CallPrivate(target As Object, name As String, ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, Hidden).Invoke(target, args)
    End Function

    Public Function Field(target As Object, name As String) As Object
        Dim t = target.GetType()
        While t.GetField(name, Hidden) Is Nothing
            t = t.BaseType
        End While
        Return t.GetField(name, Hidden).GetValue(target)
    End Function

    ''' <summary>Runs act on the next form of type T that a modal loop shows; act closes it.</summary>
    Public Function WhenShown(Of T As Form)(act As Action(Of T)) As Timer
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Dim tm As New Timer With {.Interval = 50}
        AddHandler tm.Tick, Sub()
                                Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(o) Not before.Contains(o))
                                If f IsNot Nothing AndAlso f.Visible Then
                                    tm.Stop()
                                    act(f)
                                End If
                            End Sub
        tm.Start()
        Return tm
    End Function
End Module
