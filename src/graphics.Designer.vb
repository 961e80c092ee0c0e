<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class graphics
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(graphics))
        Me.die_gif = New System.Windows.Forms.PictureBox()
        Me.spinner_enabled = New System.Windows.Forms.PictureBox()
        Me.spinner_disabled = New System.Windows.Forms.PictureBox()
        Me.spinner_gotfocus = New System.Windows.Forms.PictureBox()
        Me.spinner_1Blue = New System.Windows.Forms.PictureBox()
        Me.spinner_1Red = New System.Windows.Forms.PictureBox()
        Me.spinner_2 = New System.Windows.Forms.PictureBox()
        Me.spinner_3Blue = New System.Windows.Forms.PictureBox()
        Me.spinner_3Red = New System.Windows.Forms.PictureBox()
        Me.spinner_6 = New System.Windows.Forms.PictureBox()
        Me.spinner_10 = New System.Windows.Forms.PictureBox()
        Me.pb_new = New System.Windows.Forms.PictureBox()
        Me.pb_new_gotfocus = New System.Windows.Forms.PictureBox()
        Me.pb_stop_enabled = New System.Windows.Forms.PictureBox()
        Me.pb_stop_disabled = New System.Windows.Forms.PictureBox()
        Me.pb_stop_gotfocus = New System.Windows.Forms.PictureBox()
        CType(Me.die_gif, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinner_enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinner_disabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinner_gotfocus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinner_1Blue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinner_1Red, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinner_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinner_3Blue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinner_3Red, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinner_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinner_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_new, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_new_gotfocus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_stop_enabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_stop_disabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_stop_gotfocus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'die_gif
        '
        Me.die_gif.Image = CType(resources.GetObject("die_gif.Image"), System.Drawing.Image)
        Me.die_gif.Location = New System.Drawing.Point(12, 12)
        Me.die_gif.Name = "die_gif"
        Me.die_gif.Size = New System.Drawing.Size(40, 40)
        Me.die_gif.TabIndex = 0
        Me.die_gif.TabStop = False
        '
        'spinner_enabled
        '
        Me.spinner_enabled.Image = CType(resources.GetObject("spinner_enabled.Image"), System.Drawing.Image)
        Me.spinner_enabled.Location = New System.Drawing.Point(58, 12)
        Me.spinner_enabled.Name = "spinner_enabled"
        Me.spinner_enabled.Size = New System.Drawing.Size(40, 40)
        Me.spinner_enabled.TabIndex = 1
        Me.spinner_enabled.TabStop = False
        '
        'spinner_disabled
        '
        Me.spinner_disabled.Image = CType(resources.GetObject("spinner_disabled.Image"), System.Drawing.Image)
        Me.spinner_disabled.Location = New System.Drawing.Point(104, 12)
        Me.spinner_disabled.Name = "spinner_disabled"
        Me.spinner_disabled.Size = New System.Drawing.Size(40, 40)
        Me.spinner_disabled.TabIndex = 2
        Me.spinner_disabled.TabStop = False
        '
        'spinner_gotfocus
        '
        Me.spinner_gotfocus.Image = CType(resources.GetObject("spinner_gotfocus.Image"), System.Drawing.Image)
        Me.spinner_gotfocus.Location = New System.Drawing.Point(150, 12)
        Me.spinner_gotfocus.Name = "spinner_gotfocus"
        Me.spinner_gotfocus.Size = New System.Drawing.Size(40, 40)
        Me.spinner_gotfocus.TabIndex = 3
        Me.spinner_gotfocus.TabStop = False
        '
        'spinner_1Blue
        '
        Me.spinner_1Blue.Image = CType(resources.GetObject("spinner_1Blue.Image"), System.Drawing.Image)
        Me.spinner_1Blue.Location = New System.Drawing.Point(196, 12)
        Me.spinner_1Blue.Name = "spinner_1Blue"
        Me.spinner_1Blue.Size = New System.Drawing.Size(40, 40)
        Me.spinner_1Blue.TabIndex = 4
        Me.spinner_1Blue.TabStop = False
        '
        'spinner_1Red
        '
        Me.spinner_1Red.Image = CType(resources.GetObject("spinner_1Red.Image"), System.Drawing.Image)
        Me.spinner_1Red.Location = New System.Drawing.Point(242, 12)
        Me.spinner_1Red.Name = "spinner_1Red"
        Me.spinner_1Red.Size = New System.Drawing.Size(40, 40)
        Me.spinner_1Red.TabIndex = 5
        Me.spinner_1Red.TabStop = False
        '
        'spinner_2
        '
        Me.spinner_2.Image = CType(resources.GetObject("spinner_2.Image"), System.Drawing.Image)
        Me.spinner_2.Location = New System.Drawing.Point(288, 12)
        Me.spinner_2.Name = "spinner_2"
        Me.spinner_2.Size = New System.Drawing.Size(40, 40)
        Me.spinner_2.TabIndex = 6
        Me.spinner_2.TabStop = False
        '
        'spinner_3Blue
        '
        Me.spinner_3Blue.Image = CType(resources.GetObject("spinner_3Blue.Image"), System.Drawing.Image)
        Me.spinner_3Blue.Location = New System.Drawing.Point(334, 12)
        Me.spinner_3Blue.Name = "spinner_3Blue"
        Me.spinner_3Blue.Size = New System.Drawing.Size(40, 40)
        Me.spinner_3Blue.TabIndex = 7
        Me.spinner_3Blue.TabStop = False
        '
        'spinner_3Red
        '
        Me.spinner_3Red.Image = CType(resources.GetObject("spinner_3Red.Image"), System.Drawing.Image)
        Me.spinner_3Red.Location = New System.Drawing.Point(12, 58)
        Me.spinner_3Red.Name = "spinner_3Red"
        Me.spinner_3Red.Size = New System.Drawing.Size(40, 40)
        Me.spinner_3Red.TabIndex = 8
        Me.spinner_3Red.TabStop = False
        '
        'spinner_6
        '
        Me.spinner_6.Image = CType(resources.GetObject("spinner_6.Image"), System.Drawing.Image)
        Me.spinner_6.Location = New System.Drawing.Point(58, 58)
        Me.spinner_6.Name = "spinner_6"
        Me.spinner_6.Size = New System.Drawing.Size(40, 40)
        Me.spinner_6.TabIndex = 9
        Me.spinner_6.TabStop = False
        '
        'spinner_10
        '
        Me.spinner_10.Image = CType(resources.GetObject("spinner_10.Image"), System.Drawing.Image)
        Me.spinner_10.Location = New System.Drawing.Point(104, 58)
        Me.spinner_10.Name = "spinner_10"
        Me.spinner_10.Size = New System.Drawing.Size(40, 40)
        Me.spinner_10.TabIndex = 10
        Me.spinner_10.TabStop = False
        '
        'pb_new
        '
        Me.pb_new.Image = CType(resources.GetObject("pb_new.Image"), System.Drawing.Image)
        Me.pb_new.Location = New System.Drawing.Point(150, 58)
        Me.pb_new.Name = "pb_new"
        Me.pb_new.Size = New System.Drawing.Size(40, 40)
        Me.pb_new.TabIndex = 11
        Me.pb_new.TabStop = False
        '
        'pb_new_gotfocus
        '
        Me.pb_new_gotfocus.Image = CType(resources.GetObject("pb_new_gotfocus.Image"), System.Drawing.Image)
        Me.pb_new_gotfocus.Location = New System.Drawing.Point(196, 58)
        Me.pb_new_gotfocus.Name = "pb_new_gotfocus"
        Me.pb_new_gotfocus.Size = New System.Drawing.Size(40, 40)
        Me.pb_new_gotfocus.TabIndex = 12
        Me.pb_new_gotfocus.TabStop = False
        '
        'pb_stop_enabled
        '
        Me.pb_stop_enabled.Image = CType(resources.GetObject("pb_stop_enabled.Image"), System.Drawing.Image)
        Me.pb_stop_enabled.Location = New System.Drawing.Point(242, 58)
        Me.pb_stop_enabled.Name = "pb_stop_enabled"
        Me.pb_stop_enabled.Size = New System.Drawing.Size(40, 40)
        Me.pb_stop_enabled.TabIndex = 13
        Me.pb_stop_enabled.TabStop = False
        '
        'pb_stop_disabled
        '
        Me.pb_stop_disabled.Image = CType(resources.GetObject("pb_stop_disabled.Image"), System.Drawing.Image)
        Me.pb_stop_disabled.Location = New System.Drawing.Point(288, 58)
        Me.pb_stop_disabled.Name = "pb_stop_disabled"
        Me.pb_stop_disabled.Size = New System.Drawing.Size(40, 40)
        Me.pb_stop_disabled.TabIndex = 14
        Me.pb_stop_disabled.TabStop = False
        '
        'pb_stop_gotfocus
        '
        Me.pb_stop_gotfocus.Image = CType(resources.GetObject("pb_stop_gotfocus.Image"), System.Drawing.Image)
        Me.pb_stop_gotfocus.Location = New System.Drawing.Point(334, 58)
        Me.pb_stop_gotfocus.Name = "pb_stop_gotfocus"
        Me.pb_stop_gotfocus.Size = New System.Drawing.Size(40, 40)
        Me.pb_stop_gotfocus.TabIndex = 15
        Me.pb_stop_gotfocus.TabStop = False
        '
        'graphics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 104)
        Me.Controls.Add(Me.die_gif)
        Me.Controls.Add(Me.spinner_enabled)
        Me.Controls.Add(Me.spinner_disabled)
        Me.Controls.Add(Me.spinner_gotfocus)
        Me.Controls.Add(Me.spinner_1Blue)
        Me.Controls.Add(Me.spinner_1Red)
        Me.Controls.Add(Me.spinner_2)
        Me.Controls.Add(Me.spinner_3Blue)
        Me.Controls.Add(Me.spinner_3Red)
        Me.Controls.Add(Me.spinner_6)
        Me.Controls.Add(Me.spinner_10)
        Me.Controls.Add(Me.pb_new)
        Me.Controls.Add(Me.pb_new_gotfocus)
        Me.Controls.Add(Me.pb_stop_enabled)
        Me.Controls.Add(Me.pb_stop_disabled)
        Me.Controls.Add(Me.pb_stop_gotfocus)
        Me.Name = "graphics"
        Me.Text = "graphics"
        CType(Me.die_gif, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinner_enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinner_disabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinner_gotfocus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinner_1Blue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinner_1Red, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinner_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinner_3Blue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinner_3Red, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinner_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinner_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_new, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_new_gotfocus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_stop_enabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_stop_disabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_stop_gotfocus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents die_gif As System.Windows.Forms.PictureBox
    Friend WithEvents spinner_enabled As System.Windows.Forms.PictureBox
    Friend WithEvents spinner_disabled As System.Windows.Forms.PictureBox
    Friend WithEvents spinner_gotfocus As System.Windows.Forms.PictureBox
    Friend WithEvents spinner_1Blue As System.Windows.Forms.PictureBox
    Friend WithEvents spinner_1Red As System.Windows.Forms.PictureBox
    Friend WithEvents spinner_2 As System.Windows.Forms.PictureBox
    Friend WithEvents spinner_3Blue As System.Windows.Forms.PictureBox
    Friend WithEvents spinner_3Red As System.Windows.Forms.PictureBox
    Friend WithEvents spinner_6 As System.Windows.Forms.PictureBox
    Friend WithEvents spinner_10 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_new As System.Windows.Forms.PictureBox
    Friend WithEvents pb_new_gotfocus As System.Windows.Forms.PictureBox
    Friend WithEvents pb_stop_enabled As System.Windows.Forms.PictureBox
    Friend WithEvents pb_stop_disabled As System.Windows.Forms.PictureBox
    Friend WithEvents pb_stop_gotfocus As System.Windows.Forms.PictureBox

End Class
