''' <summary>
''' Drives Main through its buttons with Run and finds the dialogs they open with Shown. Choose
''' builds a step that records where SetContrast opened, moves its slider and accepts or cancels.
''' The closed check holds each next click until that dialog has gone. The Operations test waits for
''' its dialog to appear and then vanish before it closes Main.
''' </summary>
Public Class MainTests

    ' Waits for Contraste's dialog, notes the value it opened at, moves the slider and presses a button.
    Private Function Choose(ByVal opened As List(Of Integer), ByVal iValue As Integer, ByVal accept As Boolean) As Func(Of Boolean)
        Return Function()
                   Dim dlg = Shown(Of SetContrast)()
                   If dlg Is Nothing Then Return False
                   opened.Add(dlg.TrackBar1.Value)
                   dlg.TrackBar1.Value = iValue
                   Return Post(If(accept, dlg.OK_Button, dlg.Cancel_Button))
               End Function
    End Function

    <Fact>
    Sub ContrasteKeepsTheAcceptedValue()
        Using main As New Main
            Dim opened As New List(Of Integer)
            Dim closed As Func(Of Boolean) = Function() Shown(Of SetContrast)() Is Nothing
            Run(main, Function() main.ShowDialog(),
                Function() Post(main.btnContrast), Choose(opened, 45, True),
                Function() closed() AndAlso Post(main.btnContrast), Choose(opened, 40, False),
                Function() closed() AndAlso Post(main.btnContrast), Choose(opened, 45, False),
                Function() closed() AndAlso Dismiss(main))
            ' 35 comes from the first opening at zero, then 45 twice, because cancelling at 40
            ' left the accepted 45 in place.
            Assert.Equal({35, 45, 45}, opened)
        End Using
    End Sub

    <Fact>
    Sub LimpiarCabezalRunsOperationsToItsEnd()
        Using main As New Main
            Dim ops As Operations = Nothing
            Run(main, Function() main.ShowDialog(),
                Function() Post(main.btnCleanHead),
                Function()
                    ops = Shown(Of Operations)()
                    ' Returning False repeats this step until the dialog is visible; ops is kept
                    ' for the next step and the final assertion.
                    Return ops IsNot Nothing
                End Function,
                Function() Not ops.Visible AndAlso Dismiss(main))
            Assert.Equal(ops.ProgressBar1.Maximum, ops.ProgressBar1.Value)
        End Using
    End Sub

End Class
