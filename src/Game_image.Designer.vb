<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Game_image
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
        Me.image_screen = New System.Windows.Forms.PictureBox()
        Me.next_image = New System.Windows.Forms.Button()
        Me.back_image = New System.Windows.Forms.Button()
        CType(Me.image_screen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'image_screen
        '
        Me.image_screen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.image_screen.Location = New System.Drawing.Point(0, 0)
        Me.image_screen.Name = "image_screen"
        Me.image_screen.Size = New System.Drawing.Size(837, 439)
        Me.image_screen.TabIndex = 0
        Me.image_screen.TabStop = False
        '
        'next_image
        '
        Me.next_image.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.next_image.Location = New System.Drawing.Point(409, 460)
        Me.next_image.Name = "next_image"
        Me.next_image.Size = New System.Drawing.Size(75, 23)
        Me.next_image.TabIndex = 1
        Me.next_image.Text = ">>"
        Me.next_image.UseVisualStyleBackColor = True
        '
        'back_image
        '
        Me.back_image.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.back_image.Location = New System.Drawing.Point(328, 460)
        Me.back_image.Name = "back_image"
        Me.back_image.Size = New System.Drawing.Size(75, 23)
        Me.back_image.TabIndex = 1
        Me.back_image.Text = "<<"
        Me.back_image.UseVisualStyleBackColor = True
        '
        'Game_image
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(836, 495)
        Me.Controls.Add(Me.back_image)
        Me.Controls.Add(Me.next_image)
        Me.Controls.Add(Me.image_screen)
        Me.Name = "Game_image"
        Me.Text = "Game_image"
        CType(Me.image_screen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents image_screen As System.Windows.Forms.PictureBox
    Friend WithEvents next_image As System.Windows.Forms.Button
    Friend WithEvents back_image As System.Windows.Forms.Button
End Class
