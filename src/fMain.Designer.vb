<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fMain
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pbfd = New System.Windows.Forms.ProgressBar()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ingn = New System.Windows.Forms.CheckBox()
        Me.intizq = New System.Windows.Forms.CheckBox()
        Me.intder = New System.Windows.Forms.CheckBox()
        Me.claxon = New System.Windows.Forms.CheckBox()
        Me.luzcarr = New System.Windows.Forms.CheckBox()
        Me.luzcrc = New System.Windows.Forms.CheckBox()
        Me.luzpos = New System.Windows.Forms.CheckBox()
        Me.key2 = New System.Windows.Forms.CheckBox()
        Me.key1 = New System.Windows.Forms.CheckBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.ee = New System.Windows.Forms.PictureBox()
        Me.c = New System.Windows.Forms.PictureBox()
        Me.b = New System.Windows.Forms.PictureBox()
        Me.a = New System.Windows.Forms.PictureBox()
        Me.d = New System.Windows.Forms.PictureBox()
        Me.tbcv = New System.Windows.Forms.TextBox()
        Me.tbev = New System.Windows.Forms.TextBox()
        Me.tbav = New System.Windows.Forms.TextBox()
        Me.tbftv = New System.Windows.Forms.TextBox()
        Me.tbfdv = New System.Windows.Forms.TextBox()
        Me.tbc = New System.Windows.Forms.TextBox()
        Me.tbe = New System.Windows.Forms.TextBox()
        Me.tba = New System.Windows.Forms.TextBox()
        Me.tbft = New System.Windows.Forms.TextBox()
        Me.tbfd = New System.Windows.Forms.TextBox()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.pbc = New System.Windows.Forms.ProgressBar()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pbe = New System.Windows.Forms.ProgressBar()
        Me.pba = New System.Windows.Forms.ProgressBar()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pbft = New System.Windows.Forms.ProgressBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.tbbp = New System.Windows.Forms.TrackBar()
        Me.tbr = New System.Windows.Forms.TrackBar()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tbbs = New System.Windows.Forms.TrackBar()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tbv = New System.Windows.Forms.TrackBar()
        Me.pbwheel = New System.Windows.Forms.PictureBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.tbwv = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tbw = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rtype = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.rfreq = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.rint = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lp = New System.Windows.Forms.TextBox()
        Me.fp = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.bacc = New System.Windows.Forms.TextBox()
        Me.bspeed = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.mtype = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.opt = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.pesom = New System.Windows.Forms.PictureBox()
        Me.pesor = New System.Windows.Forms.PictureBox()
        Me.pesol = New System.Windows.Forms.PictureBox()
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TrackBar3 = New System.Windows.Forms.TrackBar()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.tbrescod = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.tbcod = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.tbpeso = New System.Windows.Forms.TextBox()
        Me.ProgressBar8 = New System.Windows.Forms.ProgressBar()
        Me.eje2par = New System.Windows.Forms.PictureBox()
        Me.eje2v = New System.Windows.Forms.PictureBox()
        Me.eje2p = New System.Windows.Forms.PictureBox()
        Me.ProgressBar7 = New System.Windows.Forms.ProgressBar()
        Me.eje1par = New System.Windows.Forms.PictureBox()
        Me.eje1v = New System.Windows.Forms.PictureBox()
        Me.eje1p = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ProgressBar6 = New System.Windows.Forms.ProgressBar()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.status = New System.Windows.Forms.ToolStripStatusLabel()
        Me.jx = New System.Windows.Forms.ToolStripStatusLabel()
        Me.jy = New System.Windows.Forms.ToolStripStatusLabel()
        Me.jz = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.ee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.tbbp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbbs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbwheel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.pesom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pesor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pesol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eje2par, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eje2v, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eje2p, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eje1par, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eje1v, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eje1p, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(3, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(726, 126)
        Me.Panel1.TabIndex = 5
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(7, 91)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(82, 13)
        Me.LinkLabel1.TabIndex = 35
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "About authoring"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.fenbeto_logo
        Me.PictureBox1.Location = New System.Drawing.Point(371, 13)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(348, 95)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(365, 39)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "JALTALOR_MOTOTESTER"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(95, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(197, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "- v1.1 // Madrid (Spain) - 08/2015"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(315, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Application for testing and calibration"
        '
        'pbfd
        '
        Me.pbfd.Location = New System.Drawing.Point(153, 24)
        Me.pbfd.Name = "pbfd"
        Me.pbfd.Size = New System.Drawing.Size(454, 23)
        Me.pbfd.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 20)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Freno delantero"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(3, 137)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(726, 365)
        Me.TabControl1.TabIndex = 9
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ingn)
        Me.TabPage1.Controls.Add(Me.intizq)
        Me.TabPage1.Controls.Add(Me.intder)
        Me.TabPage1.Controls.Add(Me.claxon)
        Me.TabPage1.Controls.Add(Me.luzcarr)
        Me.TabPage1.Controls.Add(Me.luzcrc)
        Me.TabPage1.Controls.Add(Me.luzpos)
        Me.TabPage1.Controls.Add(Me.key2)
        Me.TabPage1.Controls.Add(Me.key1)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.ee)
        Me.TabPage1.Controls.Add(Me.c)
        Me.TabPage1.Controls.Add(Me.b)
        Me.TabPage1.Controls.Add(Me.a)
        Me.TabPage1.Controls.Add(Me.d)
        Me.TabPage1.Controls.Add(Me.tbcv)
        Me.TabPage1.Controls.Add(Me.tbev)
        Me.TabPage1.Controls.Add(Me.tbav)
        Me.TabPage1.Controls.Add(Me.tbftv)
        Me.TabPage1.Controls.Add(Me.tbfdv)
        Me.TabPage1.Controls.Add(Me.tbc)
        Me.TabPage1.Controls.Add(Me.tbe)
        Me.TabPage1.Controls.Add(Me.tba)
        Me.TabPage1.Controls.Add(Me.tbft)
        Me.TabPage1.Controls.Add(Me.tbfd)
        Me.TabPage1.Controls.Add(Me.TrackBar1)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.pbc)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.pbe)
        Me.TabPage1.Controls.Add(Me.pba)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.pbft)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.pbfd)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(718, 339)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Inputs / Outputs"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ingn
        '
        Me.ingn.AutoSize = True
        Me.ingn.Location = New System.Drawing.Point(10, 239)
        Me.ingn.Name = "ingn"
        Me.ingn.Size = New System.Drawing.Size(63, 17)
        Me.ingn.TabIndex = 59
        Me.ingn.Text = "Ignición"
        Me.ingn.UseVisualStyleBackColor = True
        '
        'intizq
        '
        Me.intizq.AutoSize = True
        Me.intizq.Location = New System.Drawing.Point(10, 261)
        Me.intizq.Name = "intizq"
        Me.intizq.Size = New System.Drawing.Size(126, 17)
        Me.intizq.TabIndex = 56
        Me.intizq.Text = "Intermitente izquierda"
        Me.intizq.UseVisualStyleBackColor = True
        '
        'intder
        '
        Me.intder.AutoSize = True
        Me.intder.Location = New System.Drawing.Point(10, 284)
        Me.intder.Name = "intder"
        Me.intder.Size = New System.Drawing.Size(123, 17)
        Me.intder.TabIndex = 55
        Me.intder.Text = "Intermitente derecha"
        Me.intder.UseVisualStyleBackColor = True
        '
        'claxon
        '
        Me.claxon.AutoSize = True
        Me.claxon.Location = New System.Drawing.Point(10, 307)
        Me.claxon.Name = "claxon"
        Me.claxon.Size = New System.Drawing.Size(58, 17)
        Me.claxon.TabIndex = 54
        Me.claxon.Text = "Claxon"
        Me.claxon.UseVisualStyleBackColor = True
        '
        'luzcarr
        '
        Me.luzcarr.AutoSize = True
        Me.luzcarr.Location = New System.Drawing.Point(153, 239)
        Me.luzcarr.Name = "luzcarr"
        Me.luzcarr.Size = New System.Drawing.Size(89, 17)
        Me.luzcarr.TabIndex = 53
        Me.luzcarr.Text = "Luz Carretera"
        Me.luzcarr.UseVisualStyleBackColor = True
        '
        'luzcrc
        '
        Me.luzcrc.AutoSize = True
        Me.luzcrc.Location = New System.Drawing.Point(153, 216)
        Me.luzcrc.Name = "luzcrc"
        Me.luzcrc.Size = New System.Drawing.Size(74, 17)
        Me.luzcrc.TabIndex = 52
        Me.luzcrc.Text = "Luz Cruce"
        Me.luzcrc.UseVisualStyleBackColor = True
        '
        'luzpos
        '
        Me.luzpos.AutoSize = True
        Me.luzpos.Location = New System.Drawing.Point(153, 193)
        Me.luzpos.Name = "luzpos"
        Me.luzpos.Size = New System.Drawing.Size(85, 17)
        Me.luzpos.TabIndex = 51
        Me.luzpos.Text = "Luz posición"
        Me.luzpos.UseVisualStyleBackColor = True
        '
        'key2
        '
        Me.key2.AutoSize = True
        Me.key2.Location = New System.Drawing.Point(10, 216)
        Me.key2.Name = "key2"
        Me.key2.Size = New System.Drawing.Size(50, 17)
        Me.key2.TabIndex = 50
        Me.key2.Text = "Key2"
        Me.key2.UseVisualStyleBackColor = True
        '
        'key1
        '
        Me.key1.AutoSize = True
        Me.key1.Location = New System.Drawing.Point(10, 193)
        Me.key1.Name = "key1"
        Me.key1.Size = New System.Drawing.Size(50, 17)
        Me.key1.TabIndex = 49
        Me.key1.Text = "Key1"
        Me.key1.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(653, 272)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(56, 20)
        Me.TextBox2.TabIndex = 48
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(483, 272)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(141, 20)
        Me.TextBox1.TabIndex = 47
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(338, 270)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(122, 26)
        Me.Button7.TabIndex = 46
        Me.Button7.Text = "Get value"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'ee
        '
        Me.ee.BackColor = System.Drawing.Color.LimeGreen
        Me.ee.Location = New System.Drawing.Point(153, 155)
        Me.ee.Name = "ee"
        Me.ee.Size = New System.Drawing.Size(454, 23)
        Me.ee.TabIndex = 45
        Me.ee.TabStop = False
        '
        'c
        '
        Me.c.BackColor = System.Drawing.Color.LimeGreen
        Me.c.Location = New System.Drawing.Point(153, 89)
        Me.c.Name = "c"
        Me.c.Size = New System.Drawing.Size(454, 23)
        Me.c.TabIndex = 44
        Me.c.TabStop = False
        '
        'b
        '
        Me.b.BackColor = System.Drawing.Color.LimeGreen
        Me.b.Location = New System.Drawing.Point(153, 57)
        Me.b.Name = "b"
        Me.b.Size = New System.Drawing.Size(454, 23)
        Me.b.TabIndex = 43
        Me.b.TabStop = False
        '
        'a
        '
        Me.a.BackColor = System.Drawing.Color.LimeGreen
        Me.a.Location = New System.Drawing.Point(153, 24)
        Me.a.Name = "a"
        Me.a.Size = New System.Drawing.Size(454, 23)
        Me.a.TabIndex = 42
        Me.a.TabStop = False
        '
        'd
        '
        Me.d.BackColor = System.Drawing.Color.LimeGreen
        Me.d.Location = New System.Drawing.Point(153, 121)
        Me.d.Name = "d"
        Me.d.Size = New System.Drawing.Size(454, 23)
        Me.d.TabIndex = 41
        Me.d.TabStop = False
        '
        'tbcv
        '
        Me.tbcv.BackColor = System.Drawing.SystemColors.Info
        Me.tbcv.Location = New System.Drawing.Point(666, 158)
        Me.tbcv.Name = "tbcv"
        Me.tbcv.Size = New System.Drawing.Size(43, 20)
        Me.tbcv.TabIndex = 36
        '
        'tbev
        '
        Me.tbev.BackColor = System.Drawing.SystemColors.Info
        Me.tbev.Location = New System.Drawing.Point(666, 124)
        Me.tbev.Name = "tbev"
        Me.tbev.Size = New System.Drawing.Size(43, 20)
        Me.tbev.TabIndex = 35
        '
        'tbav
        '
        Me.tbav.BackColor = System.Drawing.SystemColors.Info
        Me.tbav.Location = New System.Drawing.Point(666, 92)
        Me.tbav.Name = "tbav"
        Me.tbav.Size = New System.Drawing.Size(43, 20)
        Me.tbav.TabIndex = 34
        '
        'tbftv
        '
        Me.tbftv.BackColor = System.Drawing.SystemColors.Info
        Me.tbftv.Location = New System.Drawing.Point(666, 60)
        Me.tbftv.Name = "tbftv"
        Me.tbftv.Size = New System.Drawing.Size(43, 20)
        Me.tbftv.TabIndex = 33
        '
        'tbfdv
        '
        Me.tbfdv.BackColor = System.Drawing.SystemColors.Info
        Me.tbfdv.Location = New System.Drawing.Point(666, 27)
        Me.tbfdv.Name = "tbfdv"
        Me.tbfdv.Size = New System.Drawing.Size(43, 20)
        Me.tbfdv.TabIndex = 32
        '
        'tbc
        '
        Me.tbc.Location = New System.Drawing.Point(613, 158)
        Me.tbc.Name = "tbc"
        Me.tbc.Size = New System.Drawing.Size(43, 20)
        Me.tbc.TabIndex = 31
        '
        'tbe
        '
        Me.tbe.Location = New System.Drawing.Point(613, 124)
        Me.tbe.Name = "tbe"
        Me.tbe.Size = New System.Drawing.Size(43, 20)
        Me.tbe.TabIndex = 30
        '
        'tba
        '
        Me.tba.Location = New System.Drawing.Point(613, 92)
        Me.tba.Name = "tba"
        Me.tba.Size = New System.Drawing.Size(43, 20)
        Me.tba.TabIndex = 29
        '
        'tbft
        '
        Me.tbft.Location = New System.Drawing.Point(613, 60)
        Me.tbft.Name = "tbft"
        Me.tbft.Size = New System.Drawing.Size(43, 20)
        Me.tbft.TabIndex = 28
        '
        'tbfd
        '
        Me.tbfd.Location = New System.Drawing.Point(613, 27)
        Me.tbfd.Name = "tbfd"
        Me.tbfd.Size = New System.Drawing.Size(43, 20)
        Me.tbfd.TabIndex = 27
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(338, 210)
        Me.TrackBar1.Maximum = 1000
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(371, 45)
        Me.TrackBar1.TabIndex = 26
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(341, 190)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(117, 13)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Vibracion motor cambio"
        '
        'pbc
        '
        Me.pbc.Location = New System.Drawing.Point(153, 155)
        Me.pbc.Name = "pbc"
        Me.pbc.Size = New System.Drawing.Size(454, 23)
        Me.pbc.TabIndex = 15
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 158)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 20)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Cambio"
        '
        'pbe
        '
        Me.pbe.Location = New System.Drawing.Point(153, 121)
        Me.pbe.Name = "pbe"
        Me.pbe.Size = New System.Drawing.Size(454, 23)
        Me.pbe.TabIndex = 13
        '
        'pba
        '
        Me.pba.Location = New System.Drawing.Point(153, 89)
        Me.pba.Name = "pba"
        Me.pba.Size = New System.Drawing.Size(454, 23)
        Me.pba.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 124)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(83, 20)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Embrague"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 92)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(86, 20)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Acelerador"
        '
        'pbft
        '
        Me.pbft.Location = New System.Drawing.Point(153, 57)
        Me.pbft.Name = "pbft"
        Me.pbft.Size = New System.Drawing.Size(454, 23)
        Me.pbft.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(122, 20)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Freno trasero"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.tbbp)
        Me.TabPage2.Controls.Add(Me.tbr)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.CheckBox3)
        Me.TabPage2.Controls.Add(Me.CheckBox2)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.tbbs)
        Me.TabPage2.Controls.Add(Me.CheckBox1)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.tbv)
        Me.TabPage2.Controls.Add(Me.pbwheel)
        Me.TabPage2.Controls.Add(Me.ProgressBar1)
        Me.TabPage2.Controls.Add(Me.tbwv)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.tbw)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(718, 339)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Columna dirección"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'tbbp
        '
        Me.tbbp.Location = New System.Drawing.Point(155, 148)
        Me.tbbp.Maximum = 255
        Me.tbbp.Name = "tbbp"
        Me.tbbp.Size = New System.Drawing.Size(454, 45)
        Me.tbbp.TabIndex = 55
        '
        'tbr
        '
        Me.tbr.Location = New System.Drawing.Point(155, 251)
        Me.tbr.Maximum = 255
        Me.tbr.Name = "tbr"
        Me.tbr.Size = New System.Drawing.Size(454, 45)
        Me.tbr.TabIndex = 51
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 251)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(86, 20)
        Me.Label12.TabIndex = 50
        Me.Label12.Text = "Rugosidad"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 148)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(74, 20)
        Me.Label13.TabIndex = 54
        Me.Label13.Text = "Base Par"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(295, 66)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(111, 17)
        Me.CheckBox3.TabIndex = 49
        Me.CheckBox3.Text = "Bloquear columna"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(180, 66)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(92, 17)
        Me.CheckBox2.TabIndex = 48
        Me.CheckBox2.Text = "Arrancar moto"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 97)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(97, 20)
        Me.Label14.TabIndex = 53
        Me.Label14.Text = "Base Speed"
        '
        'tbbs
        '
        Me.tbbs.Location = New System.Drawing.Point(155, 97)
        Me.tbbs.Maximum = 255
        Me.tbbs.Name = "tbbs"
        Me.tbbs.Size = New System.Drawing.Size(454, 45)
        Me.tbbs.TabIndex = 52
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(148, 17)
        Me.CheckBox1.TabIndex = 47
        Me.CheckBox1.Text = "Activar columna dirección"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 200)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(119, 20)
        Me.Label11.TabIndex = 46
        Me.Label11.Text = "Velocidad moto"
        '
        'tbv
        '
        Me.tbv.Location = New System.Drawing.Point(155, 200)
        Me.tbv.Maximum = 255
        Me.tbv.Name = "tbv"
        Me.tbv.Size = New System.Drawing.Size(454, 45)
        Me.tbv.TabIndex = 45
        '
        'pbwheel
        '
        Me.pbwheel.BackColor = System.Drawing.Color.LimeGreen
        Me.pbwheel.Location = New System.Drawing.Point(155, 24)
        Me.pbwheel.Name = "pbwheel"
        Me.pbwheel.Size = New System.Drawing.Size(454, 23)
        Me.pbwheel.TabIndex = 43
        Me.pbwheel.TabStop = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(155, 24)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(454, 23)
        Me.ProgressBar1.TabIndex = 44
        '
        'tbwv
        '
        Me.tbwv.BackColor = System.Drawing.SystemColors.Info
        Me.tbwv.Location = New System.Drawing.Point(667, 26)
        Me.tbwv.Name = "tbwv"
        Me.tbwv.Size = New System.Drawing.Size(43, 20)
        Me.tbwv.TabIndex = 35
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 27)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(123, 20)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Posición volante"
        '
        'tbw
        '
        Me.tbw.Location = New System.Drawing.Point(616, 26)
        Me.tbw.Name = "tbw"
        Me.tbw.Size = New System.Drawing.Size(43, 20)
        Me.tbw.TabIndex = 34
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.Button2)
        Me.TabPage3.Controls.Add(Me.Button3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(718, 339)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Plataforma movimiento (I)"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rtype)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.rfreq)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.rint)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(6, 210)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(706, 109)
        Me.GroupBox2.TabIndex = 34
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Rumble parameters"
        '
        'rtype
        '
        Me.rtype.Location = New System.Drawing.Point(166, 30)
        Me.rtype.Name = "rtype"
        Me.rtype.Size = New System.Drawing.Size(33, 26)
        Me.rtype.TabIndex = 20
        Me.rtype.Text = "0"
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(541, 25)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(150, 56)
        Me.Button5.TabIndex = 13
        Me.Button5.Text = "UPDATE"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'rfreq
        '
        Me.rfreq.Location = New System.Drawing.Point(466, 30)
        Me.rfreq.Name = "rfreq"
        Me.rfreq.Size = New System.Drawing.Size(33, 26)
        Me.rfreq.TabIndex = 18
        Me.rfreq.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(251, 36)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(117, 16)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "Rumble frequency"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 66)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(106, 16)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "Rumble intensity"
        '
        'rint
        '
        Me.rint.Location = New System.Drawing.Point(166, 60)
        Me.rint.Name = "rint"
        Me.rint.Size = New System.Drawing.Size(33, 26)
        Me.rint.TabIndex = 15
        Me.rint.Text = "0"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(9, 36)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(84, 16)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "Rumble type"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(6, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(215, 80)
        Me.Button1.TabIndex = 30
        Me.Button1.Text = "ENGAGE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lp)
        Me.GroupBox1.Controls.Add(Me.fp)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.bacc)
        Me.GroupBox1.Controls.Add(Me.bspeed)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.mtype)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.opt)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 99)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(706, 109)
        Me.GroupBox1.TabIndex = 33
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Movement parameters"
        '
        'lp
        '
        Me.lp.Location = New System.Drawing.Point(480, 60)
        Me.lp.Name = "lp"
        Me.lp.Size = New System.Drawing.Size(33, 26)
        Me.lp.TabIndex = 21
        Me.lp.Text = "0"
        '
        'fp
        '
        Me.fp.Location = New System.Drawing.Point(435, 60)
        Me.fp.Name = "fp"
        Me.fp.Size = New System.Drawing.Size(33, 26)
        Me.fp.TabIndex = 20
        Me.fp.Text = "0"
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(541, 30)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(150, 56)
        Me.Button4.TabIndex = 13
        Me.Button4.Text = "UPDATE"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'bacc
        '
        Me.bacc.Location = New System.Drawing.Point(480, 30)
        Me.bacc.Name = "bacc"
        Me.bacc.Size = New System.Drawing.Size(33, 26)
        Me.bacc.TabIndex = 19
        Me.bacc.Text = "0"
        '
        'bspeed
        '
        Me.bspeed.Location = New System.Drawing.Point(435, 30)
        Me.bspeed.Name = "bspeed"
        Me.bspeed.Size = New System.Drawing.Size(33, 26)
        Me.bspeed.TabIndex = 18
        Me.bspeed.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(251, 66)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(142, 16)
        Me.Label18.TabIndex = 17
        Me.Label18.Text = "Frontal par / lateral par"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(251, 36)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(170, 16)
        Me.Label19.TabIndex = 16
        Me.Label19.Text = "Base speed // acceleration"
        '
        'mtype
        '
        Me.mtype.Location = New System.Drawing.Point(166, 60)
        Me.mtype.Name = "mtype"
        Me.mtype.Size = New System.Drawing.Size(33, 26)
        Me.mtype.TabIndex = 15
        Me.mtype.Text = "0"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(9, 66)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(77, 16)
        Me.Label20.TabIndex = 14
        Me.Label20.Text = "Motion type"
        '
        'opt
        '
        Me.opt.AutoSize = True
        Me.opt.Location = New System.Drawing.Point(184, 38)
        Me.opt.Name = "opt"
        Me.opt.Size = New System.Drawing.Size(15, 14)
        Me.opt.TabIndex = 13
        Me.opt.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 36)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(141, 16)
        Me.Label21.TabIndex = 11
        Me.Label21.Text = "Optimization for speed"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(242, 13)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(225, 80)
        Me.Button2.TabIndex = 31
        Me.Button2.Text = "PARK"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(486, 13)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(225, 80)
        Me.Button3.TabIndex = 32
        Me.Button3.Text = "SW_INHIBIT"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.pesom)
        Me.TabPage4.Controls.Add(Me.pesor)
        Me.TabPage4.Controls.Add(Me.pesol)
        Me.TabPage4.Controls.Add(Me.ProgressBar3)
        Me.TabPage4.Controls.Add(Me.PictureBox2)
        Me.TabPage4.Controls.Add(Me.ProgressBar2)
        Me.TabPage4.Controls.Add(Me.TextBox4)
        Me.TabPage4.Controls.Add(Me.Label29)
        Me.TabPage4.Controls.Add(Me.CheckBox4)
        Me.TabPage4.Controls.Add(Me.TextBox3)
        Me.TabPage4.Controls.Add(Me.Button10)
        Me.TabPage4.Controls.Add(Me.Button9)
        Me.TabPage4.Controls.Add(Me.Button8)
        Me.TabPage4.Controls.Add(Me.Label28)
        Me.TabPage4.Controls.Add(Me.Label27)
        Me.TabPage4.Controls.Add(Me.TrackBar3)
        Me.TabPage4.Controls.Add(Me.TrackBar2)
        Me.TabPage4.Controls.Add(Me.Label23)
        Me.TabPage4.Controls.Add(Me.tbrescod)
        Me.TabPage4.Controls.Add(Me.Button6)
        Me.TabPage4.Controls.Add(Me.tbcod)
        Me.TabPage4.Controls.Add(Me.Label22)
        Me.TabPage4.Controls.Add(Me.tbpeso)
        Me.TabPage4.Controls.Add(Me.ProgressBar8)
        Me.TabPage4.Controls.Add(Me.eje2par)
        Me.TabPage4.Controls.Add(Me.eje2v)
        Me.TabPage4.Controls.Add(Me.eje2p)
        Me.TabPage4.Controls.Add(Me.ProgressBar7)
        Me.TabPage4.Controls.Add(Me.eje1par)
        Me.TabPage4.Controls.Add(Me.eje1v)
        Me.TabPage4.Controls.Add(Me.eje1p)
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.ProgressBar6)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(718, 339)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Plataforma movimiento (II)"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'pesom
        '
        Me.pesom.BackColor = System.Drawing.Color.DodgerBlue
        Me.pesom.Location = New System.Drawing.Point(162, 169)
        Me.pesom.Name = "pesom"
        Me.pesom.Size = New System.Drawing.Size(454, 10)
        Me.pesom.TabIndex = 98
        Me.pesom.TabStop = False
        '
        'pesor
        '
        Me.pesor.BackColor = System.Drawing.Color.Red
        Me.pesor.Location = New System.Drawing.Point(162, 147)
        Me.pesor.Name = "pesor"
        Me.pesor.Size = New System.Drawing.Size(454, 10)
        Me.pesor.TabIndex = 97
        Me.pesor.TabStop = False
        '
        'pesol
        '
        Me.pesol.BackColor = System.Drawing.Color.LimeGreen
        Me.pesol.Location = New System.Drawing.Point(162, 157)
        Me.pesol.Name = "pesol"
        Me.pesol.Size = New System.Drawing.Size(454, 12)
        Me.pesol.TabIndex = 96
        Me.pesol.TabStop = False
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Location = New System.Drawing.Point(162, 147)
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(454, 32)
        Me.ProgressBar3.TabIndex = 95
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.LimeGreen
        Me.PictureBox2.Location = New System.Drawing.Point(162, 114)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(454, 23)
        Me.PictureBox2.TabIndex = 92
        Me.PictureBox2.TabStop = False
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(162, 114)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(454, 23)
        Me.ProgressBar2.TabIndex = 94
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(635, 117)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(57, 20)
        Me.TextBox4.TabIndex = 93
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(26, 114)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(115, 20)
        Me.Label29.TabIndex = 91
        Me.Label29.Text = "Inclinación Lat."
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(32, 270)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(64, 17)
        Me.CheckBox4.TabIndex = 90
        Me.CheckBox4.Text = "Habilitar"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(635, 243)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(57, 20)
        Me.TextBox3.TabIndex = 89
        Me.TextBox3.Text = "0,2"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(162, 243)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(57, 45)
        Me.Button10.TabIndex = 88
        Me.Button10.Text = "<<"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(559, 243)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(57, 45)
        Me.Button9.TabIndex = 87
        Me.Button9.Text = ">>"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(635, 265)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(57, 23)
        Me.Button8.TabIndex = 86
        Me.Button8.Text = "Reset"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(28, 243)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(117, 20)
        Me.Label28.TabIndex = 85
        Me.Label28.Text = "Aceleración (X)"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(26, 191)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(119, 20)
        Me.Label27.TabIndex = 84
        Me.Label27.Text = "Velocidad moto"
        '
        'TrackBar3
        '
        Me.TrackBar3.Enabled = False
        Me.TrackBar3.Location = New System.Drawing.Point(225, 243)
        Me.TrackBar3.Maximum = 4095
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Size = New System.Drawing.Size(328, 45)
        Me.TrackBar3.TabIndex = 83
        Me.TrackBar3.Value = 2047
        '
        'TrackBar2
        '
        Me.TrackBar2.Location = New System.Drawing.Point(162, 191)
        Me.TrackBar2.Maximum = 255
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(454, 45)
        Me.TrackBar2.TabIndex = 82
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(449, 303)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(114, 20)
        Me.Label23.TabIndex = 80
        Me.Label23.Text = "Valor devuelto:"
        '
        'tbrescod
        '
        Me.tbrescod.Location = New System.Drawing.Point(569, 303)
        Me.tbrescod.Name = "tbrescod"
        Me.tbrescod.Size = New System.Drawing.Size(57, 20)
        Me.tbrescod.TabIndex = 79
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(335, 302)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(94, 23)
        Me.Button6.TabIndex = 78
        Me.Button6.Text = "CONSULTAR"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'tbcod
        '
        Me.tbcod.Location = New System.Drawing.Point(260, 304)
        Me.tbcod.Name = "tbcod"
        Me.tbcod.Size = New System.Drawing.Size(54, 20)
        Me.tbcod.TabIndex = 77
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(124, 303)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(123, 20)
        Me.Label22.TabIndex = 76
        Me.Label22.Text = "Consulta código"
        '
        'tbpeso
        '
        Me.tbpeso.Location = New System.Drawing.Point(635, 154)
        Me.tbpeso.Name = "tbpeso"
        Me.tbpeso.Size = New System.Drawing.Size(57, 20)
        Me.tbpeso.TabIndex = 75
        '
        'ProgressBar8
        '
        Me.ProgressBar8.Location = New System.Drawing.Point(162, 151)
        Me.ProgressBar8.Name = "ProgressBar8"
        Me.ProgressBar8.Size = New System.Drawing.Size(454, 23)
        Me.ProgressBar8.TabIndex = 74
        '
        'eje2par
        '
        Me.eje2par.BackColor = System.Drawing.Color.DodgerBlue
        Me.eje2par.Location = New System.Drawing.Point(162, 85)
        Me.eje2par.Name = "eje2par"
        Me.eje2par.Size = New System.Drawing.Size(454, 10)
        Me.eje2par.TabIndex = 71
        Me.eje2par.TabStop = False
        '
        'eje2v
        '
        Me.eje2v.BackColor = System.Drawing.Color.Red
        Me.eje2v.Location = New System.Drawing.Point(162, 75)
        Me.eje2v.Name = "eje2v"
        Me.eje2v.Size = New System.Drawing.Size(454, 10)
        Me.eje2v.TabIndex = 70
        Me.eje2v.TabStop = False
        '
        'eje2p
        '
        Me.eje2p.BackColor = System.Drawing.Color.LimeGreen
        Me.eje2p.Location = New System.Drawing.Point(162, 63)
        Me.eje2p.Name = "eje2p"
        Me.eje2p.Size = New System.Drawing.Size(454, 12)
        Me.eje2p.TabIndex = 69
        Me.eje2p.TabStop = False
        '
        'ProgressBar7
        '
        Me.ProgressBar7.Location = New System.Drawing.Point(162, 63)
        Me.ProgressBar7.Name = "ProgressBar7"
        Me.ProgressBar7.Size = New System.Drawing.Size(454, 32)
        Me.ProgressBar7.TabIndex = 68
        '
        'eje1par
        '
        Me.eje1par.BackColor = System.Drawing.Color.DodgerBlue
        Me.eje1par.Location = New System.Drawing.Point(162, 41)
        Me.eje1par.Name = "eje1par"
        Me.eje1par.Size = New System.Drawing.Size(454, 10)
        Me.eje1par.TabIndex = 67
        Me.eje1par.TabStop = False
        '
        'eje1v
        '
        Me.eje1v.BackColor = System.Drawing.Color.Red
        Me.eje1v.Location = New System.Drawing.Point(162, 31)
        Me.eje1v.Name = "eje1v"
        Me.eje1v.Size = New System.Drawing.Size(454, 10)
        Me.eje1v.TabIndex = 66
        Me.eje1v.TabStop = False
        '
        'eje1p
        '
        Me.eje1p.BackColor = System.Drawing.Color.LimeGreen
        Me.eje1p.Location = New System.Drawing.Point(162, 19)
        Me.eje1p.Name = "eje1p"
        Me.eje1p.Size = New System.Drawing.Size(454, 12)
        Me.eje1p.TabIndex = 62
        Me.eje1p.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(27, 153)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(101, 20)
        Me.Label24.TabIndex = 50
        Me.Label24.Text = "Peso usuario"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(26, 25)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(79, 20)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "Eje lateral"
        '
        'ProgressBar6
        '
        Me.ProgressBar6.Location = New System.Drawing.Point(162, 19)
        Me.ProgressBar6.Name = "ProgressBar6"
        Me.ProgressBar6.Size = New System.Drawing.Size(454, 32)
        Me.ProgressBar6.TabIndex = 46
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(26, 70)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(81, 20)
        Me.Label26.TabIndex = 47
        Me.Label26.Text = "Eje frontal"
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'Timer2
        '
        Me.Timer2.Interval = 50
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.status, Me.jx, Me.jy, Me.jz})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 518)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(733, 22)
        Me.StatusStrip1.TabIndex = 29
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'status
        '
        Me.status.Name = "status"
        Me.status.Size = New System.Drawing.Size(63, 17)
        Me.status.Text = "MP Status:"
        '
        'jx
        '
        Me.jx.Name = "jx"
        Me.jx.Size = New System.Drawing.Size(43, 17)
        Me.jx.Text = "JOY X: "
        '
        'jy
        '
        Me.jy.Name = "jy"
        Me.jy.Size = New System.Drawing.Size(43, 17)
        Me.jy.Text = "JOY Y: "
        '
        'jz
        '
        Me.jz.Name = "jz"
        Me.jz.Size = New System.Drawing.Size(43, 17)
        Me.jz.Text = "JOY Z: "
        '
        'fMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(733, 540)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "fMain"
        Me.Text = "CALNOTRA"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.ee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.tbbp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbbs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbwheel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.pesom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pesor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pesol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eje2par, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eje2v, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eje2p, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eje1par, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eje1v, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.eje1p, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pbfd As System.Windows.Forms.ProgressBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents pbc As System.Windows.Forms.ProgressBar
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents pbe As System.Windows.Forms.ProgressBar
    Friend WithEvents pba As System.Windows.Forms.ProgressBar
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents pbft As System.Windows.Forms.ProgressBar
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents tbcv As System.Windows.Forms.TextBox
    Friend WithEvents tbev As System.Windows.Forms.TextBox
    Friend WithEvents tbav As System.Windows.Forms.TextBox
    Friend WithEvents tbftv As System.Windows.Forms.TextBox
    Friend WithEvents tbfdv As System.Windows.Forms.TextBox
    Friend WithEvents tbc As System.Windows.Forms.TextBox
    Friend WithEvents tbe As System.Windows.Forms.TextBox
    Friend WithEvents tba As System.Windows.Forms.TextBox
    Friend WithEvents tbft As System.Windows.Forms.TextBox
    Friend WithEvents tbfd As System.Windows.Forms.TextBox
    Friend WithEvents ee As System.Windows.Forms.PictureBox
    Friend WithEvents c As System.Windows.Forms.PictureBox
    Friend WithEvents b As System.Windows.Forms.PictureBox
    Friend WithEvents a As System.Windows.Forms.PictureBox
    Friend WithEvents d As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tbv As System.Windows.Forms.TrackBar
    Friend WithEvents pbwheel As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents tbwv As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tbw As System.Windows.Forms.TextBox
    Friend WithEvents tbr As System.Windows.Forms.TrackBar
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents tbbp As System.Windows.Forms.TrackBar
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tbbs As System.Windows.Forms.TrackBar
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents status As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents jx As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents jy As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents jz As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rtype As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents rfreq As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents rint As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents bacc As System.Windows.Forms.TextBox
    Friend WithEvents bspeed As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents mtype As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents opt As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents lp As System.Windows.Forms.TextBox
    Friend WithEvents fp As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents eje1par As System.Windows.Forms.PictureBox
    Friend WithEvents eje1v As System.Windows.Forms.PictureBox
    Friend WithEvents eje1p As System.Windows.Forms.PictureBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar6 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents tbrescod As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents tbcod As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents tbpeso As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar8 As System.Windows.Forms.ProgressBar
    Friend WithEvents eje2par As System.Windows.Forms.PictureBox
    Friend WithEvents eje2v As System.Windows.Forms.PictureBox
    Friend WithEvents eje2p As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar7 As System.Windows.Forms.ProgressBar
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents intizq As System.Windows.Forms.CheckBox
    Friend WithEvents intder As System.Windows.Forms.CheckBox
    Friend WithEvents claxon As System.Windows.Forms.CheckBox
    Friend WithEvents luzcarr As System.Windows.Forms.CheckBox
    Friend WithEvents luzcrc As System.Windows.Forms.CheckBox
    Friend WithEvents luzpos As System.Windows.Forms.CheckBox
    Friend WithEvents key2 As System.Windows.Forms.CheckBox
    Friend WithEvents key1 As System.Windows.Forms.CheckBox
    Friend WithEvents ingn As System.Windows.Forms.CheckBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents pesom As System.Windows.Forms.PictureBox
    Friend WithEvents pesor As System.Windows.Forms.PictureBox
    Friend WithEvents pesol As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar3 As System.Windows.Forms.ProgressBar

End Class
