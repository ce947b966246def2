<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnCleanHead = New System.Windows.Forms.Button
        Me.btnContrast = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnCleanHead
        '
        Me.btnCleanHead.Location = New System.Drawing.Point(12, 12)
        Me.btnCleanHead.Name = "btnCleanHead"
        Me.btnCleanHead.Size = New System.Drawing.Size(125, 23)
        Me.btnCleanHead.TabIndex = 0
        Me.btnCleanHead.Text = "Limpiar cabezal"
        '
        'btnContrast
        '
        Me.btnContrast.Location = New System.Drawing.Point(143, 12)
        Me.btnContrast.Name = "btnContrast"
        Me.btnContrast.Size = New System.Drawing.Size(125, 23)
        Me.btnContrast.TabIndex = 1
        Me.btnContrast.Text = "Contraste"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(280, 47)
        Me.Controls.Add(Me.btnCleanHead)
        Me.Controls.Add(Me.btnContrast)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Printer100"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCleanHead As System.Windows.Forms.Button
    Friend WithEvents btnContrast As System.Windows.Forms.Button
End Class
