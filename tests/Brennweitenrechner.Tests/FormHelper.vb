Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Raises a control's protected events as a user or the timer would.</summary>
Friend Module FormHelper

    Friend Sub Raise(ByVal target As Object, ByVal eventName As String, ByVal args As EventArgs)
        target.GetType().GetMethod("On" & eventName, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {args})
    End Sub

End Module
