<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class chance1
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.bleu = New System.Windows.Forms.Button()
        Me.vert = New System.Windows.Forms.Button()
        Me.rouge = New System.Windows.Forms.Button()
        Me.jaune = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.chance
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(457, 271)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'bleu
        '
        Me.bleu.BackColor = System.Drawing.Color.SteelBlue
        Me.bleu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bleu.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bleu.Location = New System.Drawing.Point(277, 188)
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
        Me.vert.Location = New System.Drawing.Point(219, 188)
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
        Me.rouge.Location = New System.Drawing.Point(156, 188)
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
        Me.jaune.Location = New System.Drawing.Point(93, 188)
        Me.jaune.Name = "jaune"
        Me.jaune.Size = New System.Drawing.Size(30, 30)
        Me.jaune.TabIndex = 4
        Me.jaune.Text = "+99"
        Me.jaune.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(42, 90)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(316, 53)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Your influence just increased : select a share and its value will double"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chance1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 250)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.bleu)
        Me.Controls.Add(Me.vert)
        Me.Controls.Add(Me.rouge)
        Me.Controls.Add(Me.jaune)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "chance1"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents bleu As System.Windows.Forms.Button
    Friend WithEvents vert As System.Windows.Forms.Button
    Friend WithEvents rouge As System.Windows.Forms.Button
    Friend WithEvents jaune As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
