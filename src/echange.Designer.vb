<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class echange
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(echange))
        Me.info = New System.Windows.Forms.Label
        Me.bleu = New System.Windows.Forms.Button
        Me.vert = New System.Windows.Forms.Button
        Me.rouge = New System.Windows.Forms.Button
        Me.jaune = New System.Windows.Forms.Button
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'info
        '
        Me.info.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info.Location = New System.Drawing.Point(12, 9)
        Me.info.Name = "info"
        Me.info.Size = New System.Drawing.Size(260, 49)
        Me.info.TabIndex = 0
        Me.info.Text = "Chose the shares you will give to the next player"
        Me.info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bleu
        '
        Me.bleu.BackColor = System.Drawing.Color.SteelBlue
        Me.bleu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bleu.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bleu.Location = New System.Drawing.Point(219, 85)
        Me.bleu.Name = "bleu"
        Me.bleu.Size = New System.Drawing.Size(30, 30)
        Me.bleu.TabIndex = 7
        Me.bleu.Text = "+99"
        Me.bleu.UseVisualStyleBackColor = False
        '
        'vert
        '
        Me.vert.BackColor = System.Drawing.Color.LimeGreen
        Me.vert.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.vert.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vert.Location = New System.Drawing.Point(161, 85)
        Me.vert.Name = "vert"
        Me.vert.Size = New System.Drawing.Size(30, 30)
        Me.vert.TabIndex = 6
        Me.vert.Text = "+99"
        Me.vert.UseVisualStyleBackColor = False
        '
        'rouge
        '
        Me.rouge.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rouge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rouge.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rouge.Location = New System.Drawing.Point(98, 85)
        Me.rouge.Name = "rouge"
        Me.rouge.Size = New System.Drawing.Size(30, 30)
        Me.rouge.TabIndex = 5
        Me.rouge.Text = "+99"
        Me.rouge.UseVisualStyleBackColor = False
        '
        'jaune
        '
        Me.jaune.BackColor = System.Drawing.Color.Gold
        Me.jaune.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.jaune.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jaune.Location = New System.Drawing.Point(35, 85)
        Me.jaune.Name = "jaune"
        Me.jaune.Size = New System.Drawing.Size(30, 30)
        Me.jaune.TabIndex = 4
        Me.jaune.Text = "+99"
        Me.jaune.UseVisualStyleBackColor = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Black
        Me.PictureBox4.Location = New System.Drawing.Point(-24, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(335, 4)
        Me.PictureBox4.TabIndex = 11
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Black
        Me.PictureBox3.Location = New System.Drawing.Point(-21, 128)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(335, 4)
        Me.PictureBox3.TabIndex = 10
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Black
        Me.PictureBox2.Location = New System.Drawing.Point(280, -9)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(4, 150)
        Me.PictureBox2.TabIndex = 9
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.Location = New System.Drawing.Point(0, -5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(4, 150)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'echange
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(284, 132)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.bleu)
        Me.Controls.Add(Me.vert)
        Me.Controls.Add(Me.rouge)
        Me.Controls.Add(Me.jaune)
        Me.Controls.Add(Me.info)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "echange"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents info As System.Windows.Forms.Label
    Friend WithEvents bleu As System.Windows.Forms.Button
    Friend WithEvents vert As System.Windows.Forms.Button
    Friend WithEvents rouge As System.Windows.Forms.Button
    Friend WithEvents jaune As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
End Class
