''' <summary>
''' Tests each dialog on its own through Run. Operations must show the title it was set to and end
''' with its bar full. SetContrast must open at 35 when given zero, show the slider value in its
''' label, and return OK or Cancel from its buttons. Above 50, it must close with OK only after a
''' Yes to its confirmation box.
''' </summary>
Public Class DialogsTests

    <Fact>
    Sub OperationsShowsTitleFillsBarAndClosesByItself()
        Using dlg As New Operations
            Dim shownTitle As String = Nothing
            dlg.SetTitle("Probando")
            dlg.Reset()
            ' No step closes this dialog, so Run returns only if Operations closes itself;
            ' otherwise the 30 s timeout fails the test.
            Run(dlg, Function() dlg.ShowDialog(),
                Function()
                    shownTitle = dlg.Label1.Text
                    Return True
                End Function)
            Assert.Equal("Probando", shownTitle)
            Assert.Equal(dlg.ProgressBar1.Maximum, dlg.ProgressBar1.Value)
        End Using
    End Sub

    <Fact>
    Sub SetContrastOpensAt35FollowsSliderAcceptsAndCancels()
        Using dlg As New SetContrast
            Dim result = Run(dlg, Function() dlg.ShowDialog(0),
                Function()
                    Assert.Equal(35, dlg.TrackBar1.Value)
                    Assert.Equal("35", dlg.lblValue.Text)
                    dlg.TrackBar1.Value = 50
                    Assert.Equal("50", dlg.lblValue.Text)
                    Return Post(dlg.OK_Button)
                End Function)
            Assert.Equal(DialogResult.OK, result)
            Assert.Equal(50, dlg.TrackBar1.Value)

            ' The same instance is shown again at 40 and cancelled, and only the returned result
            ' is checked.
            Assert.Equal(DialogResult.Cancel, Run(dlg, Function() dlg.ShowDialog(40), Function() Post(dlg.Cancel_Button)))
        End Using
    End Sub

    <Fact>
    Sub SetContrastAbove50AsksConfirmation()
        Using dlg As New SetContrast
            ' No leaves the dialog open: the third step runs only while it is still shown.
            Dim result = Run(dlg, Function() dlg.ShowDialog(60),
                Function() Post(dlg.OK_Button),
                Function() Answer(DialogResult.No),
                Function() Shown("MessageBoxForm") Is Nothing AndAlso Post(dlg.OK_Button),
                Function() Answer(DialogResult.Yes))
            Assert.Equal(DialogResult.OK, result)
            Assert.Equal(60, dlg.TrackBar1.Value)
        End Using
    End Sub

End Class
