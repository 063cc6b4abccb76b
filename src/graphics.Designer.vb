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
		Me.dice_gif = New System.Windows.Forms.PictureBox()
		Me.pb_dice_1 = New System.Windows.Forms.PictureBox()
		Me.pb_dice_2 = New System.Windows.Forms.PictureBox()
		Me.pb_dice_3 = New System.Windows.Forms.PictureBox()
		Me.pb_dice_4 = New System.Windows.Forms.PictureBox()
		Me.pb_dice_5 = New System.Windows.Forms.PictureBox()
		Me.pb_dice_6 = New System.Windows.Forms.PictureBox()
		Me.PictureBox1 = New System.Windows.Forms.PictureBox()
		Me.pb_cast_gotfocus = New System.Windows.Forms.PictureBox()
		Me.pb_cast_enabled = New System.Windows.Forms.PictureBox()
		Me.pb_cast_disabled = New System.Windows.Forms.PictureBox()
		Me.pb_placeholder = New System.Windows.Forms.PictureBox()
		Me.pb_noteer_disabled = New System.Windows.Forms.PictureBox()
		Me.pb_noteer_enabled = New System.Windows.Forms.PictureBox()
		Me.pb_noteer_gotfocus = New System.Windows.Forms.PictureBox()
		Me.pb_green = New System.Windows.Forms.PictureBox()
		Me.pb_yellow = New System.Windows.Forms.PictureBox()
		Me.pb_grey = New System.Windows.Forms.PictureBox()
		CType(Me.dice_gif, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_dice_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_dice_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_dice_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_dice_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_dice_5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_dice_6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_cast_gotfocus, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_cast_enabled, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_cast_disabled, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_placeholder, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_noteer_disabled, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_noteer_enabled, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_noteer_gotfocus, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_green, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_yellow, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pb_grey, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'dice_gif
		'
		Me.dice_gif.Image = CType(resources.GetObject("dice_gif.Image"), System.Drawing.Image)
		Me.dice_gif.Location = New System.Drawing.Point(456, 110)
		Me.dice_gif.Name = "dice_gif"
		Me.dice_gif.Size = New System.Drawing.Size(40, 40)
		Me.dice_gif.TabIndex = 456
		Me.dice_gif.TabStop = False
		'
		'pb_dice_1
		'
		Me.pb_dice_1.Image = CType(resources.GetObject("pb_dice_1.Image"), System.Drawing.Image)
		Me.pb_dice_1.Location = New System.Drawing.Point(100, 110)
		Me.pb_dice_1.Name = "pb_dice_1"
		Me.pb_dice_1.Size = New System.Drawing.Size(40, 40)
		Me.pb_dice_1.TabIndex = 455
		Me.pb_dice_1.TabStop = False
		'
		'pb_dice_2
		'
		Me.pb_dice_2.Image = CType(resources.GetObject("pb_dice_2.Image"), System.Drawing.Image)
		Me.pb_dice_2.Location = New System.Drawing.Point(155, 110)
		Me.pb_dice_2.Name = "pb_dice_2"
		Me.pb_dice_2.Size = New System.Drawing.Size(40, 40)
		Me.pb_dice_2.TabIndex = 454
		Me.pb_dice_2.TabStop = False
		'
		'pb_dice_3
		'
		Me.pb_dice_3.Image = CType(resources.GetObject("pb_dice_3.Image"), System.Drawing.Image)
		Me.pb_dice_3.Location = New System.Drawing.Point(212, 110)
		Me.pb_dice_3.Name = "pb_dice_3"
		Me.pb_dice_3.Size = New System.Drawing.Size(40, 40)
		Me.pb_dice_3.TabIndex = 453
		Me.pb_dice_3.TabStop = False
		'
		'pb_dice_4
		'
		Me.pb_dice_4.Image = CType(resources.GetObject("pb_dice_4.Image"), System.Drawing.Image)
		Me.pb_dice_4.Location = New System.Drawing.Point(267, 110)
		Me.pb_dice_4.Name = "pb_dice_4"
		Me.pb_dice_4.Size = New System.Drawing.Size(40, 40)
		Me.pb_dice_4.TabIndex = 452
		Me.pb_dice_4.TabStop = False
		'
		'pb_dice_5
		'
		Me.pb_dice_5.Image = CType(resources.GetObject("pb_dice_5.Image"), System.Drawing.Image)
		Me.pb_dice_5.Location = New System.Drawing.Point(324, 110)
		Me.pb_dice_5.Name = "pb_dice_5"
		Me.pb_dice_5.Size = New System.Drawing.Size(40, 40)
		Me.pb_dice_5.TabIndex = 451
		Me.pb_dice_5.TabStop = False
		'
		'pb_dice_6
		'
		Me.pb_dice_6.Image = CType(resources.GetObject("pb_dice_6.Image"), System.Drawing.Image)
		Me.pb_dice_6.Location = New System.Drawing.Point(380, 110)
		Me.pb_dice_6.Name = "pb_dice_6"
		Me.pb_dice_6.Size = New System.Drawing.Size(40, 40)
		Me.pb_dice_6.TabIndex = 450
		Me.pb_dice_6.TabStop = False
		'
		'PictureBox1
		'
		Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		Me.PictureBox1.Location = New System.Drawing.Point(277, 156)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(40, 40)
		Me.PictureBox1.TabIndex = 457
		Me.PictureBox1.TabStop = False
		'
		'pb_cast_gotfocus
		'
		Me.pb_cast_gotfocus.Image = CType(resources.GetObject("pb_cast_gotfocus.Image"), System.Drawing.Image)
		Me.pb_cast_gotfocus.Location = New System.Drawing.Point(27, 44)
		Me.pb_cast_gotfocus.Name = "pb_cast_gotfocus"
		Me.pb_cast_gotfocus.Size = New System.Drawing.Size(158, 26)
		Me.pb_cast_gotfocus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.pb_cast_gotfocus.TabIndex = 624
		Me.pb_cast_gotfocus.TabStop = False
		'
		'pb_cast_enabled
		'
		Me.pb_cast_enabled.Image = CType(resources.GetObject("pb_cast_enabled.Image"), System.Drawing.Image)
		Me.pb_cast_enabled.Location = New System.Drawing.Point(27, 76)
		Me.pb_cast_enabled.Name = "pb_cast_enabled"
		Me.pb_cast_enabled.Size = New System.Drawing.Size(158, 26)
		Me.pb_cast_enabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.pb_cast_enabled.TabIndex = 623
		Me.pb_cast_enabled.TabStop = False
		'
		'pb_cast_disabled
		'
		Me.pb_cast_disabled.Image = CType(resources.GetObject("pb_cast_disabled.Image"), System.Drawing.Image)
		Me.pb_cast_disabled.Location = New System.Drawing.Point(27, 12)
		Me.pb_cast_disabled.Name = "pb_cast_disabled"
		Me.pb_cast_disabled.Size = New System.Drawing.Size(158, 26)
		Me.pb_cast_disabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.pb_cast_disabled.TabIndex = 622
		Me.pb_cast_disabled.TabStop = False
		'
		'pb_placeholder
		'
		Me.pb_placeholder.BackColor = System.Drawing.Color.Transparent
		Me.pb_placeholder.Image = CType(resources.GetObject("pb_placeholder.Image"), System.Drawing.Image)
		Me.pb_placeholder.Location = New System.Drawing.Point(212, 12)
		Me.pb_placeholder.Name = "pb_placeholder"
		Me.pb_placeholder.Size = New System.Drawing.Size(40, 40)
		Me.pb_placeholder.TabIndex = 625
		Me.pb_placeholder.TabStop = False
		'
		'pb_noteer_disabled
		'
		Me.pb_noteer_disabled.Image = CType(resources.GetObject("pb_noteer_disabled.Image"), System.Drawing.Image)
		Me.pb_noteer_disabled.Location = New System.Drawing.Point(295, 12)
		Me.pb_noteer_disabled.Name = "pb_noteer_disabled"
		Me.pb_noteer_disabled.Size = New System.Drawing.Size(184, 26)
		Me.pb_noteer_disabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.pb_noteer_disabled.TabIndex = 626
		Me.pb_noteer_disabled.TabStop = False
		'
		'pb_noteer_enabled
		'
		Me.pb_noteer_enabled.Image = CType(resources.GetObject("pb_noteer_enabled.Image"), System.Drawing.Image)
		Me.pb_noteer_enabled.Location = New System.Drawing.Point(295, 78)
		Me.pb_noteer_enabled.Name = "pb_noteer_enabled"
		Me.pb_noteer_enabled.Size = New System.Drawing.Size(184, 26)
		Me.pb_noteer_enabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.pb_noteer_enabled.TabIndex = 627
		Me.pb_noteer_enabled.TabStop = False
		'
		'pb_noteer_gotfocus
		'
		Me.pb_noteer_gotfocus.Image = CType(resources.GetObject("pb_noteer_gotfocus.Image"), System.Drawing.Image)
		Me.pb_noteer_gotfocus.Location = New System.Drawing.Point(295, 44)
		Me.pb_noteer_gotfocus.Name = "pb_noteer_gotfocus"
		Me.pb_noteer_gotfocus.Size = New System.Drawing.Size(184, 26)
		Me.pb_noteer_gotfocus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.pb_noteer_gotfocus.TabIndex = 628
		Me.pb_noteer_gotfocus.TabStop = False
		'
		'pb_green
		'
		Me.pb_green.BackColor = System.Drawing.Color.Transparent
		Me.pb_green.Image = CType(resources.GetObject("pb_green.Image"), System.Drawing.Image)
		Me.pb_green.Location = New System.Drawing.Point(179, 165)
		Me.pb_green.Name = "pb_green"
		Me.pb_green.Size = New System.Drawing.Size(60, 60)
		Me.pb_green.TabIndex = 860
		Me.pb_green.TabStop = False
		'
		'pb_yellow
		'
		Me.pb_yellow.BackColor = System.Drawing.Color.Transparent
		Me.pb_yellow.Image = CType(resources.GetObject("pb_yellow.Image"), System.Drawing.Image)
		Me.pb_yellow.Location = New System.Drawing.Point(100, 165)
		Me.pb_yellow.Name = "pb_yellow"
		Me.pb_yellow.Size = New System.Drawing.Size(60, 60)
		Me.pb_yellow.TabIndex = 861
		Me.pb_yellow.TabStop = False
		'
		'pb_grey
		'
		Me.pb_grey.BackColor = System.Drawing.Color.Transparent
		Me.pb_grey.Image = CType(resources.GetObject("pb_grey.Image"), System.Drawing.Image)
		Me.pb_grey.Location = New System.Drawing.Point(27, 165)
		Me.pb_grey.Name = "pb_grey"
		Me.pb_grey.Size = New System.Drawing.Size(60, 60)
		Me.pb_grey.TabIndex = 862
		Me.pb_grey.TabStop = False
		'
		'graphics
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(596, 261)
		Me.Controls.Add(Me.pb_grey)
		Me.Controls.Add(Me.pb_yellow)
		Me.Controls.Add(Me.pb_green)
		Me.Controls.Add(Me.pb_noteer_gotfocus)
		Me.Controls.Add(Me.pb_noteer_enabled)
		Me.Controls.Add(Me.pb_noteer_disabled)
		Me.Controls.Add(Me.pb_placeholder)
		Me.Controls.Add(Me.pb_cast_gotfocus)
		Me.Controls.Add(Me.pb_cast_enabled)
		Me.Controls.Add(Me.pb_cast_disabled)
		Me.Controls.Add(Me.PictureBox1)
		Me.Controls.Add(Me.dice_gif)
		Me.Controls.Add(Me.pb_dice_1)
		Me.Controls.Add(Me.pb_dice_2)
		Me.Controls.Add(Me.pb_dice_3)
		Me.Controls.Add(Me.pb_dice_4)
		Me.Controls.Add(Me.pb_dice_5)
		Me.Controls.Add(Me.pb_dice_6)
		Me.Name = "graphics"
		Me.Text = "graphics"
		CType(Me.dice_gif, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_dice_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_dice_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_dice_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_dice_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_dice_5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_dice_6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_cast_gotfocus, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_cast_enabled, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_cast_disabled, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_placeholder, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_noteer_disabled, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_noteer_enabled, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_noteer_gotfocus, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_green, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_yellow, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pb_grey, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents dice_gif As PictureBox
	Friend WithEvents pb_dice_1 As PictureBox
	Friend WithEvents pb_dice_2 As PictureBox
	Friend WithEvents pb_dice_3 As PictureBox
	Friend WithEvents pb_dice_4 As PictureBox
	Friend WithEvents pb_dice_5 As PictureBox
	Friend WithEvents pb_dice_6 As PictureBox
	Friend WithEvents PictureBox1 As PictureBox
	Friend WithEvents pb_cast_gotfocus As PictureBox
	Friend WithEvents pb_cast_enabled As PictureBox
	Friend WithEvents pb_cast_disabled As PictureBox
	Friend WithEvents pb_placeholder As PictureBox
	Friend WithEvents pb_noteer_disabled As PictureBox
	Friend WithEvents pb_noteer_enabled As PictureBox
	Friend WithEvents pb_noteer_gotfocus As PictureBox
	Friend WithEvents pb_green As PictureBox
	Friend WithEvents pb_yellow As PictureBox
	Friend WithEvents pb_grey As PictureBox
End Class
