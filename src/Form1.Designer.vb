<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Cb_Def_unit = New System.Windows.Forms.ComboBox()
        Me.PB_Lb = New System.Windows.Forms.PictureBox()
        Me.T_ID = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.T_alpha_c = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.T_Fysc = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.T_Aep = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.T_Ae_2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.T_Ae_1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.T_Delta_2 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.T_Delta_1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.label5 = New System.Windows.Forms.Label()
        Me.T_Lb = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_Elasticidad = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Longitud = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.T_Altura = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Beta_omega = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Beta = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.PB_Ac = New System.Windows.Forms.PictureBox()
        Me.PB_Lc = New System.Windows.Forms.PictureBox()
        Me.PB_Gamma_2 = New System.Windows.Forms.PictureBox()
        Me.PB_Gamma_1 = New System.Windows.Forms.PictureBox()
        Me.PB_Gamma_P = New System.Windows.Forms.PictureBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.T_Kc = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.T_Relacion = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.T_Delta_bwp = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.T_Def_nodo_nodo = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.T_Ac = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.T_Ac_min = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.T_alpha_min = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.T_Long_Total = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.T_Sum_Gamma = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.T_gammac = New System.Windows.Forms.TextBox()
        Me.T_gamma_C = New System.Windows.Forms.Label()
        Me.T_Lc = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.T_Lwp = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.T_Delta_ep = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.T_db = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.T_Theta = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.T_Py = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.T_alpha_2 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.T_alpha_1 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.T_gamma_P = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.T_Lp = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.T_Le2 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.T_Le1 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CB_PDF = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.T_Kf = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.T_Relacion_2 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.T_KBwp = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.T_Kb = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CB_Riostras_ID = New System.Windows.Forms.ComboBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.CB_Graphics = New System.Windows.Forms.Button()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TB_Project_name = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TB_Responsable = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.T_KBp_C = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.T_KBp_T = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PB_Lb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PB_Ac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Lc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Gamma_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Gamma_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Gamma_P, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Cb_Def_unit)
        Me.GroupBox1.Controls.Add(Me.PB_Lb)
        Me.GroupBox1.Controls.Add(Me.T_ID)
        Me.GroupBox1.Controls.Add(Me.Label69)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.Label53)
        Me.GroupBox1.Controls.Add(Me.T_alpha_c)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.T_Fysc)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.T_Aep)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.T_Ae_2)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.T_Ae_1)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.T_Delta_2)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.T_Delta_1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.label5)
        Me.GroupBox1.Controls.Add(Me.T_Lb)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.T_Elasticidad)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.T_Longitud)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.T_Altura)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 29)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(192, 417)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "BRB-Parameters"
        '
        'Cb_Def_unit
        '
        Me.Cb_Def_unit.FormattingEnabled = True
        Me.Cb_Def_unit.Items.AddRange(New Object() {"0.00750", "0.00800", "0.00850", "0.00900", "0.00950", "0.01000", "0.01050", "0.01100", "0.01150", "0.01200", "0.01250", "0.01300", "0.01350", "0.01400", "0.01450", "0.01500", "0.01550", "0.01600", "0.01650", "0.01700", "0.01750", "0.01800", "0.01850", "0.01900", "0.01950", "0.02000", "0.02050", "0.02100", "0.02150", "0.02200", "0.02250", "0.02300", "0.02350", "0.02400", "0.02450", "0.02500", "0.02550", "0.02600", "0.02650", "0.02700", "0.02750", "0.02800", "0.02850", "0.02900", "0.02950", "0.03000"})
        Me.Cb_Def_unit.Location = New System.Drawing.Point(50, 178)
        Me.Cb_Def_unit.Name = "Cb_Def_unit"
        Me.Cb_Def_unit.Size = New System.Drawing.Size(76, 23)
        Me.Cb_Def_unit.TabIndex = 4
        '
        'PB_Lb
        '
        Me.PB_Lb.BackColor = System.Drawing.Color.Transparent
        Me.PB_Lb.Image = Global.LorvaNor.My.Resources.Resources.wrong
        Me.PB_Lb.Location = New System.Drawing.Point(145, 151)
        Me.PB_Lb.Name = "PB_Lb"
        Me.PB_Lb.Size = New System.Drawing.Size(19, 23)
        Me.PB_Lb.TabIndex = 36
        Me.PB_Lb.TabStop = False
        Me.PB_Lb.Visible = False
        '
        'T_ID
        '
        Me.T_ID.Location = New System.Drawing.Point(50, 35)
        Me.T_ID.Name = "T_ID"
        Me.T_ID.Size = New System.Drawing.Size(54, 23)
        Me.T_ID.TabIndex = 0
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(11, 38)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(22, 15)
        Me.Label69.TabIndex = 35
        Me.Label69.Text = "ID:"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(110, 357)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(31, 15)
        Me.Label43.TabIndex = 33
        Me.Label43.Text = "MPa"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(110, 328)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(33, 15)
        Me.Label44.TabIndex = 32
        Me.Label44.Text = "mm²"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(110, 299)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(33, 15)
        Me.Label45.TabIndex = 31
        Me.Label45.Text = "mm²"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(110, 270)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(33, 15)
        Me.Label46.TabIndex = 30
        Me.Label46.Text = "mm²"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(110, 154)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(29, 15)
        Me.Label50.TabIndex = 26
        Me.Label50.Text = "mm"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(110, 125)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(31, 15)
        Me.Label51.TabIndex = 25
        Me.Label51.Text = "MPa"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(110, 96)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(29, 15)
        Me.Label52.TabIndex = 24
        Me.Label52.Text = "mm"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(110, 67)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(29, 15)
        Me.Label53.TabIndex = 23
        Me.Label53.Text = "mm"
        '
        'T_alpha_c
        '
        Me.T_alpha_c.Location = New System.Drawing.Point(50, 383)
        Me.T_alpha_c.Name = "T_alpha_c"
        Me.T_alpha_c.Size = New System.Drawing.Size(54, 23)
        Me.T_alpha_c.TabIndex = 11
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(11, 386)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 15)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "αc:"
        '
        'T_Fysc
        '
        Me.T_Fysc.Location = New System.Drawing.Point(50, 354)
        Me.T_Fysc.Name = "T_Fysc"
        Me.T_Fysc.Size = New System.Drawing.Size(54, 23)
        Me.T_Fysc.TabIndex = 10
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(11, 357)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(33, 15)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Fysc:"
        '
        'T_Aep
        '
        Me.T_Aep.Location = New System.Drawing.Point(50, 325)
        Me.T_Aep.Name = "T_Aep"
        Me.T_Aep.Size = New System.Drawing.Size(54, 23)
        Me.T_Aep.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(11, 328)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 15)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Ap:"
        '
        'T_Ae_2
        '
        Me.T_Ae_2.Location = New System.Drawing.Point(50, 296)
        Me.T_Ae_2.Name = "T_Ae_2"
        Me.T_Ae_2.Size = New System.Drawing.Size(54, 23)
        Me.T_Ae_2.TabIndex = 8
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(11, 299)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 15)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Ae2:"
        '
        'T_Ae_1
        '
        Me.T_Ae_1.Location = New System.Drawing.Point(50, 267)
        Me.T_Ae_1.Name = "T_Ae_1"
        Me.T_Ae_1.Size = New System.Drawing.Size(54, 23)
        Me.T_Ae_1.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(11, 270)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 15)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Ae1:"
        '
        'T_Delta_2
        '
        Me.T_Delta_2.Location = New System.Drawing.Point(50, 238)
        Me.T_Delta_2.Name = "T_Delta_2"
        Me.T_Delta_2.Size = New System.Drawing.Size(54, 23)
        Me.T_Delta_2.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(11, 241)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 15)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "λ2:"
        '
        'T_Delta_1
        '
        Me.T_Delta_1.Location = New System.Drawing.Point(50, 209)
        Me.T_Delta_1.Name = "T_Delta_1"
        Me.T_Delta_1.Size = New System.Drawing.Size(54, 23)
        Me.T_Delta_1.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 212)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 15)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "λ1:"
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Location = New System.Drawing.Point(11, 183)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(24, 15)
        Me.label5.TabIndex = 8
        Me.label5.Text = "Ɛp:"
        '
        'T_Lb
        '
        Me.T_Lb.Location = New System.Drawing.Point(50, 151)
        Me.T_Lb.Name = "T_Lb"
        Me.T_Lb.Size = New System.Drawing.Size(54, 23)
        Me.T_Lb.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(11, 154)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 15)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Lb:"
        '
        'T_Elasticidad
        '
        Me.T_Elasticidad.Location = New System.Drawing.Point(50, 122)
        Me.T_Elasticidad.Name = "T_Elasticidad"
        Me.T_Elasticidad.Size = New System.Drawing.Size(54, 23)
        Me.T_Elasticidad.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(11, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "E:"
        '
        'T_Longitud
        '
        Me.T_Longitud.Location = New System.Drawing.Point(50, 93)
        Me.T_Longitud.Name = "T_Longitud"
        Me.T_Longitud.Size = New System.Drawing.Size(54, 23)
        Me.T_Longitud.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "L:"
        '
        'T_Altura
        '
        Me.T_Altura.Location = New System.Drawing.Point(50, 64)
        Me.T_Altura.Name = "T_Altura"
        Me.T_Altura.Size = New System.Drawing.Size(54, 23)
        Me.T_Altura.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 67)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "H:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Beta_omega)
        Me.GroupBox3.Controls.Add(Me.Label67)
        Me.GroupBox3.Controls.Add(Me.Beta)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.PB_Ac)
        Me.GroupBox3.Controls.Add(Me.PB_Lc)
        Me.GroupBox3.Controls.Add(Me.PB_Gamma_2)
        Me.GroupBox3.Controls.Add(Me.PB_Gamma_1)
        Me.GroupBox3.Controls.Add(Me.PB_Gamma_P)
        Me.GroupBox3.Controls.Add(Me.Label56)
        Me.GroupBox3.Controls.Add(Me.Label58)
        Me.GroupBox3.Controls.Add(Me.Label62)
        Me.GroupBox3.Controls.Add(Me.Label63)
        Me.GroupBox3.Controls.Add(Me.Label64)
        Me.GroupBox3.Controls.Add(Me.Label66)
        Me.GroupBox3.Controls.Add(Me.Label42)
        Me.GroupBox3.Controls.Add(Me.Label47)
        Me.GroupBox3.Controls.Add(Me.Label48)
        Me.GroupBox3.Controls.Add(Me.Label49)
        Me.GroupBox3.Controls.Add(Me.Label54)
        Me.GroupBox3.Controls.Add(Me.Label55)
        Me.GroupBox3.Controls.Add(Me.Label59)
        Me.GroupBox3.Controls.Add(Me.Label60)
        Me.GroupBox3.Controls.Add(Me.Label61)
        Me.GroupBox3.Controls.Add(Me.T_Kc)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.T_Relacion)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.T_Delta_bwp)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.T_Def_nodo_nodo)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.T_Ac)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.T_Ac_min)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.T_alpha_min)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.T_Long_Total)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.T_Sum_Gamma)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.T_gammac)
        Me.GroupBox3.Controls.Add(Me.T_gamma_C)
        Me.GroupBox3.Controls.Add(Me.T_Lc)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.T_Lwp)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.T_Delta_ep)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.T_db)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.T_Theta)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.T_Py)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.T_alpha_2)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.T_alpha_1)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.T_gamma_P)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.T_Lp)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.T_Le2)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.T_Le1)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(207, 29)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(534, 417)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "BRB-Properties"
        '
        'Beta_omega
        '
        Me.Beta_omega.Enabled = False
        Me.Beta_omega.Location = New System.Drawing.Point(305, 325)
        Me.Beta_omega.Name = "Beta_omega"
        Me.Beta_omega.Size = New System.Drawing.Size(92, 23)
        Me.Beta_omega.TabIndex = 78
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(237, 328)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(20, 15)
        Me.Label67.TabIndex = 79
        Me.Label67.Text = "ω:"
        '
        'Beta
        '
        Me.Beta.Enabled = False
        Me.Beta.Location = New System.Drawing.Point(305, 296)
        Me.Beta.Name = "Beta"
        Me.Beta.Size = New System.Drawing.Size(92, 23)
        Me.Beta.TabIndex = 76
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(237, 299)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(27, 15)
        Me.Label39.TabIndex = 77
        Me.Label39.Text = "ßω:"
        '
        'PB_Ac
        '
        Me.PB_Ac.BackColor = System.Drawing.Color.Transparent
        Me.PB_Ac.Image = CType(resources.GetObject("PB_Ac.Image"), System.Drawing.Image)
        Me.PB_Ac.Location = New System.Drawing.Point(442, 151)
        Me.PB_Ac.Name = "PB_Ac"
        Me.PB_Ac.Size = New System.Drawing.Size(19, 23)
        Me.PB_Ac.TabIndex = 75
        Me.PB_Ac.TabStop = False
        Me.PB_Ac.Visible = False
        '
        'PB_Lc
        '
        Me.PB_Lc.BackColor = System.Drawing.Color.Transparent
        Me.PB_Lc.Image = CType(resources.GetObject("PB_Lc.Image"), System.Drawing.Image)
        Me.PB_Lc.Location = New System.Drawing.Point(201, 354)
        Me.PB_Lc.Name = "PB_Lc"
        Me.PB_Lc.Size = New System.Drawing.Size(19, 23)
        Me.PB_Lc.TabIndex = 73
        Me.PB_Lc.TabStop = False
        Me.PB_Lc.Visible = False
        '
        'PB_Gamma_2
        '
        Me.PB_Gamma_2.BackColor = System.Drawing.Color.Transparent
        Me.PB_Gamma_2.Image = CType(resources.GetObject("PB_Gamma_2.Image"), System.Drawing.Image)
        Me.PB_Gamma_2.Location = New System.Drawing.Point(201, 180)
        Me.PB_Gamma_2.Name = "PB_Gamma_2"
        Me.PB_Gamma_2.Size = New System.Drawing.Size(19, 23)
        Me.PB_Gamma_2.TabIndex = 72
        Me.PB_Gamma_2.TabStop = False
        Me.PB_Gamma_2.Visible = False
        '
        'PB_Gamma_1
        '
        Me.PB_Gamma_1.BackColor = System.Drawing.Color.Transparent
        Me.PB_Gamma_1.Image = CType(resources.GetObject("PB_Gamma_1.Image"), System.Drawing.Image)
        Me.PB_Gamma_1.Location = New System.Drawing.Point(201, 151)
        Me.PB_Gamma_1.Name = "PB_Gamma_1"
        Me.PB_Gamma_1.Size = New System.Drawing.Size(19, 23)
        Me.PB_Gamma_1.TabIndex = 71
        Me.PB_Gamma_1.TabStop = False
        Me.PB_Gamma_1.Visible = False
        '
        'PB_Gamma_P
        '
        Me.PB_Gamma_P.BackColor = System.Drawing.Color.Transparent
        Me.PB_Gamma_P.Image = CType(resources.GetObject("PB_Gamma_P.Image"), System.Drawing.Image)
        Me.PB_Gamma_P.Location = New System.Drawing.Point(201, 122)
        Me.PB_Gamma_P.Name = "PB_Gamma_P"
        Me.PB_Gamma_P.Size = New System.Drawing.Size(19, 23)
        Me.PB_Gamma_P.TabIndex = 37
        Me.PB_Gamma_P.TabStop = False
        Me.PB_Gamma_P.Visible = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(403, 273)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(50, 15)
        Me.Label56.TabIndex = 70
        Me.Label56.Text = "kN/mm"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(403, 215)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(29, 15)
        Me.Label58.TabIndex = 68
        Me.Label58.Text = "mm"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(403, 186)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(29, 15)
        Me.Label62.TabIndex = 67
        Me.Label62.Text = "mm"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(403, 157)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(33, 15)
        Me.Label63.TabIndex = 66
        Me.Label63.Text = "mm²"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(403, 128)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(33, 15)
        Me.Label64.TabIndex = 65
        Me.Label64.Text = "mm²"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(403, 67)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(29, 15)
        Me.Label66.TabIndex = 63
        Me.Label66.Text = "mm"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(165, 357)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(29, 15)
        Me.Label42.TabIndex = 60
        Me.Label42.Text = "mm"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(163, 328)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(29, 15)
        Me.Label47.TabIndex = 59
        Me.Label47.Text = "mm"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(163, 299)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(29, 15)
        Me.Label48.TabIndex = 58
        Me.Label48.Text = "mm"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(163, 270)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(29, 15)
        Me.Label49.TabIndex = 57
        Me.Label49.Text = "mm"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(165, 241)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(11, 15)
        Me.Label54.TabIndex = 56
        Me.Label54.Text = "°"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(163, 212)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(22, 15)
        Me.Label55.TabIndex = 55
        Me.Label55.Text = "kN"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(163, 96)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(29, 15)
        Me.Label59.TabIndex = 51
        Me.Label59.Text = "mm"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(163, 67)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(29, 15)
        Me.Label60.TabIndex = 50
        Me.Label60.Text = "mm"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(163, 38)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(29, 15)
        Me.Label61.TabIndex = 49
        Me.Label61.Text = "mm"
        '
        'T_Kc
        '
        Me.T_Kc.Enabled = False
        Me.T_Kc.Location = New System.Drawing.Point(305, 270)
        Me.T_Kc.Name = "T_Kc"
        Me.T_Kc.Size = New System.Drawing.Size(92, 23)
        Me.T_Kc.TabIndex = 47
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(237, 273)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 15)
        Me.Label22.TabIndex = 48
        Me.Label22.Text = "Kc:"
        '
        'T_Relacion
        '
        Me.T_Relacion.Enabled = False
        Me.T_Relacion.Location = New System.Drawing.Point(305, 241)
        Me.T_Relacion.Name = "T_Relacion"
        Me.T_Relacion.Size = New System.Drawing.Size(92, 23)
        Me.T_Relacion.TabIndex = 45
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(237, 244)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(62, 15)
        Me.Label35.TabIndex = 46
        Me.Label35.Text = "δBwp/δB:"
        '
        'T_Delta_bwp
        '
        Me.T_Delta_bwp.Enabled = False
        Me.T_Delta_bwp.Location = New System.Drawing.Point(305, 212)
        Me.T_Delta_bwp.Name = "T_Delta_bwp"
        Me.T_Delta_bwp.Size = New System.Drawing.Size(92, 23)
        Me.T_Delta_bwp.TabIndex = 43
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(237, 215)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(43, 15)
        Me.Label34.TabIndex = 44
        Me.Label34.Text = "ΔBwp:"
        '
        'T_Def_nodo_nodo
        '
        Me.T_Def_nodo_nodo.Enabled = False
        Me.T_Def_nodo_nodo.Location = New System.Drawing.Point(305, 183)
        Me.T_Def_nodo_nodo.Name = "T_Def_nodo_nodo"
        Me.T_Def_nodo_nodo.Size = New System.Drawing.Size(92, 23)
        Me.T_Def_nodo_nodo.TabIndex = 41
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(237, 186)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(42, 15)
        Me.Label33.TabIndex = 42
        Me.Label33.Text = "δBwp:"
        '
        'T_Ac
        '
        Me.T_Ac.Enabled = False
        Me.T_Ac.Location = New System.Drawing.Point(305, 154)
        Me.T_Ac.Name = "T_Ac"
        Me.T_Ac.Size = New System.Drawing.Size(92, 23)
        Me.T_Ac.TabIndex = 39
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(237, 157)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(27, 15)
        Me.Label32.TabIndex = 40
        Me.Label32.Text = "Ac :"
        '
        'T_Ac_min
        '
        Me.T_Ac_min.Enabled = False
        Me.T_Ac_min.Location = New System.Drawing.Point(305, 125)
        Me.T_Ac_min.Name = "T_Ac_min"
        Me.T_Ac_min.Size = New System.Drawing.Size(92, 23)
        Me.T_Ac_min.TabIndex = 37
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(237, 128)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(45, 15)
        Me.Label31.TabIndex = 38
        Me.Label31.Text = "Acmin:"
        '
        'T_alpha_min
        '
        Me.T_alpha_min.Enabled = False
        Me.T_alpha_min.Location = New System.Drawing.Point(305, 96)
        Me.T_alpha_min.Name = "T_alpha_min"
        Me.T_alpha_min.Size = New System.Drawing.Size(92, 23)
        Me.T_alpha_min.TabIndex = 35
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(237, 99)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(45, 15)
        Me.Label30.TabIndex = 36
        Me.Label30.Text = "αcmin:"
        '
        'T_Long_Total
        '
        Me.T_Long_Total.Enabled = False
        Me.T_Long_Total.Location = New System.Drawing.Point(305, 64)
        Me.T_Long_Total.Name = "T_Long_Total"
        Me.T_Long_Total.Size = New System.Drawing.Size(92, 23)
        Me.T_Long_Total.TabIndex = 33
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(237, 67)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(43, 15)
        Me.Label28.TabIndex = 34
        Me.Label28.Text = "Ltotal:"
        '
        'T_Sum_Gamma
        '
        Me.T_Sum_Gamma.Enabled = False
        Me.T_Sum_Gamma.Location = New System.Drawing.Point(305, 35)
        Me.T_Sum_Gamma.Name = "T_Sum_Gamma"
        Me.T_Sum_Gamma.Size = New System.Drawing.Size(92, 23)
        Me.T_Sum_Gamma.TabIndex = 31
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(237, 38)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 15)
        Me.Label25.TabIndex = 32
        Me.Label25.Text = "Σλ:"
        '
        'T_gammac
        '
        Me.T_gammac.Enabled = False
        Me.T_gammac.Location = New System.Drawing.Point(60, 383)
        Me.T_gammac.Name = "T_gammac"
        Me.T_gammac.Size = New System.Drawing.Size(92, 23)
        Me.T_gammac.TabIndex = 25
        '
        'T_gamma_C
        '
        Me.T_gamma_C.AutoSize = True
        Me.T_gamma_C.Location = New System.Drawing.Point(11, 383)
        Me.T_gamma_C.Name = "T_gamma_C"
        Me.T_gamma_C.Size = New System.Drawing.Size(22, 15)
        Me.T_gamma_C.TabIndex = 26
        Me.T_gamma_C.Text = "λc:"
        '
        'T_Lc
        '
        Me.T_Lc.Enabled = False
        Me.T_Lc.Location = New System.Drawing.Point(60, 354)
        Me.T_Lc.Name = "T_Lc"
        Me.T_Lc.Size = New System.Drawing.Size(92, 23)
        Me.T_Lc.TabIndex = 23
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(13, 357)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(22, 15)
        Me.Label29.TabIndex = 24
        Me.Label29.Text = "Lc:"
        '
        'T_Lwp
        '
        Me.T_Lwp.Enabled = False
        Me.T_Lwp.Location = New System.Drawing.Point(60, 325)
        Me.T_Lwp.Name = "T_Lwp"
        Me.T_Lwp.Size = New System.Drawing.Size(92, 23)
        Me.T_Lwp.TabIndex = 21
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(11, 328)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(34, 15)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "Lwp:"
        '
        'T_Delta_ep
        '
        Me.T_Delta_ep.Enabled = False
        Me.T_Delta_ep.Location = New System.Drawing.Point(60, 296)
        Me.T_Delta_ep.Name = "T_Delta_ep"
        Me.T_Delta_ep.Size = New System.Drawing.Size(92, 23)
        Me.T_Delta_ep.TabIndex = 19
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(11, 299)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(44, 15)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "ΔB-ep:"
        '
        'T_db
        '
        Me.T_db.Enabled = False
        Me.T_db.Location = New System.Drawing.Point(60, 267)
        Me.T_db.Name = "T_db"
        Me.T_db.Size = New System.Drawing.Size(92, 23)
        Me.T_db.TabIndex = 17
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(11, 270)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(43, 15)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "δB-ep:"
        '
        'T_Theta
        '
        Me.T_Theta.Enabled = False
        Me.T_Theta.Location = New System.Drawing.Point(60, 238)
        Me.T_Theta.Name = "T_Theta"
        Me.T_Theta.Size = New System.Drawing.Size(92, 23)
        Me.T_Theta.TabIndex = 15
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(11, 241)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(18, 15)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "θ:"
        '
        'T_Py
        '
        Me.T_Py.Enabled = False
        Me.T_Py.Location = New System.Drawing.Point(60, 209)
        Me.T_Py.Name = "T_Py"
        Me.T_Py.Size = New System.Drawing.Size(92, 23)
        Me.T_Py.TabIndex = 13
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(11, 212)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 15)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "Py:"
        '
        'T_alpha_2
        '
        Me.T_alpha_2.Enabled = False
        Me.T_alpha_2.Location = New System.Drawing.Point(60, 180)
        Me.T_alpha_2.Name = "T_alpha_2"
        Me.T_alpha_2.Size = New System.Drawing.Size(92, 23)
        Me.T_alpha_2.TabIndex = 11
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(11, 183)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(26, 15)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "α2:"
        '
        'T_alpha_1
        '
        Me.T_alpha_1.Enabled = False
        Me.T_alpha_1.Location = New System.Drawing.Point(60, 151)
        Me.T_alpha_1.Name = "T_alpha_1"
        Me.T_alpha_1.Size = New System.Drawing.Size(92, 23)
        Me.T_alpha_1.TabIndex = 9
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(11, 154)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(26, 15)
        Me.Label19.TabIndex = 10
        Me.Label19.Text = "α1:"
        '
        'T_gamma_P
        '
        Me.T_gamma_P.Enabled = False
        Me.T_gamma_P.Location = New System.Drawing.Point(60, 122)
        Me.T_gamma_P.Name = "T_gamma_P"
        Me.T_gamma_P.Size = New System.Drawing.Size(92, 23)
        Me.T_gamma_P.TabIndex = 7
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(11, 125)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 15)
        Me.Label20.TabIndex = 8
        Me.Label20.Text = "λp:"
        '
        'T_Lp
        '
        Me.T_Lp.Enabled = False
        Me.T_Lp.Location = New System.Drawing.Point(60, 93)
        Me.T_Lp.Name = "T_Lp"
        Me.T_Lp.Size = New System.Drawing.Size(92, 23)
        Me.T_Lp.TabIndex = 5
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(11, 96)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 15)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Lp:"
        '
        'T_Le2
        '
        Me.T_Le2.Enabled = False
        Me.T_Le2.Location = New System.Drawing.Point(60, 64)
        Me.T_Le2.Name = "T_Le2"
        Me.T_Le2.Size = New System.Drawing.Size(92, 23)
        Me.T_Le2.TabIndex = 1
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(11, 67)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(31, 15)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Le2:"
        '
        'T_Le1
        '
        Me.T_Le1.Enabled = False
        Me.T_Le1.Location = New System.Drawing.Point(60, 35)
        Me.T_Le1.Name = "T_Le1"
        Me.T_Le1.Size = New System.Drawing.Size(92, 23)
        Me.T_Le1.TabIndex = 0
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(11, 38)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(31, 15)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Le1:"
        '
        'CB_PDF
        '
        Me.CB_PDF.Enabled = False
        Me.CB_PDF.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_PDF.Location = New System.Drawing.Point(447, 596)
        Me.CB_PDF.Name = "CB_PDF"
        Me.CB_PDF.Size = New System.Drawing.Size(105, 45)
        Me.CB_PDF.TabIndex = 76
        Me.CB_PDF.Text = "Print Report"
        Me.CB_PDF.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(7, 596)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 45)
        Me.Button1.TabIndex = 60
        Me.Button1.Text = "Calculate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label65)
        Me.GroupBox4.Controls.Add(Me.Label57)
        Me.GroupBox4.Controls.Add(Me.T_Kf)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.T_Relacion_2)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.T_KBwp)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.T_Kb)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 9.5!, System.Drawing.FontStyle.Bold)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 452)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(733, 66)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Theorical Total Elastic Stiffness"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(347, 28)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(50, 15)
        Me.Label65.TabIndex = 72
        Me.Label65.Text = "kN/mm"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(148, 28)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(50, 15)
        Me.Label57.TabIndex = 71
        Me.Label57.Text = "kN/mm"
        '
        'T_Kf
        '
        Me.T_Kf.Enabled = False
        Me.T_Kf.Location = New System.Drawing.Point(562, 25)
        Me.T_Kf.Name = "T_Kf"
        Me.T_Kf.Size = New System.Drawing.Size(76, 23)
        Me.T_Kf.TabIndex = 51
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(532, 28)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(24, 15)
        Me.Label37.TabIndex = 56
        Me.Label37.Text = "KF:"
        '
        'T_Relacion_2
        '
        Me.T_Relacion_2.Enabled = False
        Me.T_Relacion_2.Location = New System.Drawing.Point(465, 25)
        Me.T_Relacion_2.Name = "T_Relacion_2"
        Me.T_Relacion_2.Size = New System.Drawing.Size(61, 23)
        Me.T_Relacion_2.TabIndex = 50
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(397, 28)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(62, 15)
        Me.Label36.TabIndex = 54
        Me.Label36.Text = "KBwp/KB:"
        '
        'T_KBwp
        '
        Me.T_KBwp.Enabled = False
        Me.T_KBwp.Location = New System.Drawing.Point(253, 25)
        Me.T_KBwp.Name = "T_KBwp"
        Me.T_KBwp.Size = New System.Drawing.Size(92, 23)
        Me.T_KBwp.TabIndex = 49
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(210, 28)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(42, 15)
        Me.Label27.TabIndex = 52
        Me.Label27.Text = "KBwp:"
        '
        'T_Kb
        '
        Me.T_Kb.Enabled = False
        Me.T_Kb.Location = New System.Drawing.Point(50, 25)
        Me.T_Kb.Name = "T_Kb"
        Me.T_Kb.Size = New System.Drawing.Size(92, 23)
        Me.T_Kb.TabIndex = 48
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(11, 28)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(25, 15)
        Me.Label26.TabIndex = 50
        Me.Label26.Text = "KB:"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.PictureBox2)
        Me.GroupBox6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(747, 407)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(314, 234)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "BRB-Zones"
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Image = Global.LorvaNor.My.Resources.Resources.Riostra7
        Me.PictureBox2.Location = New System.Drawing.Point(3, 19)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(308, 212)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(747, 112)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(317, 289)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "BRB-Installation"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = Global.LorvaNor.My.Resources.Resources.Riostra6
        Me.PictureBox1.Location = New System.Drawing.Point(3, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(311, 267)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'CB_Riostras_ID
        '
        Me.CB_Riostras_ID.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Riostras_ID.FormattingEnabled = True
        Me.CB_Riostras_ID.Location = New System.Drawing.Point(74, 5)
        Me.CB_Riostras_ID.Name = "CB_Riostras_ID"
        Me.CB_Riostras_ID.Size = New System.Drawing.Size(126, 23)
        Me.CB_Riostras_ID.TabIndex = 0
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(5, 7)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(55, 15)
        Me.Label70.TabIndex = 36
        Me.Label70.Text = "Brace ID:"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(117, 596)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(105, 45)
        Me.Button2.TabIndex = 61
        Me.Button2.Text = "Save"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(228, 596)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(105, 45)
        Me.Button3.TabIndex = 62
        Me.Button3.Text = "Open"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'CB_Graphics
        '
        Me.CB_Graphics.Enabled = False
        Me.CB_Graphics.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Graphics.Location = New System.Drawing.Point(339, 596)
        Me.CB_Graphics.Name = "CB_Graphics"
        Me.CB_Graphics.Size = New System.Drawing.Size(105, 45)
        Me.CB_Graphics.TabIndex = 63
        Me.CB_Graphics.Text = "Graphics"
        Me.CB_Graphics.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(218, 7)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(84, 15)
        Me.Label71.TabIndex = 63
        Me.Label71.Text = "Project name:"
        '
        'TB_Project_name
        '
        Me.TB_Project_name.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Project_name.Location = New System.Drawing.Point(299, 7)
        Me.TB_Project_name.Name = "TB_Project_name"
        Me.TB_Project_name.Size = New System.Drawing.Size(128, 23)
        Me.TB_Project_name.TabIndex = 1
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(444, 7)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(78, 15)
        Me.Label72.TabIndex = 77
        Me.Label72.Text = "Prepared by:"
        '
        'TB_Responsable
        '
        Me.TB_Responsable.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Responsable.Location = New System.Drawing.Point(528, 7)
        Me.TB_Responsable.Name = "TB_Responsable"
        Me.TB_Responsable.Size = New System.Drawing.Size(213, 23)
        Me.TB_Responsable.TabIndex = 2
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.Label68)
        Me.GroupBox5.Controls.Add(Me.T_KBp_C)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Controls.Add(Me.T_KBp_T)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Font = New System.Drawing.Font("Calibri", 9.5!, System.Drawing.FontStyle.Bold)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 524)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(733, 66)
        Me.GroupBox5.TabIndex = 78
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Post-elastic Stiffness"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(148, 28)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(50, 15)
        Me.Label38.TabIndex = 75
        Me.Label38.Text = "kN/mm"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(347, 29)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(50, 15)
        Me.Label68.TabIndex = 74
        Me.Label68.Text = "kN/mm"
        '
        'T_KBp_C
        '
        Me.T_KBp_C.Enabled = False
        Me.T_KBp_C.Location = New System.Drawing.Point(253, 26)
        Me.T_KBp_C.Name = "T_KBp_C"
        Me.T_KBp_C.Size = New System.Drawing.Size(92, 23)
        Me.T_KBp_C.TabIndex = 53
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(210, 28)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(43, 15)
        Me.Label40.TabIndex = 52
        Me.Label40.Text = "KBp-C:"
        '
        'T_KBp_T
        '
        Me.T_KBp_T.Enabled = False
        Me.T_KBp_T.Location = New System.Drawing.Point(82, 25)
        Me.T_KBp_T.Name = "T_KBp_T"
        Me.T_KBp_T.Size = New System.Drawing.Size(60, 23)
        Me.T_KBp_T.TabIndex = 52
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(11, 28)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(41, 15)
        Me.Label41.TabIndex = 50
        Me.Label41.Text = "KBp-T:"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = Global.LorvaNor.My.Resources.Resources.Logo_Riostra_2
        Me.PictureBox4.Location = New System.Drawing.Point(747, 7)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(317, 99)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 62
        Me.PictureBox4.TabStop = False
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(555, 596)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(186, 45)
        Me.Button4.TabIndex = 77
        Me.Button4.Text = "User Manual"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1075, 651)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.TB_Responsable)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.CB_PDF)
        Me.Controls.Add(Me.TB_Project_name)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.CB_Graphics)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.CB_Riostras_ID)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "Buckling-Restrained Brace-F'C-BRB"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PB_Lb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PB_Ac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Lc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Gamma_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Gamma_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Gamma_P, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents T_Elasticidad As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents T_Longitud As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents T_Altura As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents T_Lb As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents label5 As Label
    Friend WithEvents T_Delta_1 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents T_Delta_2 As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents T_Ae_2 As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents T_Ae_1 As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents T_alpha_c As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents T_Fysc As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents T_Aep As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents T_Lwp As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents T_Delta_ep As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents T_db As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents T_Theta As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents T_Py As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents T_alpha_2 As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents T_alpha_1 As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents T_gamma_P As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents T_Le2 As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents T_Le1 As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents T_Sum_Gamma As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents T_gammac As TextBox
    Friend WithEvents T_gamma_C As Label
    Friend WithEvents T_Lc As TextBox
    Friend WithEvents Label29 As Label
    Friend WithEvents T_Long_Total As TextBox
    Friend WithEvents Label28 As Label
    Friend WithEvents T_alpha_min As TextBox
    Friend WithEvents Label30 As Label
    Friend WithEvents T_Ac_min As TextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents T_Ac As TextBox
    Friend WithEvents Label32 As Label
    Friend WithEvents T_Def_nodo_nodo As TextBox
    Friend WithEvents Label33 As Label
    Friend WithEvents T_Relacion As TextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents T_Delta_bwp As TextBox
    Friend WithEvents Label34 As Label
    Friend WithEvents T_Lp As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents T_Kc As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents T_Kb As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents T_KBwp As TextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents T_Kf As TextBox
    Friend WithEvents Label37 As Label
    Friend WithEvents T_Relacion_2 As TextBox
    Friend WithEvents Label36 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents T_ID As TextBox
    Friend WithEvents Label69 As Label
    Friend WithEvents CB_Riostras_ID As ComboBox
    Friend WithEvents Label70 As Label
    Friend WithEvents PB_Lb As PictureBox
    Friend WithEvents PB_Gamma_P As PictureBox
    Friend WithEvents PB_Gamma_2 As PictureBox
    Friend WithEvents PB_Gamma_1 As PictureBox
    Friend WithEvents PB_Lc As PictureBox
    Friend WithEvents PB_Ac As PictureBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents CB_Graphics As Button
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents Label71 As Label
    Friend WithEvents TB_Project_name As TextBox
    Friend WithEvents Cb_Def_unit As ComboBox
    Friend WithEvents CB_PDF As Button
    Friend WithEvents Label72 As Label
    Friend WithEvents TB_Responsable As TextBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Label38 As Label
    Friend WithEvents Label68 As Label
    Friend WithEvents T_KBp_C As TextBox
    Friend WithEvents Label40 As Label
    Friend WithEvents T_KBp_T As TextBox
    Friend WithEvents Label41 As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents Beta As TextBox
    Friend WithEvents Label39 As Label
    Friend WithEvents Beta_omega As TextBox
    Friend WithEvents Label67 As Label
End Class
