''' <summary>
''' Runs a self-closing progress dialog: Reset sets a 0–2000 bar and restarts the 200 ms timer, each
''' tick adds 100, OK or Cancel close early with the matching DialogResult, and SetTitle sets the
''' label.
''' </summary>
Public Class Operations
    Dim iVal As Integer
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Operations_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ProgressBar1.Increment(100)
        iVal += 100
        ' The bar stops at 2000 after 20 ticks while iVal keeps counting, so the form closes on
        ' tick 24 (iVal 2400 > 2300), about 4.8 seconds after Reset.
        If ProgressBar1.Value = ProgressBar1.Maximum And iVal > ProgressBar1.Maximum + 300 Then
            Me.Close()
        End If
    End Sub

    Sub Reset()
        ProgressBar1.Value = 0
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 2000

        ProgressBar1.Step = 100

        Timer1.Enabled = False
        Timer1.Interval = 200
        Timer1.Enabled = True
        iVal = 0
    End Sub

    Sub SetTitle(ByVal sTitle As String)
        Label1.Text = sTitle
    End Sub

End Class
