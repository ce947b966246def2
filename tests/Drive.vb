<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real dialogs as a user does: a Timer started before the modal call runs each step in turn
''' on the UI thread, once the dialog is shown. A step that returns False is tried again at the next tick.
''' When a step throws, or after 30 s, the open forms are closed, topmost first, and the test fails instead of hanging.
''' </summary>
Module Drive
    Function Run(ByVal dlg As Form, ByVal show As Func(Of DialogResult), ByVal ParamArray steps() As Func(Of Boolean)) As DialogResult
        Dim i As Integer = 0
        Dim failure As Exception = Nothing
        Dim clock = Stopwatch.StartNew()
        Using timer As New Timer With {.Interval = 100}
            Dim tick As EventHandler =
                Sub()
                    If failure Is Nothing Then
                        Try
                            If dlg.Visible AndAlso i < steps.Length AndAlso steps(i)() Then i += 1
                            If clock.Elapsed.TotalSeconds > 30 Then Throw New TimeoutException("step " & i & " never came to pass")
                        Catch ex As Exception
                            failure = ex
                        End Try
                    End If
                    If failure IsNot Nothing AndAlso Application.OpenForms.Count > 0 Then
                        Application.OpenForms(Application.OpenForms.Count - 1).Close()
                    End If
                End Sub
            AddHandler timer.Tick, tick
            timer.Start()
            Dim result = show()
            If failure IsNot Nothing Then Throw failure
            Assert.Equal(steps.Length, i)
            Return result
        End Using
    End Function

    ' The click is posted to the message loop, so that a click that opens a modal box does not hold the timer.
    Function Post(ByVal button As Button) As Boolean
        button.BeginInvoke(New MethodInvoker(AddressOf button.PerformClick))
        Return True
    End Function

    Function Dismiss(ByVal form As Form) As Boolean
        form.Close()
        Return True
    End Function

    Function Shown(Of F As Form)() As F
        Return Application.OpenForms.OfType(Of F)().FirstOrDefault(Function(form) form.Visible)
    End Function

    Function Shown(ByVal typeName As String) As Form
        Return Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(form) form.Visible AndAlso form.GetType().Name = typeName)
    End Function

    ' Answers the open MsgBox; False while none is open yet.
    Function Answer(ByVal result As DialogResult) As Boolean
        Dim box = Shown("MessageBoxForm")
        If box Is Nothing Then Return False
        box.DialogResult = result
        Return True
    End Function
End Module
