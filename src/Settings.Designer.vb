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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rb_hit_opponent = New System.Windows.Forms.RadioButton()
        Me.rb_loose_turn = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.pb_blink = New System.Windows.Forms.PictureBox()
        Me.pb_voorbeeld = New System.Windows.Forms.PictureBox()
        Me.rb_no_blink = New System.Windows.Forms.RadioButton()
        Me.rb_blink_once = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btn_cancel = New System.Windows.Forms.Button()
        Me.btn_save = New System.Windows.Forms.Button()
        Me.pb_snake = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout
        Me.GroupBox2.SuspendLayout
        CType(Me.pb_blink,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pb_voorbeeld,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pb_snake,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.rb_hit_opponent)
        Me.GroupBox1.Controls.Add(Me.rb_loose_turn)
        Me.GroupBox1.Location = New System.Drawing.Point(22, 29)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(479, 95)
        Me.GroupBox1.TabIndex = 167
        Me.GroupBox1.TabStop = false
        Me.GroupBox1.Text = "Game Setting:"
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label1.Location = New System.Drawing.Point(40, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(368, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Action to take upon landing on position, held by another player:"
        '
        'rb_hit_opponent
        '
        Me.rb_hit_opponent.AutoSize = true
        Me.rb_hit_opponent.Location = New System.Drawing.Point(43, 66)
        Me.rb_hit_opponent.Name = "rb_hit_opponent"
        Me.rb_hit_opponent.Size = New System.Drawing.Size(215, 17)
        Me.rb_hit_opponent.TabIndex = 1
        Me.rb_hit_opponent.TabStop = true
        Me.rb_hit_opponent.Text = "Knock Opponent off board to start again"
        Me.rb_hit_opponent.UseVisualStyleBackColor = true
        '
        'rb_loose_turn
        '
        Me.rb_loose_turn.AutoSize = true
        Me.rb_loose_turn.Location = New System.Drawing.Point(43, 40)
        Me.rb_loose_turn.Name = "rb_loose_turn"
        Me.rb_loose_turn.Size = New System.Drawing.Size(97, 17)
        Me.rb_loose_turn.TabIndex = 0
        Me.rb_loose_turn.TabStop = true
        Me.rb_loose_turn.Text = "Lose one's turn"
        Me.rb_loose_turn.UseVisualStyleBackColor = true
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.pb_blink)
        Me.GroupBox2.Controls.Add(Me.pb_voorbeeld)
        Me.GroupBox2.Controls.Add(Me.rb_no_blink)
        Me.GroupBox2.Controls.Add(Me.rb_blink_once)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(22, 130)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(533, 219)
        Me.GroupBox2.TabIndex = 168
        Me.GroupBox2.TabStop = false
        Me.GroupBox2.Text = "Pawn Visibility:"
        '
        'pb_blink
        '
        Me.pb_blink.BackColor = System.Drawing.Color.Transparent
        Me.pb_blink.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pb_blink.Image = CType(resources.GetObject("pb_blink.Image"),System.Drawing.Image)
        Me.pb_blink.Location = New System.Drawing.Point(293, 95)
        Me.pb_blink.Name = "pb_blink"
        Me.pb_blink.Size = New System.Drawing.Size(54, 54)
        Me.pb_blink.TabIndex = 92
        Me.pb_blink.TabStop = false
        '
        'pb_voorbeeld
        '
        Me.pb_voorbeeld.Image = CType(resources.GetObject("pb_voorbeeld.Image"),System.Drawing.Image)
        Me.pb_voorbeeld.Location = New System.Drawing.Point(293, 95)
        Me.pb_voorbeeld.Name = "pb_voorbeeld"
        Me.pb_voorbeeld.Size = New System.Drawing.Size(214, 114)
        Me.pb_voorbeeld.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pb_voorbeeld.TabIndex = 5
        Me.pb_voorbeeld.TabStop = false
        '
        'rb_no_blink
        '
        Me.rb_no_blink.AutoSize = true
        Me.rb_no_blink.Location = New System.Drawing.Point(43, 138)
        Me.rb_no_blink.Name = "rb_no_blink"
        Me.rb_no_blink.Size = New System.Drawing.Size(82, 17)
        Me.rb_no_blink.TabIndex = 4
        Me.rb_no_blink.TabStop = true
        Me.rb_no_blink.Text = "Do not blink"
        Me.rb_no_blink.UseVisualStyleBackColor = true
        '
        'rb_blink_once
        '
        Me.rb_blink_once.AutoSize = true
        Me.rb_blink_once.Location = New System.Drawing.Point(43, 112)
        Me.rb_blink_once.Name = "rb_blink_once"
        Me.rb_blink_once.Size = New System.Drawing.Size(75, 17)
        Me.rb_blink_once.TabIndex = 3
        Me.rb_blink_once.TabStop = true
        Me.rb_blink_once.Text = "Blink once"
        Me.rb_blink_once.UseVisualStyleBackColor = true
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(510, 90)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Location = New System.Drawing.Point(290, 118)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 13)
        Me.Label2.TabIndex = 1
        '
        'btn_cancel
        '
        Me.btn_cancel.Location = New System.Drawing.Point(22, 394)
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.Size = New System.Drawing.Size(129, 25)
        Me.btn_cancel.TabIndex = 169
        Me.btn_cancel.Text = "&Cancel"
        Me.btn_cancel.UseVisualStyleBackColor = true
        '
        'btn_save
        '
        Me.btn_save.Location = New System.Drawing.Point(426, 394)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(129, 25)
        Me.btn_save.TabIndex = 170
        Me.btn_save.Text = "&Save"
        Me.btn_save.UseVisualStyleBackColor = true
        '
        'pb_snake
        '
        Me.pb_snake.Image = CType(resources.GetObject("pb_snake.Image"),System.Drawing.Image)
        Me.pb_snake.Location = New System.Drawing.Point(231, 365)
        Me.pb_snake.Name = "pb_snake"
        Me.pb_snake.Size = New System.Drawing.Size(113, 65)
        Me.pb_snake.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pb_snake.TabIndex = 5
        Me.pb_snake.TabStop = false
        '
        'Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(587, 445)
        Me.ControlBox = false
        Me.Controls.Add(Me.pb_snake)
        Me.Controls.Add(Me.btn_save)
        Me.Controls.Add(Me.btn_cancel)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.Name = "Settings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings"
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        Me.GroupBox2.ResumeLayout(false)
        Me.GroupBox2.PerformLayout
        CType(Me.pb_blink,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.pb_voorbeeld,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.pb_snake,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rb_hit_opponent As System.Windows.Forms.RadioButton
    Friend WithEvents rb_loose_turn As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_cancel As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents rb_no_blink As System.Windows.Forms.RadioButton
    Friend WithEvents rb_blink_once As System.Windows.Forms.RadioButton
    Friend WithEvents btn_save As System.Windows.Forms.Button
    Friend WithEvents pb_snake As System.Windows.Forms.PictureBox
    Friend WithEvents pb_voorbeeld As System.Windows.Forms.PictureBox
    Friend WithEvents pb_blink As PictureBox
End Class
