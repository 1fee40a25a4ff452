<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class invert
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
        Me.info = New System.Windows.Forms.Label
        Me.bleu1 = New System.Windows.Forms.Button
        Me.vert1 = New System.Windows.Forms.Button
        Me.rouge1 = New System.Windows.Forms.Button
        Me.jaune1 = New System.Windows.Forms.Button
        Me.bleu2 = New System.Windows.Forms.Button
        Me.vert2 = New System.Windows.Forms.Button
        Me.rouge2 = New System.Windows.Forms.Button
        Me.jaune2 = New System.Windows.Forms.Button
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'info
        '
        Me.info.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info.Location = New System.Drawing.Point(12, 9)
        Me.info.Name = "info"
        Me.info.Size = New System.Drawing.Size(260, 49)
        Me.info.TabIndex = 13
        Me.info.Text = "Chose the shares you want to invert the values"
        Me.info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bleu1
        '
        Me.bleu1.BackColor = System.Drawing.Color.SteelBlue
        Me.bleu1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bleu1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bleu1.Location = New System.Drawing.Point(16, 179)
        Me.bleu1.Name = "bleu1"
        Me.bleu1.Size = New System.Drawing.Size(30, 30)
        Me.bleu1.TabIndex = 17
        Me.bleu1.Text = "+99"
        Me.bleu1.UseVisualStyleBackColor = False
        '
        'vert1
        '
        Me.vert1.BackColor = System.Drawing.Color.LimeGreen
        Me.vert1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.vert1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vert1.Location = New System.Drawing.Point(16, 143)
        Me.vert1.Name = "vert1"
        Me.vert1.Size = New System.Drawing.Size(30, 30)
        Me.vert1.TabIndex = 16
        Me.vert1.Text = "+99"
        Me.vert1.UseVisualStyleBackColor = False
        '
        'rouge1
        '
        Me.rouge1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rouge1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rouge1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rouge1.Location = New System.Drawing.Point(16, 107)
        Me.rouge1.Name = "rouge1"
        Me.rouge1.Size = New System.Drawing.Size(30, 30)
        Me.rouge1.TabIndex = 15
        Me.rouge1.Text = "+99"
        Me.rouge1.UseVisualStyleBackColor = False
        '
        'jaune1
        '
        Me.jaune1.BackColor = System.Drawing.Color.Gold
        Me.jaune1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.jaune1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jaune1.Location = New System.Drawing.Point(16, 71)
        Me.jaune1.Name = "jaune1"
        Me.jaune1.Size = New System.Drawing.Size(30, 30)
        Me.jaune1.TabIndex = 14
        Me.jaune1.Text = "+99"
        Me.jaune1.UseVisualStyleBackColor = False
        '
        'bleu2
        '
        Me.bleu2.BackColor = System.Drawing.Color.SteelBlue
        Me.bleu2.Enabled = False
        Me.bleu2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bleu2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bleu2.Location = New System.Drawing.Point(239, 179)
        Me.bleu2.Name = "bleu2"
        Me.bleu2.Size = New System.Drawing.Size(30, 30)
        Me.bleu2.TabIndex = 24
        Me.bleu2.Text = "+99"
        Me.bleu2.UseVisualStyleBackColor = False
        '
        'vert2
        '
        Me.vert2.BackColor = System.Drawing.Color.LimeGreen
        Me.vert2.Enabled = False
        Me.vert2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.vert2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vert2.Location = New System.Drawing.Point(239, 143)
        Me.vert2.Name = "vert2"
        Me.vert2.Size = New System.Drawing.Size(30, 30)
        Me.vert2.TabIndex = 23
        Me.vert2.Text = "+99"
        Me.vert2.UseVisualStyleBackColor = False
        '
        'rouge2
        '
        Me.rouge2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rouge2.Enabled = False
        Me.rouge2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rouge2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rouge2.Location = New System.Drawing.Point(239, 107)
        Me.rouge2.Name = "rouge2"
        Me.rouge2.Size = New System.Drawing.Size(30, 30)
        Me.rouge2.TabIndex = 22
        Me.rouge2.Text = "+99"
        Me.rouge2.UseVisualStyleBackColor = False
        '
        'jaune2
        '
        Me.jaune2.BackColor = System.Drawing.Color.Gold
        Me.jaune2.Enabled = False
        Me.jaune2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.jaune2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jaune2.Location = New System.Drawing.Point(239, 71)
        Me.jaune2.Name = "jaune2"
        Me.jaune2.Size = New System.Drawing.Size(30, 30)
        Me.jaune2.TabIndex = 21
        Me.jaune2.Text = "+99"
        Me.jaune2.UseVisualStyleBackColor = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = Global.WindowsApplication1.My.Resources.Resources.arrow
        Me.PictureBox5.Location = New System.Drawing.Point(62, 101)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(167, 87)
        Me.PictureBox5.TabIndex = 25
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Black
        Me.PictureBox4.Location = New System.Drawing.Point(0, -55)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(4, 374)
        Me.PictureBox4.TabIndex = 20
        Me.PictureBox4.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Black
        Me.PictureBox2.Location = New System.Drawing.Point(280, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(4, 374)
        Me.PictureBox2.TabIndex = 19
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.Location = New System.Drawing.Point(-25, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(335, 4)
        Me.PictureBox1.TabIndex = 18
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Black
        Me.PictureBox3.Location = New System.Drawing.Point(-24, 223)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(335, 4)
        Me.PictureBox3.TabIndex = 11
        Me.PictureBox3.TabStop = False
        '
        'invert
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(284, 227)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.bleu2)
        Me.Controls.Add(Me.vert2)
        Me.Controls.Add(Me.rouge2)
        Me.Controls.Add(Me.jaune2)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.bleu1)
        Me.Controls.Add(Me.vert1)
        Me.Controls.Add(Me.rouge1)
        Me.Controls.Add(Me.jaune1)
        Me.Controls.Add(Me.info)
        Me.Controls.Add(Me.PictureBox3)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "invert"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents info As System.Windows.Forms.Label
    Friend WithEvents bleu1 As System.Windows.Forms.Button
    Friend WithEvents vert1 As System.Windows.Forms.Button
    Friend WithEvents rouge1 As System.Windows.Forms.Button
    Friend WithEvents jaune1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents bleu2 As System.Windows.Forms.Button
    Friend WithEvents vert2 As System.Windows.Forms.Button
    Friend WithEvents rouge2 As System.Windows.Forms.Button
    Friend WithEvents jaune2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
End Class
