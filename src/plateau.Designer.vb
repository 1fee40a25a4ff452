<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class plateau
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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
        Me.components = New System.ComponentModel.Container
        Me.j1case1 = New System.Windows.Forms.PictureBox
        Me.j2case1 = New System.Windows.Forms.PictureBox
        Me.j3case1 = New System.Windows.Forms.PictureBox
        Me.j4case1 = New System.Windows.Forms.PictureBox
        Me.j1case2 = New System.Windows.Forms.PictureBox
        Me.j2case2 = New System.Windows.Forms.PictureBox
        Me.j3case2 = New System.Windows.Forms.PictureBox
        Me.j4case2 = New System.Windows.Forms.PictureBox
        Me.j1case3 = New System.Windows.Forms.PictureBox
        Me.j2case3 = New System.Windows.Forms.PictureBox
        Me.j3case3 = New System.Windows.Forms.PictureBox
        Me.j4case3 = New System.Windows.Forms.PictureBox
        Me.j1case4 = New System.Windows.Forms.PictureBox
        Me.j2case4 = New System.Windows.Forms.PictureBox
        Me.j3case4 = New System.Windows.Forms.PictureBox
        Me.j4case4 = New System.Windows.Forms.PictureBox
        Me.j1case5 = New System.Windows.Forms.PictureBox
        Me.j2case5 = New System.Windows.Forms.PictureBox
        Me.j3case5 = New System.Windows.Forms.PictureBox
        Me.j4case5 = New System.Windows.Forms.PictureBox
        Me.j1case6 = New System.Windows.Forms.PictureBox
        Me.j2case6 = New System.Windows.Forms.PictureBox
        Me.j3case6 = New System.Windows.Forms.PictureBox
        Me.j4case6 = New System.Windows.Forms.PictureBox
        Me.j1case7 = New System.Windows.Forms.PictureBox
        Me.j2case7 = New System.Windows.Forms.PictureBox
        Me.j3case7 = New System.Windows.Forms.PictureBox
        Me.j4case7 = New System.Windows.Forms.PictureBox
        Me.j1case8 = New System.Windows.Forms.PictureBox
        Me.j2case8 = New System.Windows.Forms.PictureBox
        Me.j3case8 = New System.Windows.Forms.PictureBox
        Me.j4case8 = New System.Windows.Forms.PictureBox
        Me.j1case9 = New System.Windows.Forms.PictureBox
        Me.j2case9 = New System.Windows.Forms.PictureBox
        Me.j3case9 = New System.Windows.Forms.PictureBox
        Me.j4case9 = New System.Windows.Forms.PictureBox
        Me.j1case10 = New System.Windows.Forms.PictureBox
        Me.j2case10 = New System.Windows.Forms.PictureBox
        Me.j3case10 = New System.Windows.Forms.PictureBox
        Me.j4case10 = New System.Windows.Forms.PictureBox
        Me.j1case11 = New System.Windows.Forms.PictureBox
        Me.j2case11 = New System.Windows.Forms.PictureBox
        Me.j3case11 = New System.Windows.Forms.PictureBox
        Me.j4case11 = New System.Windows.Forms.PictureBox
        Me.j1case12 = New System.Windows.Forms.PictureBox
        Me.j2case12 = New System.Windows.Forms.PictureBox
        Me.j3case12 = New System.Windows.Forms.PictureBox
        Me.j4case12 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.des = New System.Windows.Forms.Label
        Me.play = New System.Windows.Forms.Button
        Me.debugdice = New System.Windows.Forms.NumericUpDown
        Me.debugdicebutton = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.inflationtext = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.rank1 = New System.Windows.Forms.Label
        Me.rank2 = New System.Windows.Forms.Label
        Me.rank3 = New System.Windows.Forms.Label
        Me.rank4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.actifjaune = New System.Windows.Forms.Label
        Me.yellowleft = New System.Windows.Forms.Label
        Me.actifvert = New System.Windows.Forms.Label
        Me.greenleft = New System.Windows.Forms.Label
        Me.actifbleu = New System.Windows.Forms.Label
        Me.blueleft = New System.Windows.Forms.Label
        Me.actifrouge = New System.Windows.Forms.Label
        Me.redleft = New System.Windows.Forms.Label
        Me.panneau = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.infoj1 = New System.Windows.Forms.Label
        Me.cashj1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.yellowj1 = New System.Windows.Forms.Label
        Me.acheterjaunej1 = New System.Windows.Forms.Button
        Me.vendrejaunej1 = New System.Windows.Forms.Button
        Me.greenj1 = New System.Windows.Forms.Label
        Me.achetervertj1 = New System.Windows.Forms.Button
        Me.vendrevertj1 = New System.Windows.Forms.Button
        Me.bluej1 = New System.Windows.Forms.Label
        Me.acheterbleuj1 = New System.Windows.Forms.Button
        Me.vendrebleuj1 = New System.Windows.Forms.Button
        Me.redj1 = New System.Windows.Forms.Label
        Me.acheterrougej1 = New System.Windows.Forms.Button
        Me.vendrerougej1 = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.infoj2 = New System.Windows.Forms.Label
        Me.cashj2 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.yellowj2 = New System.Windows.Forms.Label
        Me.acheterjaunej2 = New System.Windows.Forms.Button
        Me.vendrejaunej2 = New System.Windows.Forms.Button
        Me.greenj2 = New System.Windows.Forms.Label
        Me.achetervertj2 = New System.Windows.Forms.Button
        Me.vendrevertj2 = New System.Windows.Forms.Button
        Me.bluej2 = New System.Windows.Forms.Label
        Me.acheterbleuj2 = New System.Windows.Forms.Button
        Me.vendrebleuj2 = New System.Windows.Forms.Button
        Me.redj2 = New System.Windows.Forms.Label
        Me.acheterrougej2 = New System.Windows.Forms.Button
        Me.vendrerougej2 = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.infoj3 = New System.Windows.Forms.Label
        Me.cashj3 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.yellowj3 = New System.Windows.Forms.Label
        Me.acheterjaunej3 = New System.Windows.Forms.Button
        Me.vendrejaunej3 = New System.Windows.Forms.Button
        Me.greenj3 = New System.Windows.Forms.Label
        Me.achetervertj3 = New System.Windows.Forms.Button
        Me.vendrevertj3 = New System.Windows.Forms.Button
        Me.bluej3 = New System.Windows.Forms.Label
        Me.acheterbleuj3 = New System.Windows.Forms.Button
        Me.vendrebleuj3 = New System.Windows.Forms.Button
        Me.redj3 = New System.Windows.Forms.Label
        Me.acheterrougej3 = New System.Windows.Forms.Button
        Me.vendrerougej3 = New System.Windows.Forms.Button
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.infoj4 = New System.Windows.Forms.Label
        Me.cashj4 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.yellowj4 = New System.Windows.Forms.Label
        Me.acheterjaunej4 = New System.Windows.Forms.Button
        Me.vendrejaunej4 = New System.Windows.Forms.Button
        Me.greenj4 = New System.Windows.Forms.Label
        Me.achetervertj4 = New System.Windows.Forms.Button
        Me.vendrevertj4 = New System.Windows.Forms.Button
        Me.bluej4 = New System.Windows.Forms.Label
        Me.acheterbleuj4 = New System.Windows.Forms.Button
        Me.vendrebleuj4 = New System.Windows.Forms.Button
        Me.redj4 = New System.Windows.Forms.Label
        Me.acheterrougej4 = New System.Windows.Forms.Button
        Me.vendrerougej4 = New System.Windows.Forms.Button
        Me.avancer = New System.Windows.Forms.Timer(Me.components)
        Me.findujeu = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'j1case1
        '
        Me.j1case1.Image = My.Resources.Resources.pion
        Me.j1case1.Location = New System.Drawing.Point(9, 88)
        Me.j1case1.Name = "j1case1"
        Me.j1case1.Size = New System.Drawing.Size(20, 20)
        Me.j1case1.Visible = False
        '
        'j2case1
        '
        Me.j2case1.Image = My.Resources.Resources.pion2
        Me.j2case1.Location = New System.Drawing.Point(35, 88)
        Me.j2case1.Name = "j2case1"
        Me.j2case1.Size = New System.Drawing.Size(20, 20)
        Me.j2case1.Visible = False
        '
        'j3case1
        '
        Me.j3case1.Image = My.Resources.Resources.pion3
        Me.j3case1.Location = New System.Drawing.Point(61, 88)
        Me.j3case1.Name = "j3case1"
        Me.j3case1.Size = New System.Drawing.Size(20, 20)
        Me.j3case1.Visible = False
        '
        'j4case1
        '
        Me.j4case1.Image = My.Resources.Resources.pion4
        Me.j4case1.Location = New System.Drawing.Point(87, 88)
        Me.j4case1.Name = "j4case1"
        Me.j4case1.Size = New System.Drawing.Size(20, 20)
        Me.j4case1.Visible = False
        '
        'j1case2
        '
        Me.j1case2.Image = My.Resources.Resources.pion
        Me.j1case2.Location = New System.Drawing.Point(129, 88)
        Me.j1case2.Name = "j1case2"
        Me.j1case2.Size = New System.Drawing.Size(20, 20)
        Me.j1case2.Visible = False
        '
        'j2case2
        '
        Me.j2case2.Image = My.Resources.Resources.pion2
        Me.j2case2.Location = New System.Drawing.Point(155, 88)
        Me.j2case2.Name = "j2case2"
        Me.j2case2.Size = New System.Drawing.Size(20, 20)
        Me.j2case2.Visible = False
        '
        'j3case2
        '
        Me.j3case2.Image = My.Resources.Resources.pion3
        Me.j3case2.Location = New System.Drawing.Point(181, 88)
        Me.j3case2.Name = "j3case2"
        Me.j3case2.Size = New System.Drawing.Size(20, 20)
        Me.j3case2.Visible = False
        '
        'j4case2
        '
        Me.j4case2.Image = My.Resources.Resources.pion4
        Me.j4case2.Location = New System.Drawing.Point(207, 88)
        Me.j4case2.Name = "j4case2"
        Me.j4case2.Size = New System.Drawing.Size(20, 20)
        Me.j4case2.Visible = False
        '
        'j1case3
        '
        Me.j1case3.Image = My.Resources.Resources.pion
        Me.j1case3.Location = New System.Drawing.Point(249, 88)
        Me.j1case3.Name = "j1case3"
        Me.j1case3.Size = New System.Drawing.Size(20, 20)
        Me.j1case3.Visible = False
        '
        'j2case3
        '
        Me.j2case3.Image = My.Resources.Resources.pion2
        Me.j2case3.Location = New System.Drawing.Point(275, 88)
        Me.j2case3.Name = "j2case3"
        Me.j2case3.Size = New System.Drawing.Size(20, 20)
        Me.j2case3.Visible = False
        '
        'j3case3
        '
        Me.j3case3.Image = My.Resources.Resources.pion3
        Me.j3case3.Location = New System.Drawing.Point(301, 88)
        Me.j3case3.Name = "j3case3"
        Me.j3case3.Size = New System.Drawing.Size(20, 20)
        Me.j3case3.Visible = False
        '
        'j4case3
        '
        Me.j4case3.Image = My.Resources.Resources.pion4
        Me.j4case3.Location = New System.Drawing.Point(327, 88)
        Me.j4case3.Name = "j4case3"
        Me.j4case3.Size = New System.Drawing.Size(20, 20)
        Me.j4case3.Visible = False
        '
        'j1case4
        '
        Me.j1case4.Image = My.Resources.Resources.pion
        Me.j1case4.Location = New System.Drawing.Point(369, 88)
        Me.j1case4.Name = "j1case4"
        Me.j1case4.Size = New System.Drawing.Size(20, 20)
        Me.j1case4.Visible = False
        '
        'j2case4
        '
        Me.j2case4.Image = My.Resources.Resources.pion2
        Me.j2case4.Location = New System.Drawing.Point(395, 88)
        Me.j2case4.Name = "j2case4"
        Me.j2case4.Size = New System.Drawing.Size(20, 20)
        Me.j2case4.Visible = False
        '
        'j3case4
        '
        Me.j3case4.Image = My.Resources.Resources.pion3
        Me.j3case4.Location = New System.Drawing.Point(421, 88)
        Me.j3case4.Name = "j3case4"
        Me.j3case4.Size = New System.Drawing.Size(20, 20)
        Me.j3case4.Visible = False
        '
        'j4case4
        '
        Me.j4case4.Image = My.Resources.Resources.pion4
        Me.j4case4.Location = New System.Drawing.Point(447, 88)
        Me.j4case4.Name = "j4case4"
        Me.j4case4.Size = New System.Drawing.Size(20, 20)
        Me.j4case4.Visible = False
        '
        'j1case5
        '
        Me.j1case5.Image = My.Resources.Resources.pion
        Me.j1case5.Location = New System.Drawing.Point(369, 208)
        Me.j1case5.Name = "j1case5"
        Me.j1case5.Size = New System.Drawing.Size(20, 20)
        Me.j1case5.Visible = False
        '
        'j2case5
        '
        Me.j2case5.Image = My.Resources.Resources.pion2
        Me.j2case5.Location = New System.Drawing.Point(395, 208)
        Me.j2case5.Name = "j2case5"
        Me.j2case5.Size = New System.Drawing.Size(20, 20)
        Me.j2case5.Visible = False
        '
        'j3case5
        '
        Me.j3case5.Image = My.Resources.Resources.pion3
        Me.j3case5.Location = New System.Drawing.Point(421, 208)
        Me.j3case5.Name = "j3case5"
        Me.j3case5.Size = New System.Drawing.Size(20, 20)
        Me.j3case5.Visible = False
        '
        'j4case5
        '
        Me.j4case5.Image = My.Resources.Resources.pion4
        Me.j4case5.Location = New System.Drawing.Point(447, 208)
        Me.j4case5.Name = "j4case5"
        Me.j4case5.Size = New System.Drawing.Size(20, 20)
        Me.j4case5.Visible = False
        '
        'j1case6
        '
        Me.j1case6.Image = My.Resources.Resources.pion
        Me.j1case6.Location = New System.Drawing.Point(369, 328)
        Me.j1case6.Name = "j1case6"
        Me.j1case6.Size = New System.Drawing.Size(20, 20)
        Me.j1case6.Visible = False
        '
        'j2case6
        '
        Me.j2case6.Image = My.Resources.Resources.pion2
        Me.j2case6.Location = New System.Drawing.Point(395, 328)
        Me.j2case6.Name = "j2case6"
        Me.j2case6.Size = New System.Drawing.Size(20, 20)
        Me.j2case6.Visible = False
        '
        'j3case6
        '
        Me.j3case6.Image = My.Resources.Resources.pion3
        Me.j3case6.Location = New System.Drawing.Point(421, 328)
        Me.j3case6.Name = "j3case6"
        Me.j3case6.Size = New System.Drawing.Size(20, 20)
        Me.j3case6.Visible = False
        '
        'j4case6
        '
        Me.j4case6.Image = My.Resources.Resources.pion4
        Me.j4case6.Location = New System.Drawing.Point(447, 328)
        Me.j4case6.Name = "j4case6"
        Me.j4case6.Size = New System.Drawing.Size(20, 20)
        Me.j4case6.Visible = False
        '
        'j1case7
        '
        Me.j1case7.Image = My.Resources.Resources.pion
        Me.j1case7.Location = New System.Drawing.Point(369, 448)
        Me.j1case7.Name = "j1case7"
        Me.j1case7.Size = New System.Drawing.Size(20, 20)
        Me.j1case7.Visible = False
        '
        'j2case7
        '
        Me.j2case7.Image = My.Resources.Resources.pion2
        Me.j2case7.Location = New System.Drawing.Point(395, 448)
        Me.j2case7.Name = "j2case7"
        Me.j2case7.Size = New System.Drawing.Size(20, 20)
        Me.j2case7.Visible = False
        '
        'j3case7
        '
        Me.j3case7.Image = My.Resources.Resources.pion3
        Me.j3case7.Location = New System.Drawing.Point(421, 448)
        Me.j3case7.Name = "j3case7"
        Me.j3case7.Size = New System.Drawing.Size(20, 20)
        Me.j3case7.Visible = False
        '
        'j4case7
        '
        Me.j4case7.Image = My.Resources.Resources.pion4
        Me.j4case7.Location = New System.Drawing.Point(447, 448)
        Me.j4case7.Name = "j4case7"
        Me.j4case7.Size = New System.Drawing.Size(20, 20)
        Me.j4case7.Visible = False
        '
        'j1case8
        '
        Me.j1case8.Image = My.Resources.Resources.pion
        Me.j1case8.Location = New System.Drawing.Point(249, 448)
        Me.j1case8.Name = "j1case8"
        Me.j1case8.Size = New System.Drawing.Size(20, 20)
        Me.j1case8.Visible = False
        '
        'j2case8
        '
        Me.j2case8.Image = My.Resources.Resources.pion2
        Me.j2case8.Location = New System.Drawing.Point(275, 448)
        Me.j2case8.Name = "j2case8"
        Me.j2case8.Size = New System.Drawing.Size(20, 20)
        Me.j2case8.Visible = False
        '
        'j3case8
        '
        Me.j3case8.Image = My.Resources.Resources.pion3
        Me.j3case8.Location = New System.Drawing.Point(301, 448)
        Me.j3case8.Name = "j3case8"
        Me.j3case8.Size = New System.Drawing.Size(20, 20)
        Me.j3case8.Visible = False
        '
        'j4case8
        '
        Me.j4case8.Image = My.Resources.Resources.pion4
        Me.j4case8.Location = New System.Drawing.Point(327, 448)
        Me.j4case8.Name = "j4case8"
        Me.j4case8.Size = New System.Drawing.Size(20, 20)
        Me.j4case8.Visible = False
        '
        'j1case9
        '
        Me.j1case9.Image = My.Resources.Resources.pion
        Me.j1case9.Location = New System.Drawing.Point(129, 448)
        Me.j1case9.Name = "j1case9"
        Me.j1case9.Size = New System.Drawing.Size(20, 20)
        Me.j1case9.Visible = False
        '
        'j2case9
        '
        Me.j2case9.Image = My.Resources.Resources.pion2
        Me.j2case9.Location = New System.Drawing.Point(155, 448)
        Me.j2case9.Name = "j2case9"
        Me.j2case9.Size = New System.Drawing.Size(20, 20)
        Me.j2case9.Visible = False
        '
        'j3case9
        '
        Me.j3case9.Image = My.Resources.Resources.pion3
        Me.j3case9.Location = New System.Drawing.Point(181, 448)
        Me.j3case9.Name = "j3case9"
        Me.j3case9.Size = New System.Drawing.Size(20, 20)
        Me.j3case9.Visible = False
        '
        'j4case9
        '
        Me.j4case9.Image = My.Resources.Resources.pion4
        Me.j4case9.Location = New System.Drawing.Point(207, 448)
        Me.j4case9.Name = "j4case9"
        Me.j4case9.Size = New System.Drawing.Size(20, 20)
        Me.j4case9.Visible = False
        '
        'j1case10
        '
        Me.j1case10.Image = My.Resources.Resources.pion
        Me.j1case10.Location = New System.Drawing.Point(9, 448)
        Me.j1case10.Name = "j1case10"
        Me.j1case10.Size = New System.Drawing.Size(20, 20)
        Me.j1case10.Visible = False
        '
        'j2case10
        '
        Me.j2case10.Image = My.Resources.Resources.pion2
        Me.j2case10.Location = New System.Drawing.Point(35, 448)
        Me.j2case10.Name = "j2case10"
        Me.j2case10.Size = New System.Drawing.Size(20, 20)
        Me.j2case10.Visible = False
        '
        'j3case10
        '
        Me.j3case10.Image = My.Resources.Resources.pion3
        Me.j3case10.Location = New System.Drawing.Point(61, 448)
        Me.j3case10.Name = "j3case10"
        Me.j3case10.Size = New System.Drawing.Size(20, 20)
        Me.j3case10.Visible = False
        '
        'j4case10
        '
        Me.j4case10.Image = My.Resources.Resources.pion4
        Me.j4case10.Location = New System.Drawing.Point(87, 448)
        Me.j4case10.Name = "j4case10"
        Me.j4case10.Size = New System.Drawing.Size(20, 20)
        Me.j4case10.Visible = False
        '
        'j1case11
        '
        Me.j1case11.Image = My.Resources.Resources.pion
        Me.j1case11.Location = New System.Drawing.Point(9, 328)
        Me.j1case11.Name = "j1case11"
        Me.j1case11.Size = New System.Drawing.Size(20, 20)
        Me.j1case11.Visible = False
        '
        'j2case11
        '
        Me.j2case11.Image = My.Resources.Resources.pion2
        Me.j2case11.Location = New System.Drawing.Point(35, 328)
        Me.j2case11.Name = "j2case11"
        Me.j2case11.Size = New System.Drawing.Size(20, 20)
        Me.j2case11.Visible = False
        '
        'j3case11
        '
        Me.j3case11.Image = My.Resources.Resources.pion3
        Me.j3case11.Location = New System.Drawing.Point(61, 328)
        Me.j3case11.Name = "j3case11"
        Me.j3case11.Size = New System.Drawing.Size(20, 20)
        Me.j3case11.Visible = False
        '
        'j4case11
        '
        Me.j4case11.Image = My.Resources.Resources.pion4
        Me.j4case11.Location = New System.Drawing.Point(87, 328)
        Me.j4case11.Name = "j4case11"
        Me.j4case11.Size = New System.Drawing.Size(20, 20)
        Me.j4case11.Visible = False
        '
        'j1case12
        '
        Me.j1case12.Image = My.Resources.Resources.pion
        Me.j1case12.Location = New System.Drawing.Point(9, 208)
        Me.j1case12.Name = "j1case12"
        Me.j1case12.Size = New System.Drawing.Size(20, 20)
        Me.j1case12.Visible = False
        '
        'j2case12
        '
        Me.j2case12.Image = My.Resources.Resources.pion2
        Me.j2case12.Location = New System.Drawing.Point(35, 208)
        Me.j2case12.Name = "j2case12"
        Me.j2case12.Size = New System.Drawing.Size(20, 20)
        Me.j2case12.Visible = False
        '
        'j3case12
        '
        Me.j3case12.Image = My.Resources.Resources.pion3
        Me.j3case12.Location = New System.Drawing.Point(61, 208)
        Me.j3case12.Name = "j3case12"
        Me.j3case12.Size = New System.Drawing.Size(20, 20)
        Me.j3case12.Visible = False
        '
        'j4case12
        '
        Me.j4case12.Image = My.Resources.Resources.pion4
        Me.j4case12.Location = New System.Drawing.Point(87, 208)
        Me.j4case12.Name = "j4case12"
        Me.j4case12.Size = New System.Drawing.Size(20, 20)
        Me.j4case12.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(2, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 116)
        Me.Label2.Text = "1  Chance"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(122, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(116, 116)
        Me.Label3.Text = "2  Give 2 shares to the next player"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(242, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(116, 116)
        Me.Label4.Text = "3  +1 blue share"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(362, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(116, 116)
        Me.Label5.Text = "4  The next player sells 2 shares"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(362, 122)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(116, 116)
        Me.Label6.Text = "5  +1 green share"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(362, 242)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(116, 116)
        Me.Label7.Text = "6  Invert two prices"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(362, 362)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(116, 116)
        Me.Label8.Text = "7  Chance"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(242, 362)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(116, 116)
        Me.Label9.Text = "8  +1 red share"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(122, 362)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(116, 116)
        Me.Label10.Text = "9  Roll again"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(2, 362)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(116, 116)
        Me.Label11.Text = "10  +1 yellow share"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(2, 242)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(116, 116)
        Me.Label12.Text = "11  Sell off 3 shares"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(2, 122)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(116, 116)
        Me.Label13.Text = "12  Invert two prices"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'des
        '
        Me.des.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.des.Location = New System.Drawing.Point(200, 130)
        Me.des.Name = "des"
        Me.des.Size = New System.Drawing.Size(80, 40)
        Me.des.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'play
        '
        Me.play.Location = New System.Drawing.Point(150, 175)
        Me.play.Name = "play"
        Me.play.Size = New System.Drawing.Size(180, 40)
        Me.play.Text = "Roll the dice"
        '
        'debugdice
        '
        Me.debugdice.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.debugdice.Location = New System.Drawing.Point(150, 228)
        Me.debugdice.Name = "debugdice"
        Me.debugdice.Size = New System.Drawing.Size(50, 20)
        '
        'debugdicebutton
        '
        Me.debugdicebutton.Location = New System.Drawing.Point(210, 225)
        Me.debugdicebutton.Name = "debugdicebutton"
        Me.debugdicebutton.Size = New System.Drawing.Size(120, 25)
        Me.debugdicebutton.Text = "Debug move"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(150, 265)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(80, 20)
        Me.Label27.Text = "Inflation"
        '
        'inflationtext
        '
        Me.inflationtext.Location = New System.Drawing.Point(240, 265)
        Me.inflationtext.Name = "inflationtext"
        Me.inflationtext.Size = New System.Drawing.Size(60, 20)
        Me.inflationtext.Text = "10%"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(190, 300)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 30)
        Me.Button1.Text = "Rules"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.DarkGreen
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(480, 480)
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(490, 5)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(400, 110)
        Me.GroupBox4.Text = "Ranking : cash (capital)"
        '
        'rank1
        '
        Me.rank1.Location = New System.Drawing.Point(10, 22)
        Me.rank1.Name = "rank1"
        Me.rank1.Size = New System.Drawing.Size(380, 18)
        '
        'rank2
        '
        Me.rank2.Location = New System.Drawing.Point(10, 42)
        Me.rank2.Name = "rank2"
        Me.rank2.Size = New System.Drawing.Size(380, 18)
        '
        'rank3
        '
        Me.rank3.Location = New System.Drawing.Point(10, 62)
        Me.rank3.Name = "rank3"
        Me.rank3.Size = New System.Drawing.Size(380, 18)
        '
        'rank4
        '
        Me.rank4.Location = New System.Drawing.Point(10, 82)
        Me.rank4.Name = "rank4"
        Me.rank4.Size = New System.Drawing.Size(380, 18)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(490, 125)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 20)
        Me.Label1.Text = "Prices"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(490, 152)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(90, 20)
        Me.Label18.Text = "Shares left"
        '
        'actifjaune
        '
        Me.actifjaune.BackColor = System.Drawing.Color.Gold
        Me.actifjaune.Location = New System.Drawing.Point(585, 125)
        Me.actifjaune.Name = "actifjaune"
        Me.actifjaune.Size = New System.Drawing.Size(70, 20)
        Me.actifjaune.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'yellowleft
        '
        Me.yellowleft.BackColor = System.Drawing.Color.Gold
        Me.yellowleft.Location = New System.Drawing.Point(585, 152)
        Me.yellowleft.Name = "yellowleft"
        Me.yellowleft.Size = New System.Drawing.Size(70, 20)
        Me.yellowleft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'actifvert
        '
        Me.actifvert.BackColor = System.Drawing.Color.LimeGreen
        Me.actifvert.Location = New System.Drawing.Point(662, 125)
        Me.actifvert.Name = "actifvert"
        Me.actifvert.Size = New System.Drawing.Size(70, 20)
        Me.actifvert.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'greenleft
        '
        Me.greenleft.BackColor = System.Drawing.Color.LimeGreen
        Me.greenleft.Location = New System.Drawing.Point(662, 152)
        Me.greenleft.Name = "greenleft"
        Me.greenleft.Size = New System.Drawing.Size(70, 20)
        Me.greenleft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'actifbleu
        '
        Me.actifbleu.BackColor = System.Drawing.Color.SteelBlue
        Me.actifbleu.Location = New System.Drawing.Point(739, 125)
        Me.actifbleu.Name = "actifbleu"
        Me.actifbleu.Size = New System.Drawing.Size(70, 20)
        Me.actifbleu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'blueleft
        '
        Me.blueleft.BackColor = System.Drawing.Color.SteelBlue
        Me.blueleft.Location = New System.Drawing.Point(739, 152)
        Me.blueleft.Name = "blueleft"
        Me.blueleft.Size = New System.Drawing.Size(70, 20)
        Me.blueleft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'actifrouge
        '
        Me.actifrouge.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.actifrouge.ForeColor = System.Drawing.Color.White
        Me.actifrouge.Location = New System.Drawing.Point(816, 125)
        Me.actifrouge.Name = "actifrouge"
        Me.actifrouge.Size = New System.Drawing.Size(70, 20)
        Me.actifrouge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'redleft
        '
        Me.redleft.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.redleft.ForeColor = System.Drawing.Color.White
        Me.redleft.Location = New System.Drawing.Point(816, 152)
        Me.redleft.Name = "redleft"
        Me.redleft.Size = New System.Drawing.Size(70, 20)
        Me.redleft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panneau
        '
        Me.panneau.Location = New System.Drawing.Point(490, 180)
        Me.panneau.Name = "panneau"
        Me.panneau.Size = New System.Drawing.Size(400, 300)
        '
        'TabPage1
        '
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Player 1"
        '
        'infoj1
        '
        Me.infoj1.Location = New System.Drawing.Point(6, 6)
        Me.infoj1.Name = "infoj1"
        Me.infoj1.Size = New System.Drawing.Size(380, 20)
        '
        'cashj1
        '
        Me.cashj1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.cashj1.Location = New System.Drawing.Point(6, 30)
        Me.cashj1.Name = "cashj1"
        Me.cashj1.Size = New System.Drawing.Size(150, 20)
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(6, 55)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(380, 50)
        Me.GroupBox2.Text = "Shares held"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(6, 110)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(380, 55)
        Me.GroupBox3.Text = "Buy"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(6, 170)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(380, 55)
        Me.GroupBox1.Text = "Sell"
        '
        'yellowj1
        '
        Me.yellowj1.BackColor = System.Drawing.Color.Gold
        Me.yellowj1.Location = New System.Drawing.Point(10, 20)
        Me.yellowj1.Name = "yellowj1"
        Me.yellowj1.Size = New System.Drawing.Size(80, 20)
        Me.yellowj1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'acheterjaunej1
        '
        Me.acheterjaunej1.BackColor = System.Drawing.Color.Gold
        Me.acheterjaunej1.Location = New System.Drawing.Point(10, 18)
        Me.acheterjaunej1.Name = "acheterjaunej1"
        Me.acheterjaunej1.Size = New System.Drawing.Size(80, 28)
        '
        'vendrejaunej1
        '
        Me.vendrejaunej1.BackColor = System.Drawing.Color.Gold
        Me.vendrejaunej1.Location = New System.Drawing.Point(10, 18)
        Me.vendrejaunej1.Name = "vendrejaunej1"
        Me.vendrejaunej1.Size = New System.Drawing.Size(80, 28)
        '
        'greenj1
        '
        Me.greenj1.BackColor = System.Drawing.Color.LimeGreen
        Me.greenj1.Location = New System.Drawing.Point(100, 20)
        Me.greenj1.Name = "greenj1"
        Me.greenj1.Size = New System.Drawing.Size(80, 20)
        Me.greenj1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'achetervertj1
        '
        Me.achetervertj1.BackColor = System.Drawing.Color.LimeGreen
        Me.achetervertj1.Location = New System.Drawing.Point(100, 18)
        Me.achetervertj1.Name = "achetervertj1"
        Me.achetervertj1.Size = New System.Drawing.Size(80, 28)
        '
        'vendrevertj1
        '
        Me.vendrevertj1.BackColor = System.Drawing.Color.LimeGreen
        Me.vendrevertj1.Location = New System.Drawing.Point(100, 18)
        Me.vendrevertj1.Name = "vendrevertj1"
        Me.vendrevertj1.Size = New System.Drawing.Size(80, 28)
        '
        'bluej1
        '
        Me.bluej1.BackColor = System.Drawing.Color.SteelBlue
        Me.bluej1.Location = New System.Drawing.Point(190, 20)
        Me.bluej1.Name = "bluej1"
        Me.bluej1.Size = New System.Drawing.Size(80, 20)
        Me.bluej1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'acheterbleuj1
        '
        Me.acheterbleuj1.BackColor = System.Drawing.Color.SteelBlue
        Me.acheterbleuj1.Location = New System.Drawing.Point(190, 18)
        Me.acheterbleuj1.Name = "acheterbleuj1"
        Me.acheterbleuj1.Size = New System.Drawing.Size(80, 28)
        '
        'vendrebleuj1
        '
        Me.vendrebleuj1.BackColor = System.Drawing.Color.SteelBlue
        Me.vendrebleuj1.Location = New System.Drawing.Point(190, 18)
        Me.vendrebleuj1.Name = "vendrebleuj1"
        Me.vendrebleuj1.Size = New System.Drawing.Size(80, 28)
        '
        'redj1
        '
        Me.redj1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.redj1.ForeColor = System.Drawing.Color.White
        Me.redj1.Location = New System.Drawing.Point(280, 20)
        Me.redj1.Name = "redj1"
        Me.redj1.Size = New System.Drawing.Size(80, 20)
        Me.redj1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'acheterrougej1
        '
        Me.acheterrougej1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.acheterrougej1.ForeColor = System.Drawing.Color.White
        Me.acheterrougej1.Location = New System.Drawing.Point(280, 18)
        Me.acheterrougej1.Name = "acheterrougej1"
        Me.acheterrougej1.Size = New System.Drawing.Size(80, 28)
        '
        'vendrerougej1
        '
        Me.vendrerougej1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.vendrerougej1.ForeColor = System.Drawing.Color.White
        Me.vendrerougej1.Location = New System.Drawing.Point(280, 18)
        Me.vendrerougej1.Name = "vendrerougej1"
        Me.vendrerougej1.Size = New System.Drawing.Size(80, 28)
        '
        'TabPage2
        '
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "Player 2"
        '
        'infoj2
        '
        Me.infoj2.Location = New System.Drawing.Point(6, 6)
        Me.infoj2.Name = "infoj2"
        Me.infoj2.Size = New System.Drawing.Size(380, 20)
        '
        'cashj2
        '
        Me.cashj2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.cashj2.Location = New System.Drawing.Point(6, 30)
        Me.cashj2.Name = "cashj2"
        Me.cashj2.Size = New System.Drawing.Size(150, 20)
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(6, 55)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(380, 50)
        Me.GroupBox5.Text = "Shares held"
        '
        'GroupBox11
        '
        Me.GroupBox11.Location = New System.Drawing.Point(6, 110)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(380, 55)
        Me.GroupBox11.Text = "Buy"
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(6, 170)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(380, 55)
        Me.GroupBox8.Text = "Sell"
        '
        'yellowj2
        '
        Me.yellowj2.BackColor = System.Drawing.Color.Gold
        Me.yellowj2.Location = New System.Drawing.Point(10, 20)
        Me.yellowj2.Name = "yellowj2"
        Me.yellowj2.Size = New System.Drawing.Size(80, 20)
        Me.yellowj2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'acheterjaunej2
        '
        Me.acheterjaunej2.BackColor = System.Drawing.Color.Gold
        Me.acheterjaunej2.Location = New System.Drawing.Point(10, 18)
        Me.acheterjaunej2.Name = "acheterjaunej2"
        Me.acheterjaunej2.Size = New System.Drawing.Size(80, 28)
        '
        'vendrejaunej2
        '
        Me.vendrejaunej2.BackColor = System.Drawing.Color.Gold
        Me.vendrejaunej2.Location = New System.Drawing.Point(10, 18)
        Me.vendrejaunej2.Name = "vendrejaunej2"
        Me.vendrejaunej2.Size = New System.Drawing.Size(80, 28)
        '
        'greenj2
        '
        Me.greenj2.BackColor = System.Drawing.Color.LimeGreen
        Me.greenj2.Location = New System.Drawing.Point(100, 20)
        Me.greenj2.Name = "greenj2"
        Me.greenj2.Size = New System.Drawing.Size(80, 20)
        Me.greenj2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'achetervertj2
        '
        Me.achetervertj2.BackColor = System.Drawing.Color.LimeGreen
        Me.achetervertj2.Location = New System.Drawing.Point(100, 18)
        Me.achetervertj2.Name = "achetervertj2"
        Me.achetervertj2.Size = New System.Drawing.Size(80, 28)
        '
        'vendrevertj2
        '
        Me.vendrevertj2.BackColor = System.Drawing.Color.LimeGreen
        Me.vendrevertj2.Location = New System.Drawing.Point(100, 18)
        Me.vendrevertj2.Name = "vendrevertj2"
        Me.vendrevertj2.Size = New System.Drawing.Size(80, 28)
        '
        'bluej2
        '
        Me.bluej2.BackColor = System.Drawing.Color.SteelBlue
        Me.bluej2.Location = New System.Drawing.Point(190, 20)
        Me.bluej2.Name = "bluej2"
        Me.bluej2.Size = New System.Drawing.Size(80, 20)
        Me.bluej2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'acheterbleuj2
        '
        Me.acheterbleuj2.BackColor = System.Drawing.Color.SteelBlue
        Me.acheterbleuj2.Location = New System.Drawing.Point(190, 18)
        Me.acheterbleuj2.Name = "acheterbleuj2"
        Me.acheterbleuj2.Size = New System.Drawing.Size(80, 28)
        '
        'vendrebleuj2
        '
        Me.vendrebleuj2.BackColor = System.Drawing.Color.SteelBlue
        Me.vendrebleuj2.Location = New System.Drawing.Point(190, 18)
        Me.vendrebleuj2.Name = "vendrebleuj2"
        Me.vendrebleuj2.Size = New System.Drawing.Size(80, 28)
        '
        'redj2
        '
        Me.redj2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.redj2.ForeColor = System.Drawing.Color.White
        Me.redj2.Location = New System.Drawing.Point(280, 20)
        Me.redj2.Name = "redj2"
        Me.redj2.Size = New System.Drawing.Size(80, 20)
        Me.redj2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'acheterrougej2
        '
        Me.acheterrougej2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.acheterrougej2.ForeColor = System.Drawing.Color.White
        Me.acheterrougej2.Location = New System.Drawing.Point(280, 18)
        Me.acheterrougej2.Name = "acheterrougej2"
        Me.acheterrougej2.Size = New System.Drawing.Size(80, 28)
        '
        'vendrerougej2
        '
        Me.vendrerougej2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.vendrerougej2.ForeColor = System.Drawing.Color.White
        Me.vendrerougej2.Location = New System.Drawing.Point(280, 18)
        Me.vendrerougej2.Name = "vendrerougej2"
        Me.vendrerougej2.Size = New System.Drawing.Size(80, 28)
        '
        'TabPage3
        '
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "Player 3"
        '
        'infoj3
        '
        Me.infoj3.Location = New System.Drawing.Point(6, 6)
        Me.infoj3.Name = "infoj3"
        Me.infoj3.Size = New System.Drawing.Size(380, 20)
        '
        'cashj3
        '
        Me.cashj3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.cashj3.Location = New System.Drawing.Point(6, 30)
        Me.cashj3.Name = "cashj3"
        Me.cashj3.Size = New System.Drawing.Size(150, 20)
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(6, 55)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(380, 50)
        Me.GroupBox6.Text = "Shares held"
        '
        'GroupBox12
        '
        Me.GroupBox12.Location = New System.Drawing.Point(6, 110)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(380, 55)
        Me.GroupBox12.Text = "Buy"
        '
        'GroupBox9
        '
        Me.GroupBox9.Location = New System.Drawing.Point(6, 170)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(380, 55)
        Me.GroupBox9.Text = "Sell"
        '
        'yellowj3
        '
        Me.yellowj3.BackColor = System.Drawing.Color.Gold
        Me.yellowj3.Location = New System.Drawing.Point(10, 20)
        Me.yellowj3.Name = "yellowj3"
        Me.yellowj3.Size = New System.Drawing.Size(80, 20)
        Me.yellowj3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'acheterjaunej3
        '
        Me.acheterjaunej3.BackColor = System.Drawing.Color.Gold
        Me.acheterjaunej3.Location = New System.Drawing.Point(10, 18)
        Me.acheterjaunej3.Name = "acheterjaunej3"
        Me.acheterjaunej3.Size = New System.Drawing.Size(80, 28)
        '
        'vendrejaunej3
        '
        Me.vendrejaunej3.BackColor = System.Drawing.Color.Gold
        Me.vendrejaunej3.Location = New System.Drawing.Point(10, 18)
        Me.vendrejaunej3.Name = "vendrejaunej3"
        Me.vendrejaunej3.Size = New System.Drawing.Size(80, 28)
        '
        'greenj3
        '
        Me.greenj3.BackColor = System.Drawing.Color.LimeGreen
        Me.greenj3.Location = New System.Drawing.Point(100, 20)
        Me.greenj3.Name = "greenj3"
        Me.greenj3.Size = New System.Drawing.Size(80, 20)
        Me.greenj3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'achetervertj3
        '
        Me.achetervertj3.BackColor = System.Drawing.Color.LimeGreen
        Me.achetervertj3.Location = New System.Drawing.Point(100, 18)
        Me.achetervertj3.Name = "achetervertj3"
        Me.achetervertj3.Size = New System.Drawing.Size(80, 28)
        '
        'vendrevertj3
        '
        Me.vendrevertj3.BackColor = System.Drawing.Color.LimeGreen
        Me.vendrevertj3.Location = New System.Drawing.Point(100, 18)
        Me.vendrevertj3.Name = "vendrevertj3"
        Me.vendrevertj3.Size = New System.Drawing.Size(80, 28)
        '
        'bluej3
        '
        Me.bluej3.BackColor = System.Drawing.Color.SteelBlue
        Me.bluej3.Location = New System.Drawing.Point(190, 20)
        Me.bluej3.Name = "bluej3"
        Me.bluej3.Size = New System.Drawing.Size(80, 20)
        Me.bluej3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'acheterbleuj3
        '
        Me.acheterbleuj3.BackColor = System.Drawing.Color.SteelBlue
        Me.acheterbleuj3.Location = New System.Drawing.Point(190, 18)
        Me.acheterbleuj3.Name = "acheterbleuj3"
        Me.acheterbleuj3.Size = New System.Drawing.Size(80, 28)
        '
        'vendrebleuj3
        '
        Me.vendrebleuj3.BackColor = System.Drawing.Color.SteelBlue
        Me.vendrebleuj3.Location = New System.Drawing.Point(190, 18)
        Me.vendrebleuj3.Name = "vendrebleuj3"
        Me.vendrebleuj3.Size = New System.Drawing.Size(80, 28)
        '
        'redj3
        '
        Me.redj3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.redj3.ForeColor = System.Drawing.Color.White
        Me.redj3.Location = New System.Drawing.Point(280, 20)
        Me.redj3.Name = "redj3"
        Me.redj3.Size = New System.Drawing.Size(80, 20)
        Me.redj3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'acheterrougej3
        '
        Me.acheterrougej3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.acheterrougej3.ForeColor = System.Drawing.Color.White
        Me.acheterrougej3.Location = New System.Drawing.Point(280, 18)
        Me.acheterrougej3.Name = "acheterrougej3"
        Me.acheterrougej3.Size = New System.Drawing.Size(80, 28)
        '
        'vendrerougej3
        '
        Me.vendrerougej3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.vendrerougej3.ForeColor = System.Drawing.Color.White
        Me.vendrerougej3.Location = New System.Drawing.Point(280, 18)
        Me.vendrerougej3.Name = "vendrerougej3"
        Me.vendrerougej3.Size = New System.Drawing.Size(80, 28)
        '
        'TabPage4
        '
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "Player 4"
        '
        'infoj4
        '
        Me.infoj4.Location = New System.Drawing.Point(6, 6)
        Me.infoj4.Name = "infoj4"
        Me.infoj4.Size = New System.Drawing.Size(380, 20)
        '
        'cashj4
        '
        Me.cashj4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.cashj4.Location = New System.Drawing.Point(6, 30)
        Me.cashj4.Name = "cashj4"
        Me.cashj4.Size = New System.Drawing.Size(150, 20)
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(6, 55)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(380, 50)
        Me.GroupBox7.Text = "Shares held"
        '
        'GroupBox13
        '
        Me.GroupBox13.Location = New System.Drawing.Point(6, 110)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(380, 55)
        Me.GroupBox13.Text = "Buy"
        '
        'GroupBox10
        '
        Me.GroupBox10.Location = New System.Drawing.Point(6, 170)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(380, 55)
        Me.GroupBox10.Text = "Sell"
        '
        'yellowj4
        '
        Me.yellowj4.BackColor = System.Drawing.Color.Gold
        Me.yellowj4.Location = New System.Drawing.Point(10, 20)
        Me.yellowj4.Name = "yellowj4"
        Me.yellowj4.Size = New System.Drawing.Size(80, 20)
        Me.yellowj4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'acheterjaunej4
        '
        Me.acheterjaunej4.BackColor = System.Drawing.Color.Gold
        Me.acheterjaunej4.Location = New System.Drawing.Point(10, 18)
        Me.acheterjaunej4.Name = "acheterjaunej4"
        Me.acheterjaunej4.Size = New System.Drawing.Size(80, 28)
        '
        'vendrejaunej4
        '
        Me.vendrejaunej4.BackColor = System.Drawing.Color.Gold
        Me.vendrejaunej4.Location = New System.Drawing.Point(10, 18)
        Me.vendrejaunej4.Name = "vendrejaunej4"
        Me.vendrejaunej4.Size = New System.Drawing.Size(80, 28)
        '
        'greenj4
        '
        Me.greenj4.BackColor = System.Drawing.Color.LimeGreen
        Me.greenj4.Location = New System.Drawing.Point(100, 20)
        Me.greenj4.Name = "greenj4"
        Me.greenj4.Size = New System.Drawing.Size(80, 20)
        Me.greenj4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'achetervertj4
        '
        Me.achetervertj4.BackColor = System.Drawing.Color.LimeGreen
        Me.achetervertj4.Location = New System.Drawing.Point(100, 18)
        Me.achetervertj4.Name = "achetervertj4"
        Me.achetervertj4.Size = New System.Drawing.Size(80, 28)
        '
        'vendrevertj4
        '
        Me.vendrevertj4.BackColor = System.Drawing.Color.LimeGreen
        Me.vendrevertj4.Location = New System.Drawing.Point(100, 18)
        Me.vendrevertj4.Name = "vendrevertj4"
        Me.vendrevertj4.Size = New System.Drawing.Size(80, 28)
        '
        'bluej4
        '
        Me.bluej4.BackColor = System.Drawing.Color.SteelBlue
        Me.bluej4.Location = New System.Drawing.Point(190, 20)
        Me.bluej4.Name = "bluej4"
        Me.bluej4.Size = New System.Drawing.Size(80, 20)
        Me.bluej4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'acheterbleuj4
        '
        Me.acheterbleuj4.BackColor = System.Drawing.Color.SteelBlue
        Me.acheterbleuj4.Location = New System.Drawing.Point(190, 18)
        Me.acheterbleuj4.Name = "acheterbleuj4"
        Me.acheterbleuj4.Size = New System.Drawing.Size(80, 28)
        '
        'vendrebleuj4
        '
        Me.vendrebleuj4.BackColor = System.Drawing.Color.SteelBlue
        Me.vendrebleuj4.Location = New System.Drawing.Point(190, 18)
        Me.vendrebleuj4.Name = "vendrebleuj4"
        Me.vendrebleuj4.Size = New System.Drawing.Size(80, 28)
        '
        'redj4
        '
        Me.redj4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.redj4.ForeColor = System.Drawing.Color.White
        Me.redj4.Location = New System.Drawing.Point(280, 20)
        Me.redj4.Name = "redj4"
        Me.redj4.Size = New System.Drawing.Size(80, 20)
        Me.redj4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'acheterrougej4
        '
        Me.acheterrougej4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.acheterrougej4.ForeColor = System.Drawing.Color.White
        Me.acheterrougej4.Location = New System.Drawing.Point(280, 18)
        Me.acheterrougej4.Name = "acheterrougej4"
        Me.acheterrougej4.Size = New System.Drawing.Size(80, 28)
        '
        'vendrerougej4
        '
        Me.vendrerougej4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.vendrerougej4.ForeColor = System.Drawing.Color.White
        Me.vendrerougej4.Location = New System.Drawing.Point(280, 18)
        Me.vendrerougej4.Name = "vendrerougej4"
        Me.vendrerougej4.Size = New System.Drawing.Size(80, 28)
        '
        'avancer
        '
        Me.avancer.Interval = 400
        '
        'plateau
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 485)
        Me.GroupBox4.Controls.Add(Me.rank1)
        Me.GroupBox4.Controls.Add(Me.rank2)
        Me.GroupBox4.Controls.Add(Me.rank3)
        Me.GroupBox4.Controls.Add(Me.rank4)
        Me.panneau.Controls.Add(Me.TabPage1)
        Me.panneau.Controls.Add(Me.TabPage2)
        Me.panneau.Controls.Add(Me.TabPage3)
        Me.panneau.Controls.Add(Me.TabPage4)
        Me.TabPage1.Controls.Add(Me.infoj1)
        Me.TabPage1.Controls.Add(Me.cashj1)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Controls.Add(Me.yellowj1)
        Me.GroupBox2.Controls.Add(Me.greenj1)
        Me.GroupBox2.Controls.Add(Me.bluej1)
        Me.GroupBox2.Controls.Add(Me.redj1)
        Me.GroupBox3.Controls.Add(Me.acheterjaunej1)
        Me.GroupBox3.Controls.Add(Me.achetervertj1)
        Me.GroupBox3.Controls.Add(Me.acheterbleuj1)
        Me.GroupBox3.Controls.Add(Me.acheterrougej1)
        Me.GroupBox1.Controls.Add(Me.vendrejaunej1)
        Me.GroupBox1.Controls.Add(Me.vendrevertj1)
        Me.GroupBox1.Controls.Add(Me.vendrebleuj1)
        Me.GroupBox1.Controls.Add(Me.vendrerougej1)
        Me.TabPage2.Controls.Add(Me.infoj2)
        Me.TabPage2.Controls.Add(Me.cashj2)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.GroupBox11)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.GroupBox5.Controls.Add(Me.yellowj2)
        Me.GroupBox5.Controls.Add(Me.greenj2)
        Me.GroupBox5.Controls.Add(Me.bluej2)
        Me.GroupBox5.Controls.Add(Me.redj2)
        Me.GroupBox11.Controls.Add(Me.acheterjaunej2)
        Me.GroupBox11.Controls.Add(Me.achetervertj2)
        Me.GroupBox11.Controls.Add(Me.acheterbleuj2)
        Me.GroupBox11.Controls.Add(Me.acheterrougej2)
        Me.GroupBox8.Controls.Add(Me.vendrejaunej2)
        Me.GroupBox8.Controls.Add(Me.vendrevertj2)
        Me.GroupBox8.Controls.Add(Me.vendrebleuj2)
        Me.GroupBox8.Controls.Add(Me.vendrerougej2)
        Me.TabPage3.Controls.Add(Me.infoj3)
        Me.TabPage3.Controls.Add(Me.cashj3)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Controls.Add(Me.GroupBox12)
        Me.TabPage3.Controls.Add(Me.GroupBox9)
        Me.GroupBox6.Controls.Add(Me.yellowj3)
        Me.GroupBox6.Controls.Add(Me.greenj3)
        Me.GroupBox6.Controls.Add(Me.bluej3)
        Me.GroupBox6.Controls.Add(Me.redj3)
        Me.GroupBox12.Controls.Add(Me.acheterjaunej3)
        Me.GroupBox12.Controls.Add(Me.achetervertj3)
        Me.GroupBox12.Controls.Add(Me.acheterbleuj3)
        Me.GroupBox12.Controls.Add(Me.acheterrougej3)
        Me.GroupBox9.Controls.Add(Me.vendrejaunej3)
        Me.GroupBox9.Controls.Add(Me.vendrevertj3)
        Me.GroupBox9.Controls.Add(Me.vendrebleuj3)
        Me.GroupBox9.Controls.Add(Me.vendrerougej3)
        Me.TabPage4.Controls.Add(Me.infoj4)
        Me.TabPage4.Controls.Add(Me.cashj4)
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Controls.Add(Me.GroupBox13)
        Me.TabPage4.Controls.Add(Me.GroupBox10)
        Me.GroupBox7.Controls.Add(Me.yellowj4)
        Me.GroupBox7.Controls.Add(Me.greenj4)
        Me.GroupBox7.Controls.Add(Me.bluej4)
        Me.GroupBox7.Controls.Add(Me.redj4)
        Me.GroupBox13.Controls.Add(Me.acheterjaunej4)
        Me.GroupBox13.Controls.Add(Me.achetervertj4)
        Me.GroupBox13.Controls.Add(Me.acheterbleuj4)
        Me.GroupBox13.Controls.Add(Me.acheterrougej4)
        Me.GroupBox10.Controls.Add(Me.vendrejaunej4)
        Me.GroupBox10.Controls.Add(Me.vendrevertj4)
        Me.GroupBox10.Controls.Add(Me.vendrebleuj4)
        Me.GroupBox10.Controls.Add(Me.vendrerougej4)
        Me.Controls.Add(Me.j1case1)
        Me.Controls.Add(Me.j2case1)
        Me.Controls.Add(Me.j3case1)
        Me.Controls.Add(Me.j4case1)
        Me.Controls.Add(Me.j1case2)
        Me.Controls.Add(Me.j2case2)
        Me.Controls.Add(Me.j3case2)
        Me.Controls.Add(Me.j4case2)
        Me.Controls.Add(Me.j1case3)
        Me.Controls.Add(Me.j2case3)
        Me.Controls.Add(Me.j3case3)
        Me.Controls.Add(Me.j4case3)
        Me.Controls.Add(Me.j1case4)
        Me.Controls.Add(Me.j2case4)
        Me.Controls.Add(Me.j3case4)
        Me.Controls.Add(Me.j4case4)
        Me.Controls.Add(Me.j1case5)
        Me.Controls.Add(Me.j2case5)
        Me.Controls.Add(Me.j3case5)
        Me.Controls.Add(Me.j4case5)
        Me.Controls.Add(Me.j1case6)
        Me.Controls.Add(Me.j2case6)
        Me.Controls.Add(Me.j3case6)
        Me.Controls.Add(Me.j4case6)
        Me.Controls.Add(Me.j1case7)
        Me.Controls.Add(Me.j2case7)
        Me.Controls.Add(Me.j3case7)
        Me.Controls.Add(Me.j4case7)
        Me.Controls.Add(Me.j1case8)
        Me.Controls.Add(Me.j2case8)
        Me.Controls.Add(Me.j3case8)
        Me.Controls.Add(Me.j4case8)
        Me.Controls.Add(Me.j1case9)
        Me.Controls.Add(Me.j2case9)
        Me.Controls.Add(Me.j3case9)
        Me.Controls.Add(Me.j4case9)
        Me.Controls.Add(Me.j1case10)
        Me.Controls.Add(Me.j2case10)
        Me.Controls.Add(Me.j3case10)
        Me.Controls.Add(Me.j4case10)
        Me.Controls.Add(Me.j1case11)
        Me.Controls.Add(Me.j2case11)
        Me.Controls.Add(Me.j3case11)
        Me.Controls.Add(Me.j4case11)
        Me.Controls.Add(Me.j1case12)
        Me.Controls.Add(Me.j2case12)
        Me.Controls.Add(Me.j3case12)
        Me.Controls.Add(Me.j4case12)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.des)
        Me.Controls.Add(Me.play)
        Me.Controls.Add(Me.debugdice)
        Me.Controls.Add(Me.debugdicebutton)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.inflationtext)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.actifjaune)
        Me.Controls.Add(Me.yellowleft)
        Me.Controls.Add(Me.actifvert)
        Me.Controls.Add(Me.greenleft)
        Me.Controls.Add(Me.actifbleu)
        Me.Controls.Add(Me.blueleft)
        Me.Controls.Add(Me.actifrouge)
        Me.Controls.Add(Me.redleft)
        Me.Controls.Add(Me.panneau)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "plateau"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Subprime Party"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents des As System.Windows.Forms.Label
    Friend WithEvents infoj1 As System.Windows.Forms.Label
    Friend WithEvents actifjaune As System.Windows.Forms.Label
    Friend WithEvents actifrouge As System.Windows.Forms.Label
    Friend WithEvents actifbleu As System.Windows.Forms.Label
    Friend WithEvents actifvert As System.Windows.Forms.Label
    Friend WithEvents panneau As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents vendrejaunej1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents acheterbleuj1 As System.Windows.Forms.Button
    Friend WithEvents achetervertj1 As System.Windows.Forms.Button
    Friend WithEvents acheterrougej1 As System.Windows.Forms.Button
    Friend WithEvents acheterjaunej1 As System.Windows.Forms.Button
    Friend WithEvents vendrebleuj1 As System.Windows.Forms.Button
    Friend WithEvents vendrevertj1 As System.Windows.Forms.Button
    Friend WithEvents vendrerougej1 As System.Windows.Forms.Button
    Friend WithEvents cashj1 As System.Windows.Forms.Label
    Friend WithEvents play As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents j4case1 As System.Windows.Forms.PictureBox
    Friend WithEvents j1case1 As System.Windows.Forms.PictureBox
    Friend WithEvents j2case1 As System.Windows.Forms.PictureBox
    Friend WithEvents j3case1 As System.Windows.Forms.PictureBox
    Friend WithEvents j1case2 As System.Windows.Forms.PictureBox
    Friend WithEvents j2case2 As System.Windows.Forms.PictureBox
    Friend WithEvents j3case2 As System.Windows.Forms.PictureBox
    Friend WithEvents j4case2 As System.Windows.Forms.PictureBox
    Friend WithEvents j1case3 As System.Windows.Forms.PictureBox
    Friend WithEvents j2case3 As System.Windows.Forms.PictureBox
    Friend WithEvents j3case3 As System.Windows.Forms.PictureBox
    Friend WithEvents j4case3 As System.Windows.Forms.PictureBox
    Friend WithEvents j1case4 As System.Windows.Forms.PictureBox
    Friend WithEvents j2case4 As System.Windows.Forms.PictureBox
    Friend WithEvents j3case4 As System.Windows.Forms.PictureBox
    Friend WithEvents j4case4 As System.Windows.Forms.PictureBox
    Friend WithEvents j1case5 As System.Windows.Forms.PictureBox
    Friend WithEvents j2case5 As System.Windows.Forms.PictureBox
    Friend WithEvents j3case5 As System.Windows.Forms.PictureBox
    Friend WithEvents j2case8 As System.Windows.Forms.PictureBox
    Friend WithEvents j1case8 As System.Windows.Forms.PictureBox
    Friend WithEvents j4case7 As System.Windows.Forms.PictureBox
    Friend WithEvents j3case7 As System.Windows.Forms.PictureBox
    Friend WithEvents j2case7 As System.Windows.Forms.PictureBox
    Friend WithEvents j1case7 As System.Windows.Forms.PictureBox
    Friend WithEvents j4case6 As System.Windows.Forms.PictureBox
    Friend WithEvents j3case6 As System.Windows.Forms.PictureBox
    Friend WithEvents j2case6 As System.Windows.Forms.PictureBox
    Friend WithEvents j1case6 As System.Windows.Forms.PictureBox
    Friend WithEvents j4case5 As System.Windows.Forms.PictureBox
    Friend WithEvents j2case11 As System.Windows.Forms.PictureBox
    Friend WithEvents j1case11 As System.Windows.Forms.PictureBox
    Friend WithEvents j4case10 As System.Windows.Forms.PictureBox
    Friend WithEvents j3case10 As System.Windows.Forms.PictureBox
    Friend WithEvents j2case10 As System.Windows.Forms.PictureBox
    Friend WithEvents j1case10 As System.Windows.Forms.PictureBox
    Friend WithEvents j4case9 As System.Windows.Forms.PictureBox
    Friend WithEvents j3case9 As System.Windows.Forms.PictureBox
    Friend WithEvents j2case9 As System.Windows.Forms.PictureBox
    Friend WithEvents j1case9 As System.Windows.Forms.PictureBox
    Friend WithEvents j4case8 As System.Windows.Forms.PictureBox
    Friend WithEvents j3case8 As System.Windows.Forms.PictureBox
    Friend WithEvents j4case12 As System.Windows.Forms.PictureBox
    Friend WithEvents j3case12 As System.Windows.Forms.PictureBox
    Friend WithEvents j2case12 As System.Windows.Forms.PictureBox
    Friend WithEvents j1case12 As System.Windows.Forms.PictureBox
    Friend WithEvents j4case11 As System.Windows.Forms.PictureBox
    Friend WithEvents j3case11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents yellowj1 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents bluej1 As System.Windows.Forms.Label
    Friend WithEvents redj1 As System.Windows.Forms.Label
    Friend WithEvents greenj1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rank2 As System.Windows.Forms.Label
    Friend WithEvents rank4 As System.Windows.Forms.Label
    Friend WithEvents rank3 As System.Windows.Forms.Label
    Friend WithEvents rank1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents bluej2 As System.Windows.Forms.Label
    Friend WithEvents redj2 As System.Windows.Forms.Label
    Friend WithEvents greenj2 As System.Windows.Forms.Label
    Friend WithEvents yellowj2 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents cashj2 As System.Windows.Forms.Label
    Friend WithEvents infoj2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents acheterbleuj2 As System.Windows.Forms.Button
    Friend WithEvents achetervertj2 As System.Windows.Forms.Button
    Friend WithEvents acheterrougej2 As System.Windows.Forms.Button
    Friend WithEvents acheterjaunej2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents vendrebleuj2 As System.Windows.Forms.Button
    Friend WithEvents vendrevertj2 As System.Windows.Forms.Button
    Friend WithEvents vendrerougej2 As System.Windows.Forms.Button
    Friend WithEvents vendrejaunej2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents acheterbleuj3 As System.Windows.Forms.Button
    Friend WithEvents achetervertj3 As System.Windows.Forms.Button
    Friend WithEvents acheterrougej3 As System.Windows.Forms.Button
    Friend WithEvents acheterjaunej3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents vendrebleuj3 As System.Windows.Forms.Button
    Friend WithEvents vendrevertj3 As System.Windows.Forms.Button
    Friend WithEvents vendrerougej3 As System.Windows.Forms.Button
    Friend WithEvents vendrejaunej3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents bluej3 As System.Windows.Forms.Label
    Friend WithEvents redj3 As System.Windows.Forms.Label
    Friend WithEvents greenj3 As System.Windows.Forms.Label
    Friend WithEvents yellowj3 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents cashj3 As System.Windows.Forms.Label
    Friend WithEvents infoj3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents acheterbleuj4 As System.Windows.Forms.Button
    Friend WithEvents achetervertj4 As System.Windows.Forms.Button
    Friend WithEvents acheterrougej4 As System.Windows.Forms.Button
    Friend WithEvents acheterjaunej4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents vendrebleuj4 As System.Windows.Forms.Button
    Friend WithEvents vendrevertj4 As System.Windows.Forms.Button
    Friend WithEvents vendrerougej4 As System.Windows.Forms.Button
    Friend WithEvents vendrejaunej4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents bluej4 As System.Windows.Forms.Label
    Friend WithEvents redj4 As System.Windows.Forms.Label
    Friend WithEvents greenj4 As System.Windows.Forms.Label
    Friend WithEvents yellowj4 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents cashj4 As System.Windows.Forms.Label
    Friend WithEvents infoj4 As System.Windows.Forms.Label
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents avancer As System.Windows.Forms.Timer
    Friend WithEvents debugdice As System.Windows.Forms.NumericUpDown
    Friend WithEvents debugdicebutton As System.Windows.Forms.Button
    Friend WithEvents inflationtext As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents findujeu As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents yellowleft As System.Windows.Forms.Label
    Friend WithEvents redleft As System.Windows.Forms.Label
    Friend WithEvents blueleft As System.Windows.Forms.Label
    Friend WithEvents greenleft As System.Windows.Forms.Label
End Class
