<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetUpGame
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetUpGame))
        Me.blue_63 = New System.Windows.Forms.PictureBox()
        Me.green_63 = New System.Windows.Forms.PictureBox()
        Me.red_63 = New System.Windows.Forms.PictureBox()
        Me.yellow_63 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_pawns = New System.Windows.Forms.Label()
        Me.chk_blue = New System.Windows.Forms.CheckBox()
        Me.chk_green = New System.Windows.Forms.CheckBox()
        Me.chk_red = New System.Windows.Forms.CheckBox()
        Me.chk_yellow = New System.Windows.Forms.CheckBox()
        Me.txt_alias_green = New System.Windows.Forms.TextBox()
        Me.txt_alias_red = New System.Windows.Forms.TextBox()
        Me.txt_alias_yellow = New System.Windows.Forms.TextBox()
        Me.txt_alias_blue = New System.Windows.Forms.TextBox()
        Me.cmb_yellow = New System.Windows.Forms.ComboBox()
        Me.cmb_red = New System.Windows.Forms.ComboBox()
        Me.cmb_green = New System.Windows.Forms.ComboBox()
        Me.cmb_blue = New System.Windows.Forms.ComboBox()
        Me.Lbl_opponent_type = New System.Windows.Forms.Label()
        Me.lbl_alias = New System.Windows.Forms.Label()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.btn_cancel = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rb_hit_opponent = New System.Windows.Forms.RadioButton()
        Me.rb_loose_turn = New System.Windows.Forms.RadioButton()
        CType(Me.blue_63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.green_63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.red_63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yellow_63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'blue_63
        '
        Me.blue_63.BackColor = System.Drawing.Color.Transparent
        Me.blue_63.Image = CType(resources.GetObject("blue_63.Image"), System.Drawing.Image)
        Me.blue_63.Location = New System.Drawing.Point(25, 81)
        Me.blue_63.Name = "blue_63"
        Me.blue_63.Size = New System.Drawing.Size(63, 63)
        Me.blue_63.TabIndex = 99
        Me.blue_63.TabStop = False
        '
        'green_63
        '
        Me.green_63.BackColor = System.Drawing.Color.Transparent
        Me.green_63.Image = CType(resources.GetObject("green_63.Image"), System.Drawing.Image)
        Me.green_63.Location = New System.Drawing.Point(25, 148)
        Me.green_63.Name = "green_63"
        Me.green_63.Size = New System.Drawing.Size(63, 63)
        Me.green_63.TabIndex = 98
        Me.green_63.TabStop = False
        '
        'red_63
        '
        Me.red_63.BackColor = System.Drawing.Color.Transparent
        Me.red_63.Image = CType(resources.GetObject("red_63.Image"), System.Drawing.Image)
        Me.red_63.Location = New System.Drawing.Point(25, 215)
        Me.red_63.Name = "red_63"
        Me.red_63.Size = New System.Drawing.Size(63, 63)
        Me.red_63.TabIndex = 97
        Me.red_63.TabStop = False
        '
        'yellow_63
        '
        Me.yellow_63.BackColor = System.Drawing.Color.Transparent
        Me.yellow_63.Image = CType(resources.GetObject("yellow_63.Image"), System.Drawing.Image)
        Me.yellow_63.Location = New System.Drawing.Point(25, 282)
        Me.yellow_63.Name = "yellow_63"
        Me.yellow_63.Size = New System.Drawing.Size(63, 63)
        Me.yellow_63.TabIndex = 96
        Me.yellow_63.TabStop = False
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(23, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(559, 1)
        Me.Label2.TabIndex = 137
        '
        'lbl_pawns
        '
        Me.lbl_pawns.AutoSize = True
        Me.lbl_pawns.Location = New System.Drawing.Point(24, 37)
        Me.lbl_pawns.Name = "lbl_pawns"
        Me.lbl_pawns.Size = New System.Drawing.Size(98, 13)
        Me.lbl_pawns.TabIndex = 138
        Me.lbl_pawns.Text = "Select Token Color"
        '
        'chk_blue
        '
        Me.chk_blue.AutoSize = True
        Me.chk_blue.Location = New System.Drawing.Point(103, 108)
        Me.chk_blue.Name = "chk_blue"
        Me.chk_blue.Size = New System.Drawing.Size(55, 17)
        Me.chk_blue.TabIndex = 139
        Me.chk_blue.Text = "Blauw"
        Me.chk_blue.UseVisualStyleBackColor = True
        '
        'chk_green
        '
        Me.chk_green.AutoSize = True
        Me.chk_green.Location = New System.Drawing.Point(103, 171)
        Me.chk_green.Name = "chk_green"
        Me.chk_green.Size = New System.Drawing.Size(55, 17)
        Me.chk_green.TabIndex = 140
        Me.chk_green.Text = "Green"
        Me.chk_green.UseVisualStyleBackColor = True
        '
        'chk_red
        '
        Me.chk_red.AutoSize = True
        Me.chk_red.Location = New System.Drawing.Point(103, 235)
        Me.chk_red.Name = "chk_red"
        Me.chk_red.Size = New System.Drawing.Size(46, 17)
        Me.chk_red.TabIndex = 141
        Me.chk_red.Text = "Red"
        Me.chk_red.UseVisualStyleBackColor = True
        '
        'chk_yellow
        '
        Me.chk_yellow.AutoSize = True
        Me.chk_yellow.Location = New System.Drawing.Point(103, 303)
        Me.chk_yellow.Name = "chk_yellow"
        Me.chk_yellow.Size = New System.Drawing.Size(57, 17)
        Me.chk_yellow.TabIndex = 142
        Me.chk_yellow.Text = "Yellow"
        Me.chk_yellow.UseVisualStyleBackColor = True
        '
        'txt_alias_green
        '
        Me.txt_alias_green.Location = New System.Drawing.Point(377, 169)
        Me.txt_alias_green.MaxLength = 25
        Me.txt_alias_green.Name = "txt_alias_green"
        Me.txt_alias_green.Size = New System.Drawing.Size(129, 20)
        Me.txt_alias_green.TabIndex = 159
        Me.txt_alias_green.Text = "Green Player"
        '
        'txt_alias_red
        '
        Me.txt_alias_red.Location = New System.Drawing.Point(377, 232)
        Me.txt_alias_red.MaxLength = 25
        Me.txt_alias_red.Name = "txt_alias_red"
        Me.txt_alias_red.Size = New System.Drawing.Size(129, 20)
        Me.txt_alias_red.TabIndex = 158
        Me.txt_alias_red.Text = "Red Player"
        '
        'txt_alias_yellow
        '
        Me.txt_alias_yellow.Location = New System.Drawing.Point(377, 301)
        Me.txt_alias_yellow.MaxLength = 25
        Me.txt_alias_yellow.Name = "txt_alias_yellow"
        Me.txt_alias_yellow.Size = New System.Drawing.Size(129, 20)
        Me.txt_alias_yellow.TabIndex = 157
        Me.txt_alias_yellow.Text = "Yellow Player"
        '
        'txt_alias_blue
        '
        Me.txt_alias_blue.Location = New System.Drawing.Point(377, 106)
        Me.txt_alias_blue.MaxLength = 25
        Me.txt_alias_blue.Name = "txt_alias_blue"
        Me.txt_alias_blue.Size = New System.Drawing.Size(129, 20)
        Me.txt_alias_blue.TabIndex = 156
        Me.txt_alias_blue.Text = "Blue Player"
        '
        'cmb_yellow
        '
        Me.cmb_yellow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_yellow.FormattingEnabled = True
        Me.cmb_yellow.Items.AddRange(New Object() {"Human", "Computer"})
        Me.cmb_yellow.Location = New System.Drawing.Point(192, 301)
        Me.cmb_yellow.Name = "cmb_yellow"
        Me.cmb_yellow.Size = New System.Drawing.Size(148, 21)
        Me.cmb_yellow.TabIndex = 155
        '
        'cmb_red
        '
        Me.cmb_red.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_red.FormattingEnabled = True
        Me.cmb_red.Items.AddRange(New Object() {"Human", "Computer"})
        Me.cmb_red.Location = New System.Drawing.Point(192, 232)
        Me.cmb_red.Name = "cmb_red"
        Me.cmb_red.Size = New System.Drawing.Size(148, 21)
        Me.cmb_red.TabIndex = 154
        '
        'cmb_green
        '
        Me.cmb_green.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_green.FormattingEnabled = True
        Me.cmb_green.Items.AddRange(New Object() {"Human", "Computer"})
        Me.cmb_green.Location = New System.Drawing.Point(192, 169)
        Me.cmb_green.Name = "cmb_green"
        Me.cmb_green.Size = New System.Drawing.Size(148, 21)
        Me.cmb_green.TabIndex = 153
        '
        'cmb_blue
        '
        Me.cmb_blue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_blue.FormattingEnabled = True
        Me.cmb_blue.Items.AddRange(New Object() {"Human", "Computer"})
        Me.cmb_blue.Location = New System.Drawing.Point(192, 106)
        Me.cmb_blue.Name = "cmb_blue"
        Me.cmb_blue.Size = New System.Drawing.Size(148, 21)
        Me.cmb_blue.TabIndex = 152
        '
        'Lbl_opponent_type
        '
        Me.Lbl_opponent_type.AutoSize = True
        Me.Lbl_opponent_type.Location = New System.Drawing.Point(189, 37)
        Me.Lbl_opponent_type.Name = "Lbl_opponent_type"
        Me.Lbl_opponent_type.Size = New System.Drawing.Size(66, 13)
        Me.Lbl_opponent_type.TabIndex = 160
        Me.Lbl_opponent_type.Text = "Player Type:"
        '
        'lbl_alias
        '
        Me.lbl_alias.AutoSize = True
        Me.lbl_alias.Location = New System.Drawing.Point(374, 37)
        Me.lbl_alias.Name = "lbl_alias"
        Me.lbl_alias.Size = New System.Drawing.Size(107, 13)
        Me.lbl_alias.TabIndex = 161
        Me.lbl_alias.Text = "Name or Player Alias:"
        '
        'btn_ok
        '
        Me.btn_ok.Location = New System.Drawing.Point(479, 477)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(129, 25)
        Me.btn_ok.TabIndex = 163
        Me.btn_ok.Text = "&Start Game"
        Me.btn_ok.UseVisualStyleBackColor = True
        '
        'btn_cancel
        '
        Me.btn_cancel.Location = New System.Drawing.Point(479, 529)
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.Size = New System.Drawing.Size(129, 25)
        Me.btn_cancel.TabIndex = 162
        Me.btn_cancel.Text = "&Cancel"
        Me.btn_cancel.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(58, 469)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(377, 121)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 164
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(585, 93)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(23, 301)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 165
        Me.PictureBox2.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.rb_hit_opponent)
        Me.GroupBox1.Controls.Add(Me.rb_loose_turn)
        Me.GroupBox1.Location = New System.Drawing.Point(27, 351)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(479, 95)
        Me.GroupBox1.TabIndex = 166
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Game Setting:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(40, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(368, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Action to take upon landing on position, held by another player:"
        '
        'rb_hit_opponent
        '
        Me.rb_hit_opponent.AutoSize = True
        Me.rb_hit_opponent.Location = New System.Drawing.Point(43, 66)
        Me.rb_hit_opponent.Name = "rb_hit_opponent"
        Me.rb_hit_opponent.Size = New System.Drawing.Size(215, 17)
        Me.rb_hit_opponent.TabIndex = 1
        Me.rb_hit_opponent.TabStop = True
        Me.rb_hit_opponent.Text = "Knock Opponent off board to start again"
        Me.rb_hit_opponent.UseVisualStyleBackColor = True
        '
        'rb_loose_turn
        '
        Me.rb_loose_turn.AutoSize = True
        Me.rb_loose_turn.Location = New System.Drawing.Point(43, 40)
        Me.rb_loose_turn.Name = "rb_loose_turn"
        Me.rb_loose_turn.Size = New System.Drawing.Size(97, 17)
        Me.rb_loose_turn.TabIndex = 0
        Me.rb_loose_turn.TabStop = True
        Me.rb_loose_turn.Text = "Lose one's turn"
        Me.rb_loose_turn.UseVisualStyleBackColor = True
        '
        'SetUpGame
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(635, 564)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btn_ok)
        Me.Controls.Add(Me.btn_cancel)
        Me.Controls.Add(Me.lbl_alias)
        Me.Controls.Add(Me.Lbl_opponent_type)
        Me.Controls.Add(Me.txt_alias_green)
        Me.Controls.Add(Me.txt_alias_red)
        Me.Controls.Add(Me.txt_alias_yellow)
        Me.Controls.Add(Me.txt_alias_blue)
        Me.Controls.Add(Me.cmb_yellow)
        Me.Controls.Add(Me.cmb_red)
        Me.Controls.Add(Me.cmb_green)
        Me.Controls.Add(Me.cmb_blue)
        Me.Controls.Add(Me.chk_yellow)
        Me.Controls.Add(Me.chk_red)
        Me.Controls.Add(Me.chk_green)
        Me.Controls.Add(Me.chk_blue)
        Me.Controls.Add(Me.lbl_pawns)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.blue_63)
        Me.Controls.Add(Me.green_63)
        Me.Controls.Add(Me.red_63)
        Me.Controls.Add(Me.yellow_63)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "SetUpGame"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Snakes and Ladders Choose Players"
        CType(Me.blue_63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.green_63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.red_63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yellow_63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents blue_63 As System.Windows.Forms.PictureBox
    Friend WithEvents green_63 As System.Windows.Forms.PictureBox
    Friend WithEvents red_63 As System.Windows.Forms.PictureBox
    Friend WithEvents yellow_63 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_pawns As System.Windows.Forms.Label
    Friend WithEvents chk_blue As System.Windows.Forms.CheckBox
    Friend WithEvents chk_green As System.Windows.Forms.CheckBox
    Friend WithEvents chk_red As System.Windows.Forms.CheckBox
    Friend WithEvents chk_yellow As System.Windows.Forms.CheckBox
    Friend WithEvents txt_alias_green As System.Windows.Forms.TextBox
    Friend WithEvents txt_alias_red As System.Windows.Forms.TextBox
    Friend WithEvents txt_alias_yellow As System.Windows.Forms.TextBox
    Friend WithEvents txt_alias_blue As System.Windows.Forms.TextBox
    Friend WithEvents cmb_yellow As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_red As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_green As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_blue As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_opponent_type As System.Windows.Forms.Label
    Friend WithEvents lbl_alias As System.Windows.Forms.Label
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents btn_cancel As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rb_hit_opponent As System.Windows.Forms.RadioButton
    Friend WithEvents rb_loose_turn As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
