<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class start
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(start))
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.numberplayer = New System.Windows.Forms.ComboBox
        Me.namej1 = New System.Windows.Forms.TextBox
        Me.namej3 = New System.Windows.Forms.TextBox
        Me.namej2 = New System.Windows.Forms.TextBox
        Me.namej4 = New System.Windows.Forms.TextBox
        Me.lenghtgame = New System.Windows.Forms.NumericUpDown
        Me.p2pion = New System.Windows.Forms.PictureBox
        Me.p4pion = New System.Windows.Forms.PictureBox
        Me.p3pion = New System.Windows.Forms.PictureBox
        Me.p1pion = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.lenghtgame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p2pion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p4pion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p3pion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p1pion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(192, 534)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(103, 58)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Start"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.Location = New System.Drawing.Point(420, 543)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(71, 48)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Who made this game ?"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'numberplayer
        '
        Me.numberplayer.FormattingEnabled = True
        Me.numberplayer.Items.AddRange(New Object() {"2", "3", "4"})
        Me.numberplayer.Location = New System.Drawing.Point(257, 438)
        Me.numberplayer.Name = "numberplayer"
        Me.numberplayer.Size = New System.Drawing.Size(84, 21)
        Me.numberplayer.TabIndex = 3
        '
        'namej1
        '
        Me.namej1.Location = New System.Drawing.Point(149, 471)
        Me.namej1.Name = "namej1"
        Me.namej1.Size = New System.Drawing.Size(108, 20)
        Me.namej1.TabIndex = 4
        Me.namej1.Text = "Player 1"
        Me.namej1.Visible = False
        '
        'namej3
        '
        Me.namej3.Location = New System.Drawing.Point(149, 497)
        Me.namej3.Name = "namej3"
        Me.namej3.Size = New System.Drawing.Size(108, 20)
        Me.namej3.TabIndex = 6
        Me.namej3.Text = "Player 3"
        Me.namej3.Visible = False
        '
        'namej2
        '
        Me.namej2.Location = New System.Drawing.Point(323, 471)
        Me.namej2.Name = "namej2"
        Me.namej2.Size = New System.Drawing.Size(108, 20)
        Me.namej2.TabIndex = 7
        Me.namej2.Text = "Player 2"
        Me.namej2.Visible = False
        '
        'namej4
        '
        Me.namej4.Location = New System.Drawing.Point(323, 497)
        Me.namej4.Name = "namej4"
        Me.namej4.Size = New System.Drawing.Size(108, 20)
        Me.namej4.TabIndex = 8
        Me.namej4.Text = "Player 4"
        Me.namej4.Visible = False
        '
        'lenghtgame
        '
        Me.lenghtgame.Location = New System.Drawing.Point(6, 567)
        Me.lenghtgame.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.lenghtgame.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.lenghtgame.Name = "lenghtgame"
        Me.lenghtgame.Size = New System.Drawing.Size(59, 20)
        Me.lenghtgame.TabIndex = 13
        Me.lenghtgame.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lenghtgame.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'p2pion
        '
        Me.p2pion.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.p2pion.Image = My.Resources.Resources.pion2
        Me.p2pion.Location = New System.Drawing.Point(437, 471)
        Me.p2pion.Name = "p2pion"
        Me.p2pion.Size = New System.Drawing.Size(20, 20)
        Me.p2pion.TabIndex = 12
        Me.p2pion.TabStop = False
        Me.p2pion.Visible = False
        '
        'p4pion
        '
        Me.p4pion.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.p4pion.Image = My.Resources.Resources.pion4
        Me.p4pion.Location = New System.Drawing.Point(437, 497)
        Me.p4pion.Name = "p4pion"
        Me.p4pion.Size = New System.Drawing.Size(20, 20)
        Me.p4pion.TabIndex = 11
        Me.p4pion.TabStop = False
        Me.p4pion.Visible = False
        '
        'p3pion
        '
        Me.p3pion.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.p3pion.Image = My.Resources.Resources.pion3
        Me.p3pion.Location = New System.Drawing.Point(263, 497)
        Me.p3pion.Name = "p3pion"
        Me.p3pion.Size = New System.Drawing.Size(20, 20)
        Me.p3pion.TabIndex = 10
        Me.p3pion.TabStop = False
        Me.p3pion.Visible = False
        '
        'p1pion
        '
        Me.p1pion.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.p1pion.Image = My.Resources.Resources.pion
        Me.p1pion.Location = New System.Drawing.Point(263, 471)
        Me.p1pion.Name = "p1pion"
        Me.p1pion.Size = New System.Drawing.Size(20, 20)
        Me.p1pion.TabIndex = 9
        Me.p1pion.TabStop = False
        Me.p1pion.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.intro
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(500, 600)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'start
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 600)
        Me.Controls.Add(Me.lenghtgame)
        Me.Controls.Add(Me.p2pion)
        Me.Controls.Add(Me.p4pion)
        Me.Controls.Add(Me.p3pion)
        Me.Controls.Add(Me.p1pion)
        Me.Controls.Add(Me.namej4)
        Me.Controls.Add(Me.namej2)
        Me.Controls.Add(Me.namej3)
        Me.Controls.Add(Me.namej1)
        Me.Controls.Add(Me.numberplayer)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "start"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Subprime Party"
        CType(Me.lenghtgame, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p2pion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p4pion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p3pion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p1pion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents namej1 As System.Windows.Forms.TextBox
    Friend WithEvents namej3 As System.Windows.Forms.TextBox
    Friend WithEvents namej2 As System.Windows.Forms.TextBox
    Friend WithEvents namej4 As System.Windows.Forms.TextBox
    Friend WithEvents numberplayer As System.Windows.Forms.ComboBox
    Friend WithEvents p1pion As System.Windows.Forms.PictureBox
    Friend WithEvents p3pion As System.Windows.Forms.PictureBox
    Friend WithEvents p4pion As System.Windows.Forms.PictureBox
    Friend WithEvents p2pion As System.Windows.Forms.PictureBox
    Friend WithEvents lenghtgame As System.Windows.Forms.NumericUpDown
End Class
