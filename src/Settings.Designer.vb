<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Settings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Settings))
        Me.btn_close = New System.Windows.Forms.Button()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rb_solo = New System.Windows.Forms.RadioButton()
        Me.rb_duo = New System.Windows.Forms.RadioButton()
        Me.cmb_n_rondes = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_barline = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_close
        '
        Me.btn_close.Location = New System.Drawing.Point(82, 202)
        Me.btn_close.Name = "btn_close"
        Me.btn_close.Size = New System.Drawing.Size(131, 26)
        Me.btn_close.TabIndex = 28
        Me.btn_close.Text = "&Annuleren en Sluiten"
        Me.btn_close.UseVisualStyleBackColor = True
        '
        'btn_save
        '
        Me.btn_save.Location = New System.Drawing.Point(297, 202)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(106, 26)
        Me.btn_save.TabIndex = 420
        Me.btn_save.Text = "&Opslaan en Sluiten"
        Me.btn_save.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lbl_barline)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cmb_n_rondes)
        Me.GroupBox1.Controls.Add(Me.rb_duo)
        Me.GroupBox1.Controls.Add(Me.rb_solo)
        Me.GroupBox1.Location = New System.Drawing.Point(47, 29)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(356, 156)
        Me.GroupBox1.TabIndex = 421
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Spel Instellingen"
        '
        'rb_solo
        '
        Me.rb_solo.AutoSize = True
        Me.rb_solo.Location = New System.Drawing.Point(35, 42)
        Me.rb_solo.Name = "rb_solo"
        Me.rb_solo.Size = New System.Drawing.Size(62, 17)
        Me.rb_solo.TabIndex = 0
        Me.rb_solo.TabStop = True
        Me.rb_solo.Text = "Solitaire"
        Me.rb_solo.UseVisualStyleBackColor = True
        '
        'rb_duo
        '
        Me.rb_duo.AutoSize = True
        Me.rb_duo.Location = New System.Drawing.Point(35, 65)
        Me.rb_duo.Name = "rb_duo"
        Me.rb_duo.Size = New System.Drawing.Size(134, 17)
        Me.rb_duo.TabIndex = 1
        Me.rb_duo.TabStop = True
        Me.rb_duo.Text = "Spel met Twee Spelers"
        Me.rb_duo.UseVisualStyleBackColor = True
        '
        'cmb_n_rondes
        '
        Me.cmb_n_rondes.FormattingEnabled = True
        Me.cmb_n_rondes.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.cmb_n_rondes.Location = New System.Drawing.Point(35, 116)
        Me.cmb_n_rondes.Name = "cmb_n_rondes"
        Me.cmb_n_rondes.Size = New System.Drawing.Size(134, 21)
        Me.cmb_n_rondes.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(32, 100)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 13)
        Me.Label1.TabIndex = 422
        Me.Label1.Text = "Aantal Speelrondes"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(32, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 13)
        Me.Label2.TabIndex = 423
        Me.Label2.Text = "Aantal Deelnemers"
        '
        'lbl_barline
        '
        Me.lbl_barline.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_barline.Location = New System.Drawing.Point(36, 90)
        Me.lbl_barline.Name = "lbl_barline"
        Me.lbl_barline.Size = New System.Drawing.Size(257, 2)
        Me.lbl_barline.TabIndex = 580
        '
        'Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(447, 245)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.btn_close)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Settings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Settings"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_close As Button
    Friend WithEvents btn_save As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents cmb_n_rondes As ComboBox
    Friend WithEvents rb_duo As RadioButton
    Friend WithEvents rb_solo As RadioButton
    Friend WithEvents lbl_barline As Label
    Friend WithEvents Label2 As Label
End Class
