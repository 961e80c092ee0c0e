<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChoosePlayers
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
        Me.lbl_player1 = New System.Windows.Forms.Label()
        Me.lbl_player2 = New System.Windows.Forms.Label()
        Me.txt_player1 = New System.Windows.Forms.TextBox()
        Me.txt_player2 = New System.Windows.Forms.TextBox()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.btn_cancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_player1
        '
        Me.lbl_player1.AutoSize = True
        Me.lbl_player1.Location = New System.Drawing.Point(12, 15)
        Me.lbl_player1.Name = "lbl_player1"
        Me.lbl_player1.Size = New System.Drawing.Size(84, 13)
        Me.lbl_player1.TabIndex = 0
        Me.lbl_player1.Text = "Player 1 (blue):"
        '
        'lbl_player2
        '
        Me.lbl_player2.AutoSize = True
        Me.lbl_player2.Location = New System.Drawing.Point(12, 45)
        Me.lbl_player2.Name = "lbl_player2"
        Me.lbl_player2.Size = New System.Drawing.Size(94, 13)
        Me.lbl_player2.TabIndex = 2
        Me.lbl_player2.Text = "Player 2 (purple):"
        '
        'txt_player1
        '
        Me.txt_player1.Location = New System.Drawing.Point(120, 12)
        Me.txt_player1.Name = "txt_player1"
        Me.txt_player1.Size = New System.Drawing.Size(160, 20)
        Me.txt_player1.TabIndex = 1
        '
        'txt_player2
        '
        Me.txt_player2.Location = New System.Drawing.Point(120, 42)
        Me.txt_player2.Name = "txt_player2"
        Me.txt_player2.Size = New System.Drawing.Size(160, 20)
        Me.txt_player2.TabIndex = 3
        '
        'btn_ok
        '
        Me.btn_ok.Location = New System.Drawing.Point(124, 76)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(75, 23)
        Me.btn_ok.TabIndex = 4
        Me.btn_ok.Text = "OK"
        Me.btn_ok.UseVisualStyleBackColor = True
        '
        'btn_cancel
        '
        Me.btn_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_cancel.Location = New System.Drawing.Point(205, 76)
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.Size = New System.Drawing.Size(75, 23)
        Me.btn_cancel.TabIndex = 5
        Me.btn_cancel.Text = "Cancel"
        Me.btn_cancel.UseVisualStyleBackColor = True
        '
        'ChoosePlayers
        '
        Me.AcceptButton = Me.btn_ok
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btn_cancel
        Me.ClientSize = New System.Drawing.Size(292, 111)
        Me.Controls.Add(Me.btn_cancel)
        Me.Controls.Add(Me.btn_ok)
        Me.Controls.Add(Me.txt_player2)
        Me.Controls.Add(Me.txt_player1)
        Me.Controls.Add(Me.lbl_player2)
        Me.Controls.Add(Me.lbl_player1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ChoosePlayers"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "New Game"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_player1 As System.Windows.Forms.Label
    Friend WithEvents lbl_player2 As System.Windows.Forms.Label
    Friend WithEvents txt_player1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_player2 As System.Windows.Forms.TextBox
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents btn_cancel As System.Windows.Forms.Button

End Class
