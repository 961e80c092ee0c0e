<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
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
        Me.lbl_title = New System.Windows.Forms.Label()
        Me.lbl_game = New System.Windows.Forms.Label()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_title
        '
        Me.lbl_title.Location = New System.Drawing.Point(12, 12)
        Me.lbl_title.Name = "lbl_title"
        Me.lbl_title.Size = New System.Drawing.Size(360, 20)
        Me.lbl_title.TabIndex = 1
        '
        'lbl_game
        '
        Me.lbl_game.Location = New System.Drawing.Point(12, 40)
        Me.lbl_game.Name = "lbl_game"
        Me.lbl_game.Size = New System.Drawing.Size(360, 120)
        Me.lbl_game.TabIndex = 2
        Me.lbl_game.Text = "Zohn Ahl is a race game for two players, blue and purple. Each has one pawn on a ring of 28 places; both start at the start place, blue runs round one way and purple the other way, and after the last place the pawn comes home to the start. The spinner moves the pawn 1, 2, 3, 6 or 10 places, and its faces 1 blue, 3 blue, 6 and 10 give an extra turn. A pawn that ends its move on the other pawn whips it back to the start. Each lap takes one of the opponent's eight counters, and who takes the last one wins."
        '
        'btn_ok
        '
        Me.btn_ok.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btn_ok.Location = New System.Drawing.Point(297, 168)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(75, 23)
        Me.btn_ok.TabIndex = 0
        Me.btn_ok.Text = "OK"
        Me.btn_ok.UseVisualStyleBackColor = True
        '
        'frmAbout
        '
        Me.AcceptButton = Me.btn_ok
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btn_ok
        Me.ClientSize = New System.Drawing.Size(384, 203)
        Me.Controls.Add(Me.btn_ok)
        Me.Controls.Add(Me.lbl_game)
        Me.Controls.Add(Me.lbl_title)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAbout"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About Zohn Ahl"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_title As System.Windows.Forms.Label
    Friend WithEvents lbl_game As System.Windows.Forms.Label
    Friend WithEvents btn_ok As System.Windows.Forms.Button

End Class
