<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Deneme
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Deneme))
        Me.Youtube = New System.Windows.Forms.Button()
        Me.Twitch = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Versions = New System.Windows.Forms.Button()
        Me.Versiyon = New System.Windows.Forms.Label()
        Me.GVersiyon = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Bilgi = New System.Windows.Forms.Button()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Youtube
        '
        Me.Youtube.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Youtube.ForeColor = System.Drawing.Color.Red
        Me.Youtube.Location = New System.Drawing.Point(439, 216)
        Me.Youtube.Name = "Youtube"
        Me.Youtube.Size = New System.Drawing.Size(75, 23)
        Me.Youtube.TabIndex = 0
        Me.Youtube.Text = "Youtube"
        Me.Youtube.UseVisualStyleBackColor = True
        '
        'Twitch
        '
        Me.Twitch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Twitch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Twitch.Location = New System.Drawing.Point(439, 189)
        Me.Twitch.Name = "Twitch"
        Me.Twitch.Size = New System.Drawing.Size(75, 23)
        Me.Twitch.TabIndex = 1
        Me.Twitch.Text = "Twitch"
        Me.Twitch.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(411, 187)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(26, 25)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(409, 216)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(28, 21)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'Versions
        '
        Me.Versions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Versions.ForeColor = System.Drawing.Color.White
        Me.Versions.Location = New System.Drawing.Point(439, 12)
        Me.Versions.Name = "Versions"
        Me.Versions.Size = New System.Drawing.Size(75, 23)
        Me.Versions.TabIndex = 1
        Me.Versions.Text = "Versions"
        Me.Versions.UseVisualStyleBackColor = True
        '
        'Versiyon
        '
        Me.Versiyon.AutoSize = True
        Me.Versiyon.BackColor = System.Drawing.Color.Black
        Me.Versiyon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Versiyon.ForeColor = System.Drawing.SystemColors.Control
        Me.Versiyon.Location = New System.Drawing.Point(4, 7)
        Me.Versiyon.Name = "Versiyon"
        Me.Versiyon.Size = New System.Drawing.Size(0, 13)
        Me.Versiyon.TabIndex = 4
        '
        'GVersiyon
        '
        Me.GVersiyon.AutoSize = True
        Me.GVersiyon.BackColor = System.Drawing.Color.Black
        Me.GVersiyon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GVersiyon.ForeColor = System.Drawing.SystemColors.Control
        Me.GVersiyon.Location = New System.Drawing.Point(3, 20)
        Me.GVersiyon.Name = "GVersiyon"
        Me.GVersiyon.Size = New System.Drawing.Size(0, 15)
        Me.GVersiyon.TabIndex = 4
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(412, 13)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 5
        Me.PictureBox3.TabStop = False
        '
        'Bilgi
        '
        Me.Bilgi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bilgi.ForeColor = System.Drawing.Color.Cyan
        Me.Bilgi.Location = New System.Drawing.Point(439, 41)
        Me.Bilgi.Name = "Bilgi"
        Me.Bilgi.Size = New System.Drawing.Size(75, 23)
        Me.Bilgi.TabIndex = 1
        Me.Bilgi.Text = "Bilgi"
        Me.Bilgi.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(412, 41)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 5
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(438, 132)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(75, 12)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox5.TabIndex = 7
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(438, 91)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(75, 12)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox6.TabIndex = 8
        Me.PictureBox6.TabStop = False
        '
        'Deneme
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(526, 248)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.GVersiyon)
        Me.Controls.Add(Me.Versiyon)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Bilgi)
        Me.Controls.Add(Me.Versions)
        Me.Controls.Add(Me.Twitch)
        Me.Controls.Add(Me.Youtube)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Deneme"
        Me.Text = "Obvavan"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Youtube As Button
    Friend WithEvents Twitch As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Versions As Button
    Friend WithEvents Versiyon As Label
    Friend WithEvents GVersiyon As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Bilgi As Button
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
End Class
