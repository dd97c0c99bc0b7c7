<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GameRace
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
        Me.components = New System.ComponentModel.Container()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.GameRoad = New System.Windows.Forms.Timer(Me.components)
        Me.Car1 = New System.Windows.Forms.PictureBox()
        Me.Left_mover = New System.Windows.Forms.Timer(Me.components)
        Me.Right_mover = New System.Windows.Forms.Timer(Me.components)
        Me.carenemy1 = New System.Windows.Forms.PictureBox()
        Me.carenemy2 = New System.Windows.Forms.PictureBox()
        Me.carenemy3 = New System.Windows.Forms.PictureBox()
        Me.carenemy1_mover = New System.Windows.Forms.Timer(Me.components)
        Me.carenemy2_mover = New System.Windows.Forms.Timer(Me.components)
        Me.carenemy3_mover = New System.Windows.Forms.Timer(Me.components)
        Me.End_game = New System.Windows.Forms.Label()
        Me.score_txt = New System.Windows.Forms.Label()
        Me.Replay_Game = New System.Windows.Forms.Button()
        Me.speed_txt = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Car1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.carenemy1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.carenemy2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.carenemy3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Location = New System.Drawing.Point(99, -31)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(14, 111)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Location = New System.Drawing.Point(222, -31)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(14, 111)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.Location = New System.Drawing.Point(99, 127)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(14, 111)
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.Location = New System.Drawing.Point(222, 127)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(14, 111)
        Me.PictureBox4.TabIndex = 1
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.Location = New System.Drawing.Point(99, 282)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(14, 111)
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.Location = New System.Drawing.Point(222, 282)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(14, 111)
        Me.PictureBox6.TabIndex = 1
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.White
        Me.PictureBox7.Location = New System.Drawing.Point(99, 432)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(14, 111)
        Me.PictureBox7.TabIndex = 0
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.White
        Me.PictureBox8.Location = New System.Drawing.Point(222, 432)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(14, 111)
        Me.PictureBox8.TabIndex = 1
        Me.PictureBox8.TabStop = False
        '
        'GameRoad
        '
        Me.GameRoad.Enabled = True
        '
        'Car1
        '
        Me.Car1.BackgroundImage = My.Resources.car1
        Me.Car1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Car1.Location = New System.Drawing.Point(143, 350)
        Me.Car1.Name = "Car1"
        Me.Car1.Size = New System.Drawing.Size(51, 82)
        Me.Car1.TabIndex = 2
        Me.Car1.TabStop = False
        '
        'Left_mover
        '
        Me.Left_mover.Interval = 10
        '
        'Right_mover
        '
        Me.Right_mover.Interval = 10
        '
        'carenemy1
        '
        Me.carenemy1.BackgroundImage = My.Resources.car2
        Me.carenemy1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.carenemy1.Location = New System.Drawing.Point(28, 225)
        Me.carenemy1.Name = "carenemy1"
        Me.carenemy1.Size = New System.Drawing.Size(45, 78)
        Me.carenemy1.TabIndex = 2
        Me.carenemy1.TabStop = False
        '
        'carenemy2
        '
        Me.carenemy2.BackgroundImage = My.Resources.car3
        Me.carenemy2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.carenemy2.Location = New System.Drawing.Point(143, -31)
        Me.carenemy2.Name = "carenemy2"
        Me.carenemy2.Size = New System.Drawing.Size(45, 78)
        Me.carenemy2.TabIndex = 2
        Me.carenemy2.TabStop = False
        '
        'carenemy3
        '
        Me.carenemy3.BackgroundImage = My.Resources.car4
        Me.carenemy3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.carenemy3.Location = New System.Drawing.Point(277, 104)
        Me.carenemy3.Name = "carenemy3"
        Me.carenemy3.Size = New System.Drawing.Size(45, 78)
        Me.carenemy3.TabIndex = 2
        Me.carenemy3.TabStop = False
        '
        'carenemy1_mover
        '
        Me.carenemy1_mover.Enabled = True
        Me.carenemy1_mover.Interval = 10
        '
        'carenemy2_mover
        '
        Me.carenemy2_mover.Enabled = True
        Me.carenemy2_mover.Interval = 10
        '
        'carenemy3_mover
        '
        Me.carenemy3_mover.Enabled = True
        Me.carenemy3_mover.Interval = 10
        '
        'End_game
        '
        Me.End_game.AutoSize = True
        Me.End_game.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.End_game.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.End_game.ForeColor = System.Drawing.Color.Red
        Me.End_game.Location = New System.Drawing.Point(83, 104)
        Me.End_game.Name = "End_game"
        Me.End_game.Size = New System.Drawing.Size(166, 39)
        Me.End_game.TabIndex = 3
        Me.End_game.Text = "Game Over"
        Me.End_game.Visible = False
        '
        'score_txt
        '
        Me.score_txt.AutoSize = True
        Me.score_txt.BackColor = System.Drawing.Color.Transparent
        Me.score_txt.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.score_txt.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.score_txt.Location = New System.Drawing.Point(12, 9)
        Me.score_txt.Name = "score_txt"
        Me.score_txt.Size = New System.Drawing.Size(59, 19)
        Me.score_txt.TabIndex = 4
        Me.score_txt.Text = "Score 0"
        '
        'Replay_Game
        '
        Me.Replay_Game.BackColor = System.Drawing.SystemColors.Control
        Me.Replay_Game.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Replay_Game.Location = New System.Drawing.Point(99, 244)
        Me.Replay_Game.Name = "Replay_Game"
        Me.Replay_Game.Size = New System.Drawing.Size(137, 36)
        Me.Replay_Game.TabIndex = 5
        Me.Replay_Game.Text = "Replay"
        Me.Replay_Game.UseVisualStyleBackColor = False
        Me.Replay_Game.Visible = False
        '
        'speed_txt
        '
        Me.speed_txt.AutoSize = True
        Me.speed_txt.BackColor = System.Drawing.Color.Transparent
        Me.speed_txt.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.speed_txt.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.speed_txt.Location = New System.Drawing.Point(259, 9)
        Me.speed_txt.Name = "speed_txt"
        Me.speed_txt.Size = New System.Drawing.Size(63, 19)
        Me.speed_txt.TabIndex = 4
        Me.speed_txt.Text = "Speed 0"
        '
        'GameRace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.ClientSize = New System.Drawing.Size(334, 461)
        Me.Controls.Add(Me.Replay_Game)
        Me.Controls.Add(Me.speed_txt)
        Me.Controls.Add(Me.score_txt)
        Me.Controls.Add(Me.End_game)
        Me.Controls.Add(Me.carenemy3)
        Me.Controls.Add(Me.carenemy2)
        Me.Controls.Add(Me.carenemy1)
        Me.Controls.Add(Me.Car1)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.MaximumSize = New System.Drawing.Size(350, 500)
        Me.MinimumSize = New System.Drawing.Size(350, 500)
        Me.Name = "GameRace"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GameRace"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Car1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.carenemy1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.carenemy2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.carenemy3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents GameRoad As System.Windows.Forms.Timer
    Friend WithEvents Car1 As System.Windows.Forms.PictureBox
    Friend WithEvents Left_mover As System.Windows.Forms.Timer
    Friend WithEvents Right_mover As System.Windows.Forms.Timer
    Friend WithEvents carenemy1 As System.Windows.Forms.PictureBox
    Friend WithEvents carenemy2 As System.Windows.Forms.PictureBox
    Friend WithEvents carenemy3 As System.Windows.Forms.PictureBox
    Friend WithEvents carenemy1_mover As System.Windows.Forms.Timer
    Friend WithEvents carenemy2_mover As System.Windows.Forms.Timer
    Friend WithEvents carenemy3_mover As System.Windows.Forms.Timer
    Friend WithEvents End_game As System.Windows.Forms.Label
    Friend WithEvents score_txt As System.Windows.Forms.Label
    Friend WithEvents Replay_Game As System.Windows.Forms.Button
    Friend WithEvents speed_txt As System.Windows.Forms.Label
End Class
