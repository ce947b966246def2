''' <summary>
''' Asks for a contrast value on TrackBar1: the ShowDialog overload presets slider and label, the
''' label tracks each slider move, and values above 50 need a confirmation before OK returns.
''' </summary>
Public Class SetContrast

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If TrackBar1.Value > 50 Then
            ' Answering No keeps the dialog open so the value can be lowered.
            If MsgBox("Valores de contraste superiores a 50 puede reducir la vida útil del cabezal de su impresora, confirma que desea continuar?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Advertencia") = MsgBoxResult.No Then Exit Sub
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        lblValue.Text = CStr(TrackBar1.Value)
    End Sub

    Public Overloads Function ShowDialog(ByVal iValue As Integer) As DialogResult
        If iValue = 0 Then iValue = TrackBar1.Minimum

        ' Set directly because assigning the slider its current value raises no ValueChanged.
        lblValue.Text = CStr(iValue)
        TrackBar1.Value = iValue
        Return MyBase.ShowDialog()
    End Function
End Class
