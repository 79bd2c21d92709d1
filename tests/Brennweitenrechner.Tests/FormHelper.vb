Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the program's forms as a user or the timer would.</summary>
Friend Module FormHelper

    ''' <summary>Raises a control's protected event, such as Click or Tick.</summary>
    Friend Sub Raise(ByVal target As Object, ByVal eventName As String, ByVal args As EventArgs)
        target.GetType().GetMethod("On" & eventName, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {args})
    End Sub

    ''' <summary>
    ''' Shows the form in a message loop of its own, as the program runs it, and takes one step on
    ''' each tick so that what a step sends is handled before the next; then closes it. A failed
    ''' step ends the loop and is thrown here.
    ''' </summary>
    Friend Sub RunSteps(ByVal form As Form, ByVal ParamArray steps() As Action)
        Dim failure As Exception = Nothing
        Dim nextStep = 0
        Using timer As New Timer() With {.Interval = 200}
            AddHandler timer.Tick,
                Sub()
                    Try
                        If nextStep < steps.Length Then
                            steps(nextStep)()
                            nextStep += 1
                            Return
                        End If
                    Catch ex As Exception
                        failure = ex
                    End Try
                    timer.Stop()
                    form.Close()
                End Sub
            AddHandler form.Shown, Sub() timer.Start()
            Application.Run(form)
        End Using
        If failure IsNot Nothing Then Throw failure
    End Sub

End Module
