<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TablesDivision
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TablesDivision))
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.RichTextBox13 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox14 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox15 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox16 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox17 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox18 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox19 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox20 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox21 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox22 = New System.Windows.Forms.RichTextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.RichTextBox10 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox9 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox8 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox7 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox6 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.RichTextBox24 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox25 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox26 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox27 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox28 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox29 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox30 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox31 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox32 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox33 = New System.Windows.Forms.RichTextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.RichTextBox35 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox36 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox37 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox38 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox39 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox40 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox41 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox42 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox43 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox44 = New System.Windows.Forms.RichTextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.RichTextBox46 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox47 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox48 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox49 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox50 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox51 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox52 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox53 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox54 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox55 = New System.Windows.Forms.RichTextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.RichTextBox57 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox58 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox59 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox60 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox61 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox62 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox63 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox64 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox65 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox66 = New System.Windows.Forms.RichTextBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.RichTextBox68 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox69 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox70 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox71 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox72 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox73 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox74 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox75 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox76 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox77 = New System.Windows.Forms.RichTextBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.RichTextBox79 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox80 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox81 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox82 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox83 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox84 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox85 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox86 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox87 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox88 = New System.Windows.Forms.RichTextBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.RichTextBox90 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox91 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox92 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox93 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox94 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox95 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox96 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox97 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox98 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox99 = New System.Windows.Forms.RichTextBox()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.RichTextBox101 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox102 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox103 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox104 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox105 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox106 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox107 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox108 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox109 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox110 = New System.Windows.Forms.RichTextBox()
        Me.TabPage2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.RichTextBox13)
        Me.TabPage2.Controls.Add(Me.RichTextBox14)
        Me.TabPage2.Controls.Add(Me.RichTextBox15)
        Me.TabPage2.Controls.Add(Me.RichTextBox16)
        Me.TabPage2.Controls.Add(Me.RichTextBox17)
        Me.TabPage2.Controls.Add(Me.RichTextBox18)
        Me.TabPage2.Controls.Add(Me.RichTextBox19)
        Me.TabPage2.Controls.Add(Me.RichTextBox20)
        Me.TabPage2.Controls.Add(Me.RichTextBox21)
        Me.TabPage2.Controls.Add(Me.RichTextBox22)
        Me.TabPage2.Location = New System.Drawing.Point(54, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(184, 457)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = ": 2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'RichTextBox13
        '
        Me.RichTextBox13.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox13.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox13.Location = New System.Drawing.Point(7, 375)
        Me.RichTextBox13.Name = "RichTextBox13"
        Me.RichTextBox13.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox13.TabIndex = 22
        Me.RichTextBox13.Text = "20 : 2 = 10"
        '
        'RichTextBox14
        '
        Me.RichTextBox14.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox14.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox14.Location = New System.Drawing.Point(7, 334)
        Me.RichTextBox14.Name = "RichTextBox14"
        Me.RichTextBox14.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox14.TabIndex = 21
        Me.RichTextBox14.Text = "18 : 2 = 9"
        '
        'RichTextBox15
        '
        Me.RichTextBox15.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox15.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox15.Location = New System.Drawing.Point(7, 293)
        Me.RichTextBox15.Name = "RichTextBox15"
        Me.RichTextBox15.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox15.TabIndex = 20
        Me.RichTextBox15.Text = "16 : 2 = 8"
        '
        'RichTextBox16
        '
        Me.RichTextBox16.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox16.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox16.Location = New System.Drawing.Point(6, 252)
        Me.RichTextBox16.Name = "RichTextBox16"
        Me.RichTextBox16.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox16.TabIndex = 19
        Me.RichTextBox16.Text = "14 : 2 = 7"
        '
        'RichTextBox17
        '
        Me.RichTextBox17.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox17.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox17.Location = New System.Drawing.Point(7, 211)
        Me.RichTextBox17.Name = "RichTextBox17"
        Me.RichTextBox17.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox17.TabIndex = 18
        Me.RichTextBox17.Text = "12 : 2 = 6"
        '
        'RichTextBox18
        '
        Me.RichTextBox18.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox18.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox18.Location = New System.Drawing.Point(7, 170)
        Me.RichTextBox18.Name = "RichTextBox18"
        Me.RichTextBox18.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox18.TabIndex = 17
        Me.RichTextBox18.Text = "10 : 2 = 5"
        '
        'RichTextBox19
        '
        Me.RichTextBox19.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox19.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox19.Location = New System.Drawing.Point(7, 129)
        Me.RichTextBox19.Name = "RichTextBox19"
        Me.RichTextBox19.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox19.TabIndex = 16
        Me.RichTextBox19.Text = "8 : 2 = 4"
        '
        'RichTextBox20
        '
        Me.RichTextBox20.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox20.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox20.Location = New System.Drawing.Point(7, 88)
        Me.RichTextBox20.Name = "RichTextBox20"
        Me.RichTextBox20.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox20.TabIndex = 15
        Me.RichTextBox20.Text = "6 : 2 = 3"
        '
        'RichTextBox21
        '
        Me.RichTextBox21.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox21.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox21.Location = New System.Drawing.Point(7, 47)
        Me.RichTextBox21.Name = "RichTextBox21"
        Me.RichTextBox21.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox21.TabIndex = 14
        Me.RichTextBox21.Text = "4 : 2 = 2"
        '
        'RichTextBox22
        '
        Me.RichTextBox22.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox22.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox22.Location = New System.Drawing.Point(7, 6)
        Me.RichTextBox22.Name = "RichTextBox22"
        Me.RichTextBox22.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox22.TabIndex = 13
        Me.RichTextBox22.Text = "2 : 2 = 1"
        '
        'TabControl1
        '
        Me.TabControl1.Alignment = System.Windows.Forms.TabAlignment.Left
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(40, 50)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(242, 465)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.RichTextBox10)
        Me.TabPage1.Controls.Add(Me.RichTextBox9)
        Me.TabPage1.Controls.Add(Me.RichTextBox8)
        Me.TabPage1.Controls.Add(Me.RichTextBox7)
        Me.TabPage1.Controls.Add(Me.RichTextBox6)
        Me.TabPage1.Controls.Add(Me.RichTextBox5)
        Me.TabPage1.Controls.Add(Me.RichTextBox4)
        Me.TabPage1.Controls.Add(Me.RichTextBox3)
        Me.TabPage1.Controls.Add(Me.RichTextBox2)
        Me.TabPage1.Controls.Add(Me.RichTextBox1)
        Me.TabPage1.Location = New System.Drawing.Point(54, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(184, 457)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = ": 1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'RichTextBox10
        '
        Me.RichTextBox10.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox10.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox10.Location = New System.Drawing.Point(6, 375)
        Me.RichTextBox10.Name = "RichTextBox10"
        Me.RichTextBox10.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox10.TabIndex = 11
        Me.RichTextBox10.Text = "10 : 1 = 10"
        '
        'RichTextBox9
        '
        Me.RichTextBox9.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox9.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox9.Location = New System.Drawing.Point(6, 334)
        Me.RichTextBox9.Name = "RichTextBox9"
        Me.RichTextBox9.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox9.TabIndex = 10
        Me.RichTextBox9.Text = "9 : 1 = 9"
        '
        'RichTextBox8
        '
        Me.RichTextBox8.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox8.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox8.Location = New System.Drawing.Point(6, 293)
        Me.RichTextBox8.Name = "RichTextBox8"
        Me.RichTextBox8.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox8.TabIndex = 9
        Me.RichTextBox8.Text = "8 : 1 = 8"
        '
        'RichTextBox7
        '
        Me.RichTextBox7.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox7.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox7.Location = New System.Drawing.Point(5, 252)
        Me.RichTextBox7.Name = "RichTextBox7"
        Me.RichTextBox7.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox7.TabIndex = 8
        Me.RichTextBox7.Text = "7 : 1 = 7"
        '
        'RichTextBox6
        '
        Me.RichTextBox6.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox6.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox6.Location = New System.Drawing.Point(6, 211)
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox6.TabIndex = 7
        Me.RichTextBox6.Text = "6 : 1 = 6"
        '
        'RichTextBox5
        '
        Me.RichTextBox5.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox5.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox5.Location = New System.Drawing.Point(6, 170)
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox5.TabIndex = 6
        Me.RichTextBox5.Text = "5 : 1 = 5"
        '
        'RichTextBox4
        '
        Me.RichTextBox4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox4.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox4.Location = New System.Drawing.Point(6, 129)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox4.TabIndex = 5
        Me.RichTextBox4.Text = "4 : 1 = 4"
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox3.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox3.Location = New System.Drawing.Point(6, 88)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox3.TabIndex = 4
        Me.RichTextBox3.Text = "3 : 1 = 3"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox2.Location = New System.Drawing.Point(6, 47)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox2.TabIndex = 3
        Me.RichTextBox2.Text = "2 : 1 = 2"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox1.Location = New System.Drawing.Point(6, 6)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox1.TabIndex = 2
        Me.RichTextBox1.Text = "1 : 1 = 1"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.RichTextBox24)
        Me.TabPage3.Controls.Add(Me.RichTextBox25)
        Me.TabPage3.Controls.Add(Me.RichTextBox26)
        Me.TabPage3.Controls.Add(Me.RichTextBox27)
        Me.TabPage3.Controls.Add(Me.RichTextBox28)
        Me.TabPage3.Controls.Add(Me.RichTextBox29)
        Me.TabPage3.Controls.Add(Me.RichTextBox30)
        Me.TabPage3.Controls.Add(Me.RichTextBox31)
        Me.TabPage3.Controls.Add(Me.RichTextBox32)
        Me.TabPage3.Controls.Add(Me.RichTextBox33)
        Me.TabPage3.Location = New System.Drawing.Point(54, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(184, 457)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = ": 3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'RichTextBox24
        '
        Me.RichTextBox24.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox24.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox24.Location = New System.Drawing.Point(7, 375)
        Me.RichTextBox24.Name = "RichTextBox24"
        Me.RichTextBox24.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox24.TabIndex = 22
        Me.RichTextBox24.Text = "30 : 3 = 10"
        '
        'RichTextBox25
        '
        Me.RichTextBox25.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox25.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox25.Location = New System.Drawing.Point(7, 334)
        Me.RichTextBox25.Name = "RichTextBox25"
        Me.RichTextBox25.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox25.TabIndex = 21
        Me.RichTextBox25.Text = "27 : 3 = 9"
        '
        'RichTextBox26
        '
        Me.RichTextBox26.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox26.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox26.Location = New System.Drawing.Point(7, 293)
        Me.RichTextBox26.Name = "RichTextBox26"
        Me.RichTextBox26.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox26.TabIndex = 20
        Me.RichTextBox26.Text = "24 : 3 = 8"
        '
        'RichTextBox27
        '
        Me.RichTextBox27.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox27.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox27.Location = New System.Drawing.Point(6, 252)
        Me.RichTextBox27.Name = "RichTextBox27"
        Me.RichTextBox27.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox27.TabIndex = 19
        Me.RichTextBox27.Text = "21 : 3 = 7"
        '
        'RichTextBox28
        '
        Me.RichTextBox28.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox28.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox28.Location = New System.Drawing.Point(7, 211)
        Me.RichTextBox28.Name = "RichTextBox28"
        Me.RichTextBox28.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox28.TabIndex = 18
        Me.RichTextBox28.Text = "18 : 3 = 6"
        '
        'RichTextBox29
        '
        Me.RichTextBox29.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox29.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox29.Location = New System.Drawing.Point(7, 170)
        Me.RichTextBox29.Name = "RichTextBox29"
        Me.RichTextBox29.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox29.TabIndex = 17
        Me.RichTextBox29.Text = "15 : 3 = 5"
        '
        'RichTextBox30
        '
        Me.RichTextBox30.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox30.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox30.Location = New System.Drawing.Point(7, 129)
        Me.RichTextBox30.Name = "RichTextBox30"
        Me.RichTextBox30.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox30.TabIndex = 16
        Me.RichTextBox30.Text = "12 : 3 = 4"
        '
        'RichTextBox31
        '
        Me.RichTextBox31.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox31.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox31.Location = New System.Drawing.Point(7, 88)
        Me.RichTextBox31.Name = "RichTextBox31"
        Me.RichTextBox31.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox31.TabIndex = 15
        Me.RichTextBox31.Text = "9 : 3 = 3"
        '
        'RichTextBox32
        '
        Me.RichTextBox32.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox32.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox32.Location = New System.Drawing.Point(7, 47)
        Me.RichTextBox32.Name = "RichTextBox32"
        Me.RichTextBox32.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox32.TabIndex = 14
        Me.RichTextBox32.Text = "6 : 3 = 2"
        '
        'RichTextBox33
        '
        Me.RichTextBox33.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox33.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox33.Location = New System.Drawing.Point(7, 6)
        Me.RichTextBox33.Name = "RichTextBox33"
        Me.RichTextBox33.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox33.TabIndex = 13
        Me.RichTextBox33.Text = "3 : 3 = 1"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.RichTextBox35)
        Me.TabPage4.Controls.Add(Me.RichTextBox36)
        Me.TabPage4.Controls.Add(Me.RichTextBox37)
        Me.TabPage4.Controls.Add(Me.RichTextBox38)
        Me.TabPage4.Controls.Add(Me.RichTextBox39)
        Me.TabPage4.Controls.Add(Me.RichTextBox40)
        Me.TabPage4.Controls.Add(Me.RichTextBox41)
        Me.TabPage4.Controls.Add(Me.RichTextBox42)
        Me.TabPage4.Controls.Add(Me.RichTextBox43)
        Me.TabPage4.Controls.Add(Me.RichTextBox44)
        Me.TabPage4.Location = New System.Drawing.Point(54, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(184, 457)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = ": 4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'RichTextBox35
        '
        Me.RichTextBox35.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox35.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox35.Location = New System.Drawing.Point(7, 375)
        Me.RichTextBox35.Name = "RichTextBox35"
        Me.RichTextBox35.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox35.TabIndex = 22
        Me.RichTextBox35.Text = "40 : 4 = 10"
        '
        'RichTextBox36
        '
        Me.RichTextBox36.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox36.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox36.Location = New System.Drawing.Point(7, 334)
        Me.RichTextBox36.Name = "RichTextBox36"
        Me.RichTextBox36.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox36.TabIndex = 21
        Me.RichTextBox36.Text = "36 : 4 = 9"
        '
        'RichTextBox37
        '
        Me.RichTextBox37.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox37.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox37.Location = New System.Drawing.Point(7, 293)
        Me.RichTextBox37.Name = "RichTextBox37"
        Me.RichTextBox37.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox37.TabIndex = 20
        Me.RichTextBox37.Text = "32 : 4 = 8"
        '
        'RichTextBox38
        '
        Me.RichTextBox38.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox38.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox38.Location = New System.Drawing.Point(6, 252)
        Me.RichTextBox38.Name = "RichTextBox38"
        Me.RichTextBox38.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox38.TabIndex = 19
        Me.RichTextBox38.Text = "28 : 4 = 7"
        '
        'RichTextBox39
        '
        Me.RichTextBox39.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox39.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox39.Location = New System.Drawing.Point(7, 211)
        Me.RichTextBox39.Name = "RichTextBox39"
        Me.RichTextBox39.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox39.TabIndex = 18
        Me.RichTextBox39.Text = "24 : 4 = 6"
        '
        'RichTextBox40
        '
        Me.RichTextBox40.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox40.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox40.Location = New System.Drawing.Point(7, 170)
        Me.RichTextBox40.Name = "RichTextBox40"
        Me.RichTextBox40.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox40.TabIndex = 17
        Me.RichTextBox40.Text = "20 : 4 = 5"
        '
        'RichTextBox41
        '
        Me.RichTextBox41.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox41.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox41.Location = New System.Drawing.Point(7, 129)
        Me.RichTextBox41.Name = "RichTextBox41"
        Me.RichTextBox41.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox41.TabIndex = 16
        Me.RichTextBox41.Text = "16 : 4 = 4"
        '
        'RichTextBox42
        '
        Me.RichTextBox42.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox42.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox42.Location = New System.Drawing.Point(7, 88)
        Me.RichTextBox42.Name = "RichTextBox42"
        Me.RichTextBox42.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox42.TabIndex = 15
        Me.RichTextBox42.Text = "12 : 4 = 3"
        '
        'RichTextBox43
        '
        Me.RichTextBox43.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox43.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox43.Location = New System.Drawing.Point(7, 47)
        Me.RichTextBox43.Name = "RichTextBox43"
        Me.RichTextBox43.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox43.TabIndex = 14
        Me.RichTextBox43.Text = "8 : 4 = 2"
        '
        'RichTextBox44
        '
        Me.RichTextBox44.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox44.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox44.Location = New System.Drawing.Point(7, 6)
        Me.RichTextBox44.Name = "RichTextBox44"
        Me.RichTextBox44.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox44.TabIndex = 13
        Me.RichTextBox44.Text = "4 : 4 = 1"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.RichTextBox46)
        Me.TabPage5.Controls.Add(Me.RichTextBox47)
        Me.TabPage5.Controls.Add(Me.RichTextBox48)
        Me.TabPage5.Controls.Add(Me.RichTextBox49)
        Me.TabPage5.Controls.Add(Me.RichTextBox50)
        Me.TabPage5.Controls.Add(Me.RichTextBox51)
        Me.TabPage5.Controls.Add(Me.RichTextBox52)
        Me.TabPage5.Controls.Add(Me.RichTextBox53)
        Me.TabPage5.Controls.Add(Me.RichTextBox54)
        Me.TabPage5.Controls.Add(Me.RichTextBox55)
        Me.TabPage5.Location = New System.Drawing.Point(54, 4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(184, 457)
        Me.TabPage5.TabIndex = 5
        Me.TabPage5.Text = ": 5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'RichTextBox46
        '
        Me.RichTextBox46.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox46.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox46.Location = New System.Drawing.Point(7, 375)
        Me.RichTextBox46.Name = "RichTextBox46"
        Me.RichTextBox46.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox46.TabIndex = 22
        Me.RichTextBox46.Text = "50 : 5 = 10"
        '
        'RichTextBox47
        '
        Me.RichTextBox47.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox47.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox47.Location = New System.Drawing.Point(7, 334)
        Me.RichTextBox47.Name = "RichTextBox47"
        Me.RichTextBox47.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox47.TabIndex = 21
        Me.RichTextBox47.Text = "45 : 5 = 9"
        '
        'RichTextBox48
        '
        Me.RichTextBox48.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox48.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox48.Location = New System.Drawing.Point(7, 293)
        Me.RichTextBox48.Name = "RichTextBox48"
        Me.RichTextBox48.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox48.TabIndex = 20
        Me.RichTextBox48.Text = "40 : 5 = 8"
        '
        'RichTextBox49
        '
        Me.RichTextBox49.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox49.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox49.Location = New System.Drawing.Point(6, 252)
        Me.RichTextBox49.Name = "RichTextBox49"
        Me.RichTextBox49.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox49.TabIndex = 19
        Me.RichTextBox49.Text = "35 : 5 = 7"
        '
        'RichTextBox50
        '
        Me.RichTextBox50.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox50.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox50.Location = New System.Drawing.Point(7, 211)
        Me.RichTextBox50.Name = "RichTextBox50"
        Me.RichTextBox50.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox50.TabIndex = 18
        Me.RichTextBox50.Text = "30 : 5 = 6"
        '
        'RichTextBox51
        '
        Me.RichTextBox51.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox51.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox51.Location = New System.Drawing.Point(7, 170)
        Me.RichTextBox51.Name = "RichTextBox51"
        Me.RichTextBox51.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox51.TabIndex = 17
        Me.RichTextBox51.Text = "25 : 5 = 5"
        '
        'RichTextBox52
        '
        Me.RichTextBox52.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox52.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox52.Location = New System.Drawing.Point(7, 129)
        Me.RichTextBox52.Name = "RichTextBox52"
        Me.RichTextBox52.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox52.TabIndex = 16
        Me.RichTextBox52.Text = "20 : 5 = 4"
        '
        'RichTextBox53
        '
        Me.RichTextBox53.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox53.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox53.Location = New System.Drawing.Point(7, 88)
        Me.RichTextBox53.Name = "RichTextBox53"
        Me.RichTextBox53.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox53.TabIndex = 15
        Me.RichTextBox53.Text = "15 : 5 = 3"
        '
        'RichTextBox54
        '
        Me.RichTextBox54.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox54.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox54.Location = New System.Drawing.Point(7, 47)
        Me.RichTextBox54.Name = "RichTextBox54"
        Me.RichTextBox54.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox54.TabIndex = 14
        Me.RichTextBox54.Text = "10 : 5 = 2"
        '
        'RichTextBox55
        '
        Me.RichTextBox55.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox55.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox55.Location = New System.Drawing.Point(7, 6)
        Me.RichTextBox55.Name = "RichTextBox55"
        Me.RichTextBox55.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox55.TabIndex = 13
        Me.RichTextBox55.Text = "5 : 5 = 1"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.RichTextBox57)
        Me.TabPage6.Controls.Add(Me.RichTextBox58)
        Me.TabPage6.Controls.Add(Me.RichTextBox59)
        Me.TabPage6.Controls.Add(Me.RichTextBox60)
        Me.TabPage6.Controls.Add(Me.RichTextBox61)
        Me.TabPage6.Controls.Add(Me.RichTextBox62)
        Me.TabPage6.Controls.Add(Me.RichTextBox63)
        Me.TabPage6.Controls.Add(Me.RichTextBox64)
        Me.TabPage6.Controls.Add(Me.RichTextBox65)
        Me.TabPage6.Controls.Add(Me.RichTextBox66)
        Me.TabPage6.Location = New System.Drawing.Point(54, 4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(184, 457)
        Me.TabPage6.TabIndex = 6
        Me.TabPage6.Text = ": 6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'RichTextBox57
        '
        Me.RichTextBox57.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox57.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox57.Location = New System.Drawing.Point(7, 375)
        Me.RichTextBox57.Name = "RichTextBox57"
        Me.RichTextBox57.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox57.TabIndex = 22
        Me.RichTextBox57.Text = "60 : 6 = 10"
        '
        'RichTextBox58
        '
        Me.RichTextBox58.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox58.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox58.Location = New System.Drawing.Point(7, 334)
        Me.RichTextBox58.Name = "RichTextBox58"
        Me.RichTextBox58.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox58.TabIndex = 21
        Me.RichTextBox58.Text = "54 : 6 = 9"
        '
        'RichTextBox59
        '
        Me.RichTextBox59.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox59.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox59.Location = New System.Drawing.Point(7, 293)
        Me.RichTextBox59.Name = "RichTextBox59"
        Me.RichTextBox59.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox59.TabIndex = 20
        Me.RichTextBox59.Text = "48 : 6 = 8"
        '
        'RichTextBox60
        '
        Me.RichTextBox60.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox60.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox60.Location = New System.Drawing.Point(6, 252)
        Me.RichTextBox60.Name = "RichTextBox60"
        Me.RichTextBox60.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox60.TabIndex = 19
        Me.RichTextBox60.Text = "42 : 6 = 7"
        '
        'RichTextBox61
        '
        Me.RichTextBox61.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox61.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox61.Location = New System.Drawing.Point(7, 211)
        Me.RichTextBox61.Name = "RichTextBox61"
        Me.RichTextBox61.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox61.TabIndex = 18
        Me.RichTextBox61.Text = "36 : 6 = 6"
        '
        'RichTextBox62
        '
        Me.RichTextBox62.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox62.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox62.Location = New System.Drawing.Point(7, 170)
        Me.RichTextBox62.Name = "RichTextBox62"
        Me.RichTextBox62.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox62.TabIndex = 17
        Me.RichTextBox62.Text = "30 : 6 = 5"
        '
        'RichTextBox63
        '
        Me.RichTextBox63.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox63.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox63.Location = New System.Drawing.Point(7, 129)
        Me.RichTextBox63.Name = "RichTextBox63"
        Me.RichTextBox63.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox63.TabIndex = 16
        Me.RichTextBox63.Text = "24 : 6 = 4"
        '
        'RichTextBox64
        '
        Me.RichTextBox64.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox64.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox64.Location = New System.Drawing.Point(7, 88)
        Me.RichTextBox64.Name = "RichTextBox64"
        Me.RichTextBox64.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox64.TabIndex = 15
        Me.RichTextBox64.Text = "18 : 6 = 3"
        '
        'RichTextBox65
        '
        Me.RichTextBox65.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox65.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox65.Location = New System.Drawing.Point(7, 47)
        Me.RichTextBox65.Name = "RichTextBox65"
        Me.RichTextBox65.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox65.TabIndex = 14
        Me.RichTextBox65.Text = "12 : 6 = 2"
        '
        'RichTextBox66
        '
        Me.RichTextBox66.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox66.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox66.Location = New System.Drawing.Point(7, 6)
        Me.RichTextBox66.Name = "RichTextBox66"
        Me.RichTextBox66.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox66.TabIndex = 13
        Me.RichTextBox66.Text = "6 : 6 = 1"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.RichTextBox68)
        Me.TabPage7.Controls.Add(Me.RichTextBox69)
        Me.TabPage7.Controls.Add(Me.RichTextBox70)
        Me.TabPage7.Controls.Add(Me.RichTextBox71)
        Me.TabPage7.Controls.Add(Me.RichTextBox72)
        Me.TabPage7.Controls.Add(Me.RichTextBox73)
        Me.TabPage7.Controls.Add(Me.RichTextBox74)
        Me.TabPage7.Controls.Add(Me.RichTextBox75)
        Me.TabPage7.Controls.Add(Me.RichTextBox76)
        Me.TabPage7.Controls.Add(Me.RichTextBox77)
        Me.TabPage7.Location = New System.Drawing.Point(54, 4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(184, 457)
        Me.TabPage7.TabIndex = 7
        Me.TabPage7.Text = ": 7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'RichTextBox68
        '
        Me.RichTextBox68.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox68.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox68.Location = New System.Drawing.Point(7, 375)
        Me.RichTextBox68.Name = "RichTextBox68"
        Me.RichTextBox68.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox68.TabIndex = 22
        Me.RichTextBox68.Text = "70 : 7 = 10"
        '
        'RichTextBox69
        '
        Me.RichTextBox69.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox69.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox69.Location = New System.Drawing.Point(7, 334)
        Me.RichTextBox69.Name = "RichTextBox69"
        Me.RichTextBox69.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox69.TabIndex = 21
        Me.RichTextBox69.Text = "63 : 7 = 9"
        '
        'RichTextBox70
        '
        Me.RichTextBox70.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox70.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox70.Location = New System.Drawing.Point(7, 293)
        Me.RichTextBox70.Name = "RichTextBox70"
        Me.RichTextBox70.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox70.TabIndex = 20
        Me.RichTextBox70.Text = "56 : 7 = 8"
        '
        'RichTextBox71
        '
        Me.RichTextBox71.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox71.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox71.Location = New System.Drawing.Point(6, 252)
        Me.RichTextBox71.Name = "RichTextBox71"
        Me.RichTextBox71.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox71.TabIndex = 19
        Me.RichTextBox71.Text = "49 : 7 = 7"
        '
        'RichTextBox72
        '
        Me.RichTextBox72.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox72.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox72.Location = New System.Drawing.Point(7, 211)
        Me.RichTextBox72.Name = "RichTextBox72"
        Me.RichTextBox72.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox72.TabIndex = 18
        Me.RichTextBox72.Text = "42 : 7 = 6"
        '
        'RichTextBox73
        '
        Me.RichTextBox73.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox73.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox73.Location = New System.Drawing.Point(7, 170)
        Me.RichTextBox73.Name = "RichTextBox73"
        Me.RichTextBox73.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox73.TabIndex = 17
        Me.RichTextBox73.Text = "35 : 7 = 5"
        '
        'RichTextBox74
        '
        Me.RichTextBox74.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox74.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox74.Location = New System.Drawing.Point(7, 129)
        Me.RichTextBox74.Name = "RichTextBox74"
        Me.RichTextBox74.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox74.TabIndex = 16
        Me.RichTextBox74.Text = "28 : 7 = 4"
        '
        'RichTextBox75
        '
        Me.RichTextBox75.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox75.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox75.Location = New System.Drawing.Point(7, 88)
        Me.RichTextBox75.Name = "RichTextBox75"
        Me.RichTextBox75.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox75.TabIndex = 15
        Me.RichTextBox75.Text = "21 : 7 = 3"
        '
        'RichTextBox76
        '
        Me.RichTextBox76.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox76.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox76.Location = New System.Drawing.Point(7, 47)
        Me.RichTextBox76.Name = "RichTextBox76"
        Me.RichTextBox76.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox76.TabIndex = 14
        Me.RichTextBox76.Text = "14 : 7 = 2"
        '
        'RichTextBox77
        '
        Me.RichTextBox77.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox77.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox77.Location = New System.Drawing.Point(7, 6)
        Me.RichTextBox77.Name = "RichTextBox77"
        Me.RichTextBox77.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox77.TabIndex = 13
        Me.RichTextBox77.Text = "7 : 7 = 1"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.RichTextBox79)
        Me.TabPage8.Controls.Add(Me.RichTextBox80)
        Me.TabPage8.Controls.Add(Me.RichTextBox81)
        Me.TabPage8.Controls.Add(Me.RichTextBox82)
        Me.TabPage8.Controls.Add(Me.RichTextBox83)
        Me.TabPage8.Controls.Add(Me.RichTextBox84)
        Me.TabPage8.Controls.Add(Me.RichTextBox85)
        Me.TabPage8.Controls.Add(Me.RichTextBox86)
        Me.TabPage8.Controls.Add(Me.RichTextBox87)
        Me.TabPage8.Controls.Add(Me.RichTextBox88)
        Me.TabPage8.Location = New System.Drawing.Point(54, 4)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(184, 457)
        Me.TabPage8.TabIndex = 8
        Me.TabPage8.Text = ": 8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'RichTextBox79
        '
        Me.RichTextBox79.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox79.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox79.Location = New System.Drawing.Point(7, 375)
        Me.RichTextBox79.Name = "RichTextBox79"
        Me.RichTextBox79.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox79.TabIndex = 22
        Me.RichTextBox79.Text = "80 : 8 = 10"
        '
        'RichTextBox80
        '
        Me.RichTextBox80.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox80.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox80.Location = New System.Drawing.Point(7, 334)
        Me.RichTextBox80.Name = "RichTextBox80"
        Me.RichTextBox80.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox80.TabIndex = 21
        Me.RichTextBox80.Text = "72 : 8 = 9"
        '
        'RichTextBox81
        '
        Me.RichTextBox81.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox81.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox81.Location = New System.Drawing.Point(7, 293)
        Me.RichTextBox81.Name = "RichTextBox81"
        Me.RichTextBox81.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox81.TabIndex = 20
        Me.RichTextBox81.Text = "64 : 8 = 8"
        '
        'RichTextBox82
        '
        Me.RichTextBox82.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox82.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox82.Location = New System.Drawing.Point(6, 252)
        Me.RichTextBox82.Name = "RichTextBox82"
        Me.RichTextBox82.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox82.TabIndex = 19
        Me.RichTextBox82.Text = "56 : 8 = 7"
        '
        'RichTextBox83
        '
        Me.RichTextBox83.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox83.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox83.Location = New System.Drawing.Point(7, 211)
        Me.RichTextBox83.Name = "RichTextBox83"
        Me.RichTextBox83.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox83.TabIndex = 18
        Me.RichTextBox83.Text = "48 : 8 = 6"
        '
        'RichTextBox84
        '
        Me.RichTextBox84.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox84.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox84.Location = New System.Drawing.Point(7, 170)
        Me.RichTextBox84.Name = "RichTextBox84"
        Me.RichTextBox84.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox84.TabIndex = 17
        Me.RichTextBox84.Text = "40 : 8 = 5"
        '
        'RichTextBox85
        '
        Me.RichTextBox85.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox85.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox85.Location = New System.Drawing.Point(7, 129)
        Me.RichTextBox85.Name = "RichTextBox85"
        Me.RichTextBox85.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox85.TabIndex = 16
        Me.RichTextBox85.Text = "32 : 8 = 4"
        '
        'RichTextBox86
        '
        Me.RichTextBox86.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox86.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox86.Location = New System.Drawing.Point(7, 88)
        Me.RichTextBox86.Name = "RichTextBox86"
        Me.RichTextBox86.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox86.TabIndex = 15
        Me.RichTextBox86.Text = "24 : 8 = 3"
        '
        'RichTextBox87
        '
        Me.RichTextBox87.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox87.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox87.Location = New System.Drawing.Point(7, 47)
        Me.RichTextBox87.Name = "RichTextBox87"
        Me.RichTextBox87.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox87.TabIndex = 14
        Me.RichTextBox87.Text = "16 : 8 = 2"
        '
        'RichTextBox88
        '
        Me.RichTextBox88.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox88.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox88.Location = New System.Drawing.Point(7, 6)
        Me.RichTextBox88.Name = "RichTextBox88"
        Me.RichTextBox88.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox88.TabIndex = 13
        Me.RichTextBox88.Text = "8 : 8 = 1"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.RichTextBox90)
        Me.TabPage9.Controls.Add(Me.RichTextBox91)
        Me.TabPage9.Controls.Add(Me.RichTextBox92)
        Me.TabPage9.Controls.Add(Me.RichTextBox93)
        Me.TabPage9.Controls.Add(Me.RichTextBox94)
        Me.TabPage9.Controls.Add(Me.RichTextBox95)
        Me.TabPage9.Controls.Add(Me.RichTextBox96)
        Me.TabPage9.Controls.Add(Me.RichTextBox97)
        Me.TabPage9.Controls.Add(Me.RichTextBox98)
        Me.TabPage9.Controls.Add(Me.RichTextBox99)
        Me.TabPage9.Location = New System.Drawing.Point(54, 4)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(184, 457)
        Me.TabPage9.TabIndex = 9
        Me.TabPage9.Text = ": 9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'RichTextBox90
        '
        Me.RichTextBox90.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox90.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox90.Location = New System.Drawing.Point(7, 375)
        Me.RichTextBox90.Name = "RichTextBox90"
        Me.RichTextBox90.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox90.TabIndex = 22
        Me.RichTextBox90.Text = "90 : 9 = 10"
        '
        'RichTextBox91
        '
        Me.RichTextBox91.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox91.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox91.Location = New System.Drawing.Point(7, 334)
        Me.RichTextBox91.Name = "RichTextBox91"
        Me.RichTextBox91.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox91.TabIndex = 21
        Me.RichTextBox91.Text = "81 : 9 = 9"
        '
        'RichTextBox92
        '
        Me.RichTextBox92.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox92.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox92.Location = New System.Drawing.Point(7, 293)
        Me.RichTextBox92.Name = "RichTextBox92"
        Me.RichTextBox92.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox92.TabIndex = 20
        Me.RichTextBox92.Text = "72 : 9 = 8"
        '
        'RichTextBox93
        '
        Me.RichTextBox93.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox93.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox93.Location = New System.Drawing.Point(6, 252)
        Me.RichTextBox93.Name = "RichTextBox93"
        Me.RichTextBox93.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox93.TabIndex = 19
        Me.RichTextBox93.Text = "63 : 9 = 7"
        '
        'RichTextBox94
        '
        Me.RichTextBox94.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox94.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox94.Location = New System.Drawing.Point(7, 211)
        Me.RichTextBox94.Name = "RichTextBox94"
        Me.RichTextBox94.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox94.TabIndex = 18
        Me.RichTextBox94.Text = "54 : 9 = 6"
        '
        'RichTextBox95
        '
        Me.RichTextBox95.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox95.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox95.Location = New System.Drawing.Point(7, 170)
        Me.RichTextBox95.Name = "RichTextBox95"
        Me.RichTextBox95.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox95.TabIndex = 17
        Me.RichTextBox95.Text = "45 : 9 = 5"
        '
        'RichTextBox96
        '
        Me.RichTextBox96.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox96.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox96.Location = New System.Drawing.Point(7, 129)
        Me.RichTextBox96.Name = "RichTextBox96"
        Me.RichTextBox96.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox96.TabIndex = 16
        Me.RichTextBox96.Text = "36 : 9 = 4"
        '
        'RichTextBox97
        '
        Me.RichTextBox97.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox97.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox97.Location = New System.Drawing.Point(7, 88)
        Me.RichTextBox97.Name = "RichTextBox97"
        Me.RichTextBox97.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox97.TabIndex = 15
        Me.RichTextBox97.Text = "27 : 9 = 3"
        '
        'RichTextBox98
        '
        Me.RichTextBox98.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox98.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox98.Location = New System.Drawing.Point(7, 47)
        Me.RichTextBox98.Name = "RichTextBox98"
        Me.RichTextBox98.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox98.TabIndex = 14
        Me.RichTextBox98.Text = "18 : 9 = 2"
        '
        'RichTextBox99
        '
        Me.RichTextBox99.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox99.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox99.Location = New System.Drawing.Point(7, 6)
        Me.RichTextBox99.Name = "RichTextBox99"
        Me.RichTextBox99.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox99.TabIndex = 13
        Me.RichTextBox99.Text = "9 : 9 = 1"
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.RichTextBox101)
        Me.TabPage10.Controls.Add(Me.RichTextBox102)
        Me.TabPage10.Controls.Add(Me.RichTextBox103)
        Me.TabPage10.Controls.Add(Me.RichTextBox104)
        Me.TabPage10.Controls.Add(Me.RichTextBox105)
        Me.TabPage10.Controls.Add(Me.RichTextBox106)
        Me.TabPage10.Controls.Add(Me.RichTextBox107)
        Me.TabPage10.Controls.Add(Me.RichTextBox108)
        Me.TabPage10.Controls.Add(Me.RichTextBox109)
        Me.TabPage10.Controls.Add(Me.RichTextBox110)
        Me.TabPage10.Location = New System.Drawing.Point(54, 4)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(184, 457)
        Me.TabPage10.TabIndex = 10
        Me.TabPage10.Text = ": 10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'RichTextBox101
        '
        Me.RichTextBox101.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox101.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox101.Location = New System.Drawing.Point(7, 375)
        Me.RichTextBox101.Name = "RichTextBox101"
        Me.RichTextBox101.Size = New System.Drawing.Size(170, 35)
        Me.RichTextBox101.TabIndex = 22
        Me.RichTextBox101.Text = "100 : 10 = 10"
        '
        'RichTextBox102
        '
        Me.RichTextBox102.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox102.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox102.Location = New System.Drawing.Point(7, 334)
        Me.RichTextBox102.Name = "RichTextBox102"
        Me.RichTextBox102.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox102.TabIndex = 21
        Me.RichTextBox102.Text = "90 : 10 = 9"
        '
        'RichTextBox103
        '
        Me.RichTextBox103.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox103.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox103.Location = New System.Drawing.Point(7, 293)
        Me.RichTextBox103.Name = "RichTextBox103"
        Me.RichTextBox103.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox103.TabIndex = 20
        Me.RichTextBox103.Text = "80 : 10 = 8"
        '
        'RichTextBox104
        '
        Me.RichTextBox104.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox104.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox104.Location = New System.Drawing.Point(6, 252)
        Me.RichTextBox104.Name = "RichTextBox104"
        Me.RichTextBox104.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox104.TabIndex = 19
        Me.RichTextBox104.Text = "70 : 10 = 7"
        '
        'RichTextBox105
        '
        Me.RichTextBox105.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox105.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox105.Location = New System.Drawing.Point(7, 211)
        Me.RichTextBox105.Name = "RichTextBox105"
        Me.RichTextBox105.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox105.TabIndex = 18
        Me.RichTextBox105.Text = "60 : 10 = 6"
        '
        'RichTextBox106
        '
        Me.RichTextBox106.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox106.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox106.Location = New System.Drawing.Point(7, 170)
        Me.RichTextBox106.Name = "RichTextBox106"
        Me.RichTextBox106.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox106.TabIndex = 17
        Me.RichTextBox106.Text = "50 : 10 = 5"
        '
        'RichTextBox107
        '
        Me.RichTextBox107.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox107.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox107.Location = New System.Drawing.Point(7, 129)
        Me.RichTextBox107.Name = "RichTextBox107"
        Me.RichTextBox107.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox107.TabIndex = 16
        Me.RichTextBox107.Text = "40 : 10 = 4"
        '
        'RichTextBox108
        '
        Me.RichTextBox108.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox108.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox108.Location = New System.Drawing.Point(7, 88)
        Me.RichTextBox108.Name = "RichTextBox108"
        Me.RichTextBox108.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox108.TabIndex = 15
        Me.RichTextBox108.Text = "30 : 10 = 3"
        '
        'RichTextBox109
        '
        Me.RichTextBox109.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox109.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox109.Location = New System.Drawing.Point(7, 47)
        Me.RichTextBox109.Name = "RichTextBox109"
        Me.RichTextBox109.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox109.TabIndex = 14
        Me.RichTextBox109.Text = "20 : 10 = 2"
        '
        'RichTextBox110
        '
        Me.RichTextBox110.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox110.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBox110.Location = New System.Drawing.Point(7, 6)
        Me.RichTextBox110.Name = "RichTextBox110"
        Me.RichTextBox110.Size = New System.Drawing.Size(141, 35)
        Me.RichTextBox110.TabIndex = 13
        Me.RichTextBox110.Text = "10 : 10 = 1"
        '
        'TablesDivision
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(266, 481)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "TablesDivision"
        Me.Text = "T. Division"
        Me.TopMost = True
        Me.TabPage2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents TabPage9 As TabPage
    Friend WithEvents TabPage10 As TabPage
    Friend WithEvents RichTextBox2 As RichTextBox
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents RichTextBox10 As RichTextBox
    Friend WithEvents RichTextBox9 As RichTextBox
    Friend WithEvents RichTextBox8 As RichTextBox
    Friend WithEvents RichTextBox7 As RichTextBox
    Friend WithEvents RichTextBox6 As RichTextBox
    Friend WithEvents RichTextBox5 As RichTextBox
    Friend WithEvents RichTextBox4 As RichTextBox
    Friend WithEvents RichTextBox3 As RichTextBox
    Friend WithEvents RichTextBox13 As RichTextBox
    Friend WithEvents RichTextBox14 As RichTextBox
    Friend WithEvents RichTextBox15 As RichTextBox
    Friend WithEvents RichTextBox16 As RichTextBox
    Friend WithEvents RichTextBox17 As RichTextBox
    Friend WithEvents RichTextBox18 As RichTextBox
    Friend WithEvents RichTextBox19 As RichTextBox
    Friend WithEvents RichTextBox20 As RichTextBox
    Friend WithEvents RichTextBox21 As RichTextBox
    Friend WithEvents RichTextBox22 As RichTextBox
    Friend WithEvents RichTextBox24 As RichTextBox
    Friend WithEvents RichTextBox25 As RichTextBox
    Friend WithEvents RichTextBox26 As RichTextBox
    Friend WithEvents RichTextBox27 As RichTextBox
    Friend WithEvents RichTextBox28 As RichTextBox
    Friend WithEvents RichTextBox29 As RichTextBox
    Friend WithEvents RichTextBox30 As RichTextBox
    Friend WithEvents RichTextBox31 As RichTextBox
    Friend WithEvents RichTextBox32 As RichTextBox
    Friend WithEvents RichTextBox33 As RichTextBox
    Friend WithEvents RichTextBox35 As RichTextBox
    Friend WithEvents RichTextBox36 As RichTextBox
    Friend WithEvents RichTextBox37 As RichTextBox
    Friend WithEvents RichTextBox38 As RichTextBox
    Friend WithEvents RichTextBox39 As RichTextBox
    Friend WithEvents RichTextBox40 As RichTextBox
    Friend WithEvents RichTextBox41 As RichTextBox
    Friend WithEvents RichTextBox42 As RichTextBox
    Friend WithEvents RichTextBox43 As RichTextBox
    Friend WithEvents RichTextBox44 As RichTextBox
    Friend WithEvents RichTextBox46 As RichTextBox
    Friend WithEvents RichTextBox47 As RichTextBox
    Friend WithEvents RichTextBox48 As RichTextBox
    Friend WithEvents RichTextBox49 As RichTextBox
    Friend WithEvents RichTextBox50 As RichTextBox
    Friend WithEvents RichTextBox51 As RichTextBox
    Friend WithEvents RichTextBox52 As RichTextBox
    Friend WithEvents RichTextBox53 As RichTextBox
    Friend WithEvents RichTextBox54 As RichTextBox
    Friend WithEvents RichTextBox55 As RichTextBox
    Friend WithEvents RichTextBox57 As RichTextBox
    Friend WithEvents RichTextBox58 As RichTextBox
    Friend WithEvents RichTextBox59 As RichTextBox
    Friend WithEvents RichTextBox60 As RichTextBox
    Friend WithEvents RichTextBox61 As RichTextBox
    Friend WithEvents RichTextBox62 As RichTextBox
    Friend WithEvents RichTextBox63 As RichTextBox
    Friend WithEvents RichTextBox64 As RichTextBox
    Friend WithEvents RichTextBox65 As RichTextBox
    Friend WithEvents RichTextBox66 As RichTextBox
    Friend WithEvents RichTextBox68 As RichTextBox
    Friend WithEvents RichTextBox69 As RichTextBox
    Friend WithEvents RichTextBox70 As RichTextBox
    Friend WithEvents RichTextBox71 As RichTextBox
    Friend WithEvents RichTextBox72 As RichTextBox
    Friend WithEvents RichTextBox73 As RichTextBox
    Friend WithEvents RichTextBox74 As RichTextBox
    Friend WithEvents RichTextBox75 As RichTextBox
    Friend WithEvents RichTextBox76 As RichTextBox
    Friend WithEvents RichTextBox77 As RichTextBox
    Friend WithEvents RichTextBox79 As RichTextBox
    Friend WithEvents RichTextBox80 As RichTextBox
    Friend WithEvents RichTextBox81 As RichTextBox
    Friend WithEvents RichTextBox82 As RichTextBox
    Friend WithEvents RichTextBox83 As RichTextBox
    Friend WithEvents RichTextBox84 As RichTextBox
    Friend WithEvents RichTextBox85 As RichTextBox
    Friend WithEvents RichTextBox86 As RichTextBox
    Friend WithEvents RichTextBox87 As RichTextBox
    Friend WithEvents RichTextBox88 As RichTextBox
    Friend WithEvents RichTextBox90 As RichTextBox
    Friend WithEvents RichTextBox91 As RichTextBox
    Friend WithEvents RichTextBox92 As RichTextBox
    Friend WithEvents RichTextBox93 As RichTextBox
    Friend WithEvents RichTextBox94 As RichTextBox
    Friend WithEvents RichTextBox95 As RichTextBox
    Friend WithEvents RichTextBox96 As RichTextBox
    Friend WithEvents RichTextBox97 As RichTextBox
    Friend WithEvents RichTextBox98 As RichTextBox
    Friend WithEvents RichTextBox99 As RichTextBox
    Friend WithEvents RichTextBox101 As RichTextBox
    Friend WithEvents RichTextBox102 As RichTextBox
    Friend WithEvents RichTextBox103 As RichTextBox
    Friend WithEvents RichTextBox104 As RichTextBox
    Friend WithEvents RichTextBox105 As RichTextBox
    Friend WithEvents RichTextBox106 As RichTextBox
    Friend WithEvents RichTextBox107 As RichTextBox
    Friend WithEvents RichTextBox108 As RichTextBox
    Friend WithEvents RichTextBox109 As RichTextBox
    Friend WithEvents RichTextBox110 As RichTextBox
End Class
