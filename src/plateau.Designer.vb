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
