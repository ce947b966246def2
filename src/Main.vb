''' <summary>
''' Buttons open two modal dialogs; the contrast dialog receives the value kept in iContrast and, on
''' OK, hands back the new one.
''' </summary>
Public Class Main
    Dim iContrast As Integer

    Private Sub btnCleanHead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCleanHead.Click
        Operations.Reset()
        Operations.ShowDialog(Me)
    End Sub

    Private Sub btnContrast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContrast.Click
        ' Zero until the first choice; SetContrast maps it to 35.
        If SetContrast.ShowDialog(iContrast) = Windows.Forms.DialogResult.OK Then
            ' After Cancel, iContrast keeps the last accepted value, so the dialog reopens there.
            iContrast = SetContrast.TrackBar1.Value
        End If
    End Sub

End Class
