<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Finkel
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
        Me.lbl_finkel = New System.Windows.Forms.Label()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_finkel
        '
        Me.lbl_finkel.Location = New System.Drawing.Point(12, 12)
        Me.lbl_finkel.Name = "lbl_finkel"
        Me.lbl_finkel.Size = New System.Drawing.Size(360, 95)
        Me.lbl_finkel.TabIndex = 1
        Me.lbl_finkel.Text = "Irving Finkel, born in London in 1951, is a British philologist and Assyriologist. As a curator in the Middle East department of the British Museum he has charge of the museum's cuneiform tablets. He is a scholar of ancient board games: he read the rules of the Royal Game of Ur from a Babylonian cuneiform tablet, and he has written and edited books on the history of board games."
        '
        'btn_ok
        '
        Me.btn_ok.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btn_ok.Location = New System.Drawing.Point(297, 115)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(75, 23)
        Me.btn_ok.TabIndex = 0
        Me.btn_ok.Text = "OK"
        Me.btn_ok.UseVisualStyleBackColor = True
        '
        'Finkel
        '
        Me.AcceptButton = Me.btn_ok
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btn_ok
        Me.ClientSize = New System.Drawing.Size(384, 150)
        Me.Controls.Add(Me.btn_ok)
        Me.Controls.Add(Me.lbl_finkel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Finkel"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About Professor Irving Finkel"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_finkel As System.Windows.Forms.Label
    Friend WithEvents btn_ok As System.Windows.Forms.Button

End Class
