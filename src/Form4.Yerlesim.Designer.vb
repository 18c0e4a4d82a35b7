Partial Class Form4
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.NumericUpDown36 = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.NumericUpDown22 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown21 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown20 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown19 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.NumericUpDown34 = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.NumericUpDown35 = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.NumericUpDown23 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown24 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown25 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown26 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown27 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown28 = New System.Windows.Forms.NumericUpDown()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.NumericUpDown29 = New System.Windows.Forms.NumericUpDown()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.NumericUpDown30 = New System.Windows.Forms.NumericUpDown()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.NumericUpDown31 = New System.Windows.Forms.NumericUpDown()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.NumericUpDown32 = New System.Windows.Forms.NumericUpDown()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.NumericUpDown33 = New System.Windows.Forms.NumericUpDown()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Verilen_derslerDataGridView = New System.Windows.Forms.DataGridView()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Kurum_bilgi1DataGridView = New System.Windows.Forms.DataGridView()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.SeviyelerDataGridView = New System.Windows.Forms.DataGridView()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.MebbisDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MebbisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Bilsem_dataDataSet1 = New DalneFen.bilsem_dataDataSet1()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SeviyelerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kurum_bilgi1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Verilen_derslerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapterManager = New DalneFen.bilsem_dataDataSet1TableAdapters.TableAdapterManager()
        Me.Verilen_derslerTableAdapter = New DalneFen.bilsem_dataDataSet1TableAdapters.verilen_derslerTableAdapter()
        Me.Kurum_bilgi1TableAdapter = New DalneFen.bilsem_dataDataSet1TableAdapters.kurum_bilgi1TableAdapter()
        Me.SeviyelerTableAdapter = New DalneFen.bilsem_dataDataSet1TableAdapters.seviyelerTableAdapter()
        Me.MebbisTableAdapter = New DalneFen.bilsem_dataDataSet1TableAdapters.MebbisTableAdapter()
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.Verilen_derslerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kurum_bilgi1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.SeviyelerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.MebbisDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MebbisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bilsem_dataDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeviyelerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kurum_bilgi1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Verilen_derslerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Button3)
        Me.Panel5.Location = New System.Drawing.Point(12, 538)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(881, 40)
        Me.Panel5.TabIndex = 443
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button3.Image = My.Resources.Resources.kaydet
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(373, 1)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(132, 36)
        Me.Button3.TabIndex = 434
        Me.Button3.Text = "         KAYDET"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(446, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(211, 39)
        Me.Label1.TabIndex = 442
        Me.Label1.Text = "ACILACAK GRUPLAR MAKSIMUM KAC KISIDEN OLUSACAK"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label43)
        Me.Panel2.Controls.Add(Me.NumericUpDown36)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.NumericUpDown22)
        Me.Panel2.Controls.Add(Me.NumericUpDown21)
        Me.Panel2.Controls.Add(Me.NumericUpDown20)
        Me.Panel2.Controls.Add(Me.NumericUpDown19)
        Me.Panel2.Controls.Add(Me.NumericUpDown18)
        Me.Panel2.Controls.Add(Me.NumericUpDown17)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.NumericUpDown12)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.NumericUpDown13)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.NumericUpDown14)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.NumericUpDown15)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.NumericUpDown16)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Location = New System.Drawing.Point(446, 51)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(211, 413)
        Me.Panel2.TabIndex = 441
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(52, 11)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(46, 13)
        Me.Label43.TabIndex = 464
        Me.Label43.Text = "1. SINIF"
        '
        'NumericUpDown36
        '
        Me.NumericUpDown36.Location = New System.Drawing.Point(104, 9)
        Me.NumericUpDown36.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown36.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown36.Name = "NumericUpDown36"
        Me.NumericUpDown36.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown36.TabIndex = 24
        Me.NumericUpDown36.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(52, 89)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(46, 13)
        Me.Label23.TabIndex = 460
        Me.Label23.Text = "4. SINIF"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(52, 63)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(46, 13)
        Me.Label24.TabIndex = 459
        Me.Label24.Text = "3. SINIF"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(52, 37)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(46, 13)
        Me.Label25.TabIndex = 458
        Me.Label25.Text = "2. SINIF"
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.Location = New System.Drawing.Point(104, 295)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown22.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown22.TabIndex = 35
        Me.NumericUpDown22.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.Location = New System.Drawing.Point(104, 269)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown21.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown21.TabIndex = 34
        Me.NumericUpDown21.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.Location = New System.Drawing.Point(104, 243)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown20.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown20.TabIndex = 33
        Me.NumericUpDown20.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.Location = New System.Drawing.Point(104, 217)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown19.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown19.TabIndex = 32
        Me.NumericUpDown19.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.Location = New System.Drawing.Point(104, 191)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown18.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown18.TabIndex = 31
        Me.NumericUpDown18.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.Location = New System.Drawing.Point(104, 165)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown17.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown17.TabIndex = 30
        Me.NumericUpDown17.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(17, 329)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(173, 84)
        Me.Label2.TabIndex = 451
        Me.Label2.Text = "          Ogrencilerin Tercih Ettikleri Derslere Bakilarak Ogrenciler Gruplanirken H" & _
    "er Bir Grubun En Fazla Kac Ogrenciden Olusabilecegini Buradan Programa Tanitini" & _
    "z. "
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(46, 297)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 13)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "12. SINIF"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(46, 271)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 13)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "11. SINIF"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(46, 245)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 13)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "10. SINIF"
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Location = New System.Drawing.Point(104, 35)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown12.TabIndex = 25
        Me.NumericUpDown12.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(52, 219)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 13)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "9. SINIF"
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.Location = New System.Drawing.Point(104, 61)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown13.TabIndex = 26
        Me.NumericUpDown13.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(52, 193)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(46, 13)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "8. SINIF"
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.Location = New System.Drawing.Point(104, 87)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown14.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown14.TabIndex = 27
        Me.NumericUpDown14.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(52, 167)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(46, 13)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "7. SINIF"
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.Location = New System.Drawing.Point(104, 113)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown15.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown15.TabIndex = 28
        Me.NumericUpDown15.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(52, 141)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(46, 13)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "6. SINIF"
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.Location = New System.Drawing.Point(104, 139)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown16.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown16.TabIndex = 29
        Me.NumericUpDown16.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(52, 115)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(46, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "5. SINIF"
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Location = New System.Drawing.Point(105, 243)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown9.TabIndex = 9
        Me.NumericUpDown9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Location = New System.Drawing.Point(105, 269)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown10.TabIndex = 10
        Me.NumericUpDown10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Location = New System.Drawing.Point(105, 295)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown11.TabIndex = 11
        Me.NumericUpDown11.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(211, 39)
        Me.Label3.TabIndex = 440
        Me.Label3.Text = "KAÇ ADET DERS SEÇECEKLER"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.NumericUpDown34)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label75)
        Me.Panel1.Controls.Add(Me.NumericUpDown9)
        Me.Panel1.Controls.Add(Me.NumericUpDown10)
        Me.Panel1.Controls.Add(Me.NumericUpDown11)
        Me.Panel1.Controls.Add(Me.NumericUpDown8)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.NumericUpDown7)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.NumericUpDown6)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.NumericUpDown5)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.NumericUpDown4)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.NumericUpDown3)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.NumericUpDown2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.NumericUpDown1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(12, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(211, 413)
        Me.Panel1.TabIndex = 439
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(53, 11)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(46, 13)
        Me.Label41.TabIndex = 456
        Me.Label41.Text = "1. SINIF"
        '
        'NumericUpDown34
        '
        Me.NumericUpDown34.Location = New System.Drawing.Point(105, 9)
        Me.NumericUpDown34.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown34.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown34.Name = "NumericUpDown34"
        Me.NumericUpDown34.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown34.TabIndex = 0
        Me.NumericUpDown34.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(53, 89)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(46, 13)
        Me.Label22.TabIndex = 454
        Me.Label22.Text = "4. SINIF"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(53, 63)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(46, 13)
        Me.Label21.TabIndex = 453
        Me.Label21.Text = "3. SINIF"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(53, 37)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(46, 13)
        Me.Label20.TabIndex = 452
        Me.Label20.Text = "2. SINIF"
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(18, 329)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(173, 65)
        Me.Label75.TabIndex = 451
        Me.Label75.Text = "          Excel'den Ogrencileri Alirken Hangi Siniflarin Yanlarinda Bulunan Der" & _
    "slerden Kac Tanesini Secmesi Gerektigini Buradan Programa Tanitiniz."
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Location = New System.Drawing.Point(105, 217)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown8.TabIndex = 8
        Me.NumericUpDown8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(47, 297)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 13)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "12. SINIF"
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Location = New System.Drawing.Point(105, 191)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown7.TabIndex = 7
        Me.NumericUpDown7.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(47, 271)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(52, 13)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "11. SINIF"
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Location = New System.Drawing.Point(105, 165)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown6.TabIndex = 6
        Me.NumericUpDown6.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(47, 245)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "10. SINIF"
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Location = New System.Drawing.Point(105, 139)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown5.TabIndex = 5
        Me.NumericUpDown5.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(53, 219)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "9. SINIF"
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Location = New System.Drawing.Point(105, 113)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown4.TabIndex = 4
        Me.NumericUpDown4.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(53, 193)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "8. SINIF"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New System.Drawing.Point(105, 87)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown3.TabIndex = 3
        Me.NumericUpDown3.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(53, 167)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "7. SINIF"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(105, 61)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown2.TabIndex = 2
        Me.NumericUpDown2.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(53, 141)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "6. SINIF"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(105, 35)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown1.TabIndex = 1
        Me.NumericUpDown1.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(53, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "5. SINIF"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label26.Location = New System.Drawing.Point(229, 9)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(211, 39)
        Me.Label26.TabIndex = 446
        Me.Label26.Text = "SEÇTİKLERİ HERBIR DERSTEN KACAR SAAT GORECEKLER"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label42)
        Me.Panel3.Controls.Add(Me.NumericUpDown35)
        Me.Panel3.Controls.Add(Me.Label27)
        Me.Panel3.Controls.Add(Me.Label28)
        Me.Panel3.Controls.Add(Me.Label29)
        Me.Panel3.Controls.Add(Me.NumericUpDown23)
        Me.Panel3.Controls.Add(Me.NumericUpDown24)
        Me.Panel3.Controls.Add(Me.NumericUpDown25)
        Me.Panel3.Controls.Add(Me.NumericUpDown26)
        Me.Panel3.Controls.Add(Me.NumericUpDown27)
        Me.Panel3.Controls.Add(Me.NumericUpDown28)
        Me.Panel3.Controls.Add(Me.Label30)
        Me.Panel3.Controls.Add(Me.Label31)
        Me.Panel3.Controls.Add(Me.Label32)
        Me.Panel3.Controls.Add(Me.Label33)
        Me.Panel3.Controls.Add(Me.NumericUpDown29)
        Me.Panel3.Controls.Add(Me.Label34)
        Me.Panel3.Controls.Add(Me.NumericUpDown30)
        Me.Panel3.Controls.Add(Me.Label35)
        Me.Panel3.Controls.Add(Me.NumericUpDown31)
        Me.Panel3.Controls.Add(Me.Label36)
        Me.Panel3.Controls.Add(Me.NumericUpDown32)
        Me.Panel3.Controls.Add(Me.Label37)
        Me.Panel3.Controls.Add(Me.NumericUpDown33)
        Me.Panel3.Controls.Add(Me.Label38)
        Me.Panel3.Location = New System.Drawing.Point(229, 51)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(211, 413)
        Me.Panel3.TabIndex = 445
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(53, 11)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(46, 13)
        Me.Label42.TabIndex = 462
        Me.Label42.Text = "1. SINIF"
        '
        'NumericUpDown35
        '
        Me.NumericUpDown35.Location = New System.Drawing.Point(105, 9)
        Me.NumericUpDown35.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown35.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown35.Name = "NumericUpDown35"
        Me.NumericUpDown35.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown35.TabIndex = 12
        Me.NumericUpDown35.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(53, 89)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(46, 13)
        Me.Label27.TabIndex = 460
        Me.Label27.Text = "4. SINIF"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(53, 63)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(46, 13)
        Me.Label28.TabIndex = 459
        Me.Label28.Text = "3. SINIF"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(53, 37)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(46, 13)
        Me.Label29.TabIndex = 458
        Me.Label29.Text = "2. SINIF"
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.Location = New System.Drawing.Point(105, 35)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown23.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown23.TabIndex = 13
        Me.NumericUpDown23.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.Location = New System.Drawing.Point(105, 61)
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown24.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown24.TabIndex = 14
        Me.NumericUpDown24.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown25
        '
        Me.NumericUpDown25.Location = New System.Drawing.Point(105, 87)
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown25.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown25.TabIndex = 15
        Me.NumericUpDown25.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.Location = New System.Drawing.Point(105, 113)
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown26.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown26.TabIndex = 16
        Me.NumericUpDown26.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.Location = New System.Drawing.Point(105, 139)
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown27.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown27.TabIndex = 17
        Me.NumericUpDown27.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.Location = New System.Drawing.Point(105, 165)
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown28.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown28.TabIndex = 18
        Me.NumericUpDown28.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(18, 329)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(173, 70)
        Me.Label30.TabIndex = 451
        Me.Label30.Text = "          Ogrenciye Verilecek Olan Herbir Dersi Ogrencinin Haftalik Kac Saat Gorec" & _
    "egini Buradan Programa Tanitiniz."
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(47, 297)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(52, 13)
        Me.Label31.TabIndex = 14
        Me.Label31.Text = "12. SINIF"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(47, 271)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(52, 13)
        Me.Label32.TabIndex = 12
        Me.Label32.Text = "11. SINIF"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(47, 245)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(52, 13)
        Me.Label33.TabIndex = 10
        Me.Label33.Text = "10. SINIF"
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.Location = New System.Drawing.Point(105, 191)
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown29.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown29.TabIndex = 19
        Me.NumericUpDown29.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(53, 219)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(46, 13)
        Me.Label34.TabIndex = 8
        Me.Label34.Text = "9. SINIF"
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.Location = New System.Drawing.Point(105, 217)
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown30.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown30.TabIndex = 20
        Me.NumericUpDown30.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(53, 193)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(46, 13)
        Me.Label35.TabIndex = 6
        Me.Label35.Text = "8. SINIF"
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.Location = New System.Drawing.Point(105, 243)
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown31.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown31.TabIndex = 21
        Me.NumericUpDown31.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(53, 167)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(46, 13)
        Me.Label36.TabIndex = 4
        Me.Label36.Text = "7. SINIF"
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.Location = New System.Drawing.Point(105, 269)
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown32.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown32.TabIndex = 22
        Me.NumericUpDown32.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(53, 141)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(46, 13)
        Me.Label37.TabIndex = 2
        Me.Label37.Text = "6. SINIF"
        '
        'NumericUpDown33
        '
        Me.NumericUpDown33.Location = New System.Drawing.Point(105, 295)
        Me.NumericUpDown33.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown33.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown33.Name = "NumericUpDown33"
        Me.NumericUpDown33.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown33.TabIndex = 23
        Me.NumericUpDown33.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(53, 115)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(46, 13)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "5. SINIF"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label39.Location = New System.Drawing.Point(899, 9)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(296, 39)
        Me.Label39.TabIndex = 460
        Me.Label39.Text = "KURUMUNUZDA VERILEN DERS ADLARI"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label40)
        Me.Panel4.Controls.Add(Me.Verilen_derslerDataGridView)
        Me.Panel4.Controls.Add(Me.Button6)
        Me.Panel4.Controls.Add(Me.Button5)
        Me.Panel4.Controls.Add(Me.Button18)
        Me.Panel4.Controls.Add(Me.Label74)
        Me.Panel4.Controls.Add(Me.TextBox6)
        Me.Panel4.Location = New System.Drawing.Point(899, 51)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(296, 527)
        Me.Panel4.TabIndex = 459
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(3, 371)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(288, 144)
        Me.Label40.TabIndex = 461
        Me.Label40.Text = resources.GetString("Label40.Text")
        '
        'Verilen_derslerDataGridView
        '
        Me.Verilen_derslerDataGridView.AllowUserToAddRows = False
        Me.Verilen_derslerDataGridView.AllowUserToResizeColumns = False
        Me.Verilen_derslerDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Verilen_derslerDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle37
        Me.Verilen_derslerDataGridView.AutoGenerateColumns = False
        Me.Verilen_derslerDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Verilen_derslerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Verilen_derslerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn23})
        Me.Verilen_derslerDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Verilen_derslerDataGridView.DataSource = Me.Verilen_derslerBindingSource
        Me.Verilen_derslerDataGridView.Location = New System.Drawing.Point(12, 18)
        Me.Verilen_derslerDataGridView.MultiSelect = False
        Me.Verilen_derslerDataGridView.Name = "Verilen_derslerDataGridView"
        Me.Verilen_derslerDataGridView.ReadOnly = True
        Me.Verilen_derslerDataGridView.RowHeadersVisible = False
        Me.Verilen_derslerDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Verilen_derslerDataGridView.Size = New System.Drawing.Size(270, 221)
        Me.Verilen_derslerDataGridView.TabIndex = 460
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button6.Image = My.Resources.Resources.silminik
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(97, 344)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(101, 24)
        Me.Button6.TabIndex = 458
        Me.Button6.Text = "     Tumunu Sil"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button5.Image = My.Resources.Resources.silminik
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(97, 321)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(101, 24)
        Me.Button5.TabIndex = 457
        Me.Button5.Text = "     Secileni Sil"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button18.Image = My.Resources.Resources.ekle22
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.Location = New System.Drawing.Point(97, 291)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(101, 24)
        Me.Button18.TabIndex = 456
        Me.Button18.Text = "     Ekle"
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(11, 255)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(86, 13)
        Me.Label74.TabIndex = 455
        Me.Label74.Text = "YENİ DERS ADI"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(12, 271)
        Me.TextBox6.MaxLength = 30
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(270, 20)
        Me.TextBox6.TabIndex = 454
        '
        'Kurum_bilgi1DataGridView
        '
        Me.Kurum_bilgi1DataGridView.AllowUserToAddRows = False
        Me.Kurum_bilgi1DataGridView.AutoGenerateColumns = False
        Me.Kurum_bilgi1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Kurum_bilgi1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59})
        Me.Kurum_bilgi1DataGridView.DataSource = Me.Kurum_bilgi1BindingSource
        Me.Kurum_bilgi1DataGridView.Location = New System.Drawing.Point(1362, 115)
        Me.Kurum_bilgi1DataGridView.Name = "Kurum_bilgi1DataGridView"
        Me.Kurum_bilgi1DataGridView.Size = New System.Drawing.Size(37, 44)
        Me.Kurum_bilgi1DataGridView.TabIndex = 460
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label44.Location = New System.Drawing.Point(663, 9)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(230, 39)
        Me.Label44.TabIndex = 462
        Me.Label44.Text = "SEVIYELER"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.ComboBox12)
        Me.Panel6.Controls.Add(Me.ComboBox11)
        Me.Panel6.Controls.Add(Me.ComboBox10)
        Me.Panel6.Controls.Add(Me.ComboBox9)
        Me.Panel6.Controls.Add(Me.ComboBox8)
        Me.Panel6.Controls.Add(Me.ComboBox7)
        Me.Panel6.Controls.Add(Me.ComboBox6)
        Me.Panel6.Controls.Add(Me.ComboBox5)
        Me.Panel6.Controls.Add(Me.ComboBox4)
        Me.Panel6.Controls.Add(Me.ComboBox3)
        Me.Panel6.Controls.Add(Me.ComboBox2)
        Me.Panel6.Controls.Add(Me.ComboBox1)
        Me.Panel6.Controls.Add(Me.Label45)
        Me.Panel6.Controls.Add(Me.Label46)
        Me.Panel6.Controls.Add(Me.Label47)
        Me.Panel6.Controls.Add(Me.Label48)
        Me.Panel6.Controls.Add(Me.Label49)
        Me.Panel6.Controls.Add(Me.Label50)
        Me.Panel6.Controls.Add(Me.Label51)
        Me.Panel6.Controls.Add(Me.Label52)
        Me.Panel6.Controls.Add(Me.Label53)
        Me.Panel6.Controls.Add(Me.Label54)
        Me.Panel6.Controls.Add(Me.Label55)
        Me.Panel6.Controls.Add(Me.Label56)
        Me.Panel6.Controls.Add(Me.Label57)
        Me.Panel6.Location = New System.Drawing.Point(663, 51)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(230, 413)
        Me.Panel6.TabIndex = 461
        '
        'ComboBox12
        '
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"SECINIZ", "UYUM", "DESTEK 1", "DESTEK 2", "DESTEK 3", "BYFP 1", "BYFP 2", "BYFP 3", "ÖYGP 1", "ÖYGP 2", "ÖYGP 3", "ÖYGP 4", "ÖYGP 5", "ÖYGP 6", "ÖYGP 7", "PROJE 1", "PROJE 2", "PROJE 3", "PROJE 4", "PROJE 5"})
        Me.ComboBox12.Location = New System.Drawing.Point(72, 294)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(142, 21)
        Me.ComboBox12.TabIndex = 476
        '
        'ComboBox11
        '
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"SECINIZ", "UYUM", "DESTEK 1", "DESTEK 2", "DESTEK 3", "BYFP 1", "BYFP 2", "BYFP 3", "ÖYGP 1", "ÖYGP 2", "ÖYGP 3", "ÖYGP 4", "ÖYGP 5", "ÖYGP 6", "ÖYGP 7", "PROJE 1", "PROJE 2", "PROJE 3", "PROJE 4", "PROJE 5"})
        Me.ComboBox11.Location = New System.Drawing.Point(72, 268)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(142, 21)
        Me.ComboBox11.TabIndex = 475
        '
        'ComboBox10
        '
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"SECINIZ", "UYUM", "DESTEK 1", "DESTEK 2", "DESTEK 3", "BYFP 1", "BYFP 2", "BYFP 3", "ÖYGP 1", "ÖYGP 2", "ÖYGP 3", "ÖYGP 4", "ÖYGP 5", "ÖYGP 6", "ÖYGP 7", "PROJE 1", "PROJE 2", "PROJE 3", "PROJE 4", "PROJE 5"})
        Me.ComboBox10.Location = New System.Drawing.Point(72, 242)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(142, 21)
        Me.ComboBox10.TabIndex = 474
        '
        'ComboBox9
        '
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"SECINIZ", "UYUM", "DESTEK 1", "DESTEK 2", "DESTEK 3", "BYFP 1", "BYFP 2", "BYFP 3", "ÖYGP 1", "ÖYGP 2", "ÖYGP 3", "ÖYGP 4", "ÖYGP 5", "ÖYGP 6", "ÖYGP 7", "PROJE 1", "PROJE 2", "PROJE 3", "PROJE 4", "PROJE 5"})
        Me.ComboBox9.Location = New System.Drawing.Point(72, 216)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(142, 21)
        Me.ComboBox9.TabIndex = 473
        '
        'ComboBox8
        '
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"SECINIZ", "UYUM", "DESTEK 1", "DESTEK 2", "DESTEK 3", "BYFP 1", "BYFP 2", "BYFP 3", "ÖYGP 1", "ÖYGP 2", "ÖYGP 3", "ÖYGP 4", "ÖYGP 5", "ÖYGP 6", "ÖYGP 7", "PROJE 1", "PROJE 2", "PROJE 3", "PROJE 4", "PROJE 5"})
        Me.ComboBox8.Location = New System.Drawing.Point(72, 190)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(142, 21)
        Me.ComboBox8.TabIndex = 472
        '
        'ComboBox7
        '
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"SECINIZ", "UYUM", "DESTEK 1", "DESTEK 2", "DESTEK 3", "BYFP 1", "BYFP 2", "BYFP 3", "ÖYGP 1", "ÖYGP 2", "ÖYGP 3", "ÖYGP 4", "ÖYGP 5", "ÖYGP 6", "ÖYGP 7", "PROJE 1", "PROJE 2", "PROJE 3", "PROJE 4", "PROJE 5"})
        Me.ComboBox7.Location = New System.Drawing.Point(72, 164)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(142, 21)
        Me.ComboBox7.TabIndex = 471
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"SECINIZ", "UYUM", "DESTEK 1", "DESTEK 2", "DESTEK 3", "BYFP 1", "BYFP 2", "BYFP 3", "ÖYGP 1", "ÖYGP 2", "ÖYGP 3", "ÖYGP 4", "ÖYGP 5", "ÖYGP 6", "ÖYGP 7", "PROJE 1", "PROJE 2", "PROJE 3", "PROJE 4", "PROJE 5"})
        Me.ComboBox6.Location = New System.Drawing.Point(72, 138)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(142, 21)
        Me.ComboBox6.TabIndex = 470
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"SECINIZ", "UYUM", "DESTEK 1", "DESTEK 2", "DESTEK 3", "BYFP 1", "BYFP 2", "BYFP 3", "ÖYGP 1", "ÖYGP 2", "ÖYGP 3", "ÖYGP 4", "ÖYGP 5", "ÖYGP 6", "ÖYGP 7", "PROJE 1", "PROJE 2", "PROJE 3", "PROJE 4", "PROJE 5"})
        Me.ComboBox5.Location = New System.Drawing.Point(72, 112)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(142, 21)
        Me.ComboBox5.TabIndex = 469
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"SECINIZ", "UYUM", "DESTEK 1", "DESTEK 2", "DESTEK 3", "BYFP 1", "BYFP 2", "BYFP 3", "ÖYGP 1", "ÖYGP 2", "ÖYGP 3", "ÖYGP 4", "ÖYGP 5", "ÖYGP 6", "ÖYGP 7", "PROJE 1", "PROJE 2", "PROJE 3", "PROJE 4", "PROJE 5"})
        Me.ComboBox4.Location = New System.Drawing.Point(72, 87)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(142, 21)
        Me.ComboBox4.TabIndex = 468
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"SECINIZ", "UYUM", "DESTEK 1", "DESTEK 2", "DESTEK 3", "BYFP 1", "BYFP 2", "BYFP 3", "ÖYGP 1", "ÖYGP 2", "ÖYGP 3", "ÖYGP 4", "ÖYGP 5", "ÖYGP 6", "ÖYGP 7", "PROJE 1", "PROJE 2", "PROJE 3", "PROJE 4", "PROJE 5"})
        Me.ComboBox3.Location = New System.Drawing.Point(72, 60)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(142, 21)
        Me.ComboBox3.TabIndex = 467
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"SECINIZ", "UYUM", "DESTEK 1", "DESTEK 2", "DESTEK 3", "BYFP 1", "BYFP 2", "BYFP 3", "ÖYGP 1", "ÖYGP 2", "ÖYGP 3", "ÖYGP 4", "ÖYGP 5", "ÖYGP 6", "ÖYGP 7", "PROJE 1", "PROJE 2", "PROJE 3", "PROJE 4", "PROJE 5"})
        Me.ComboBox2.Location = New System.Drawing.Point(72, 34)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(142, 21)
        Me.ComboBox2.TabIndex = 466
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"SECINIZ", "UYUM", "DESTEK 1", "DESTEK 2", "DESTEK 3", "BYFP 1", "BYFP 2", "BYFP 3", "ÖYGP 1", "ÖYGP 2", "ÖYGP 3", "ÖYGP 4", "ÖYGP 5", "ÖYGP 6", "ÖYGP 7", "PROJE 1", "PROJE 2", "PROJE 3", "PROJE 4", "PROJE 5"})
        Me.ComboBox1.Location = New System.Drawing.Point(72, 8)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(142, 21)
        Me.ComboBox1.TabIndex = 465
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(20, 11)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(46, 13)
        Me.Label45.TabIndex = 464
        Me.Label45.Text = "1. SINIF"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(20, 89)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(46, 13)
        Me.Label46.TabIndex = 460
        Me.Label46.Text = "4. SINIF"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(20, 63)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(46, 13)
        Me.Label47.TabIndex = 459
        Me.Label47.Text = "3. SINIF"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(20, 37)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(46, 13)
        Me.Label48.TabIndex = 458
        Me.Label48.Text = "2. SINIF"
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(17, 334)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(208, 65)
        Me.Label49.TabIndex = 451
        Me.Label49.Text = "          Her Sınıf İçin Mebbis'te Yer Alan Seviyelerden Hangisi İle Adlandırı" & _
    "ldığını Seçiniz."
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(14, 297)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(52, 13)
        Me.Label50.TabIndex = 14
        Me.Label50.Text = "12. SINIF"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(14, 271)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(52, 13)
        Me.Label51.TabIndex = 12
        Me.Label51.Text = "11. SINIF"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(14, 245)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(52, 13)
        Me.Label52.TabIndex = 10
        Me.Label52.Text = "10. SINIF"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(20, 219)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(46, 13)
        Me.Label53.TabIndex = 8
        Me.Label53.Text = "9. SINIF"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(20, 193)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(46, 13)
        Me.Label54.TabIndex = 6
        Me.Label54.Text = "8. SINIF"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(20, 167)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(46, 13)
        Me.Label55.TabIndex = 4
        Me.Label55.Text = "7. SINIF"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(20, 141)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(46, 13)
        Me.Label56.TabIndex = 2
        Me.Label56.Text = "6. SINIF"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(20, 115)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(46, 13)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "5. SINIF"
        '
        'SeviyelerDataGridView
        '
        Me.SeviyelerDataGridView.AllowUserToAddRows = False
        Me.SeviyelerDataGridView.AutoGenerateColumns = False
        Me.SeviyelerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SeviyelerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.SeviyelerDataGridView.DataSource = Me.SeviyelerBindingSource
        Me.SeviyelerDataGridView.Location = New System.Drawing.Point(1362, 164)
        Me.SeviyelerDataGridView.Name = "SeviyelerDataGridView"
        Me.SeviyelerDataGridView.Size = New System.Drawing.Size(53, 41)
        Me.SeviyelerDataGridView.TabIndex = 462
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label60)
        Me.Panel7.Controls.Add(Me.Label59)
        Me.Panel7.Controls.Add(Me.TextBox2)
        Me.Panel7.Controls.Add(Me.Label58)
        Me.Panel7.Controls.Add(Me.TextBox1)
        Me.Panel7.Location = New System.Drawing.Point(12, 468)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(881, 66)
        Me.Panel7.TabIndex = 463
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(304, 14)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(126, 13)
        Me.Label58.TabIndex = 457
        Me.Label58.Text = "MEBBIS KULLANICI ADI"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(305, 30)
        Me.TextBox1.MaxLength = 30
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(146, 20)
        Me.TextBox1.TabIndex = 456
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(456, 14)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(91, 13)
        Me.Label59.TabIndex = 459
        Me.Label59.Text = "MEBBIS SIFRESI"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(457, 30)
        Me.TextBox2.MaxLength = 30
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox2.Size = New System.Drawing.Size(146, 20)
        Me.TextBox2.TabIndex = 458
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(620, 11)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(256, 50)
        Me.Label60.TabIndex = 460
        Me.Label60.Text = "          Hazırladığınız Ders Programının Mebbis Hesabınıza Aktarılabilmesi İ" & _
    "çin Mebbis Kullanıcı Adı ve Mebbis Şifrenizi Bu Bölümden Sisteme Kaydedin."
        '
        'MebbisDataGridView
        '
        Me.MebbisDataGridView.AllowUserToAddRows = False
        Me.MebbisDataGridView.AutoGenerateColumns = False
        Me.MebbisDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MebbisDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14})
        Me.MebbisDataGridView.DataSource = Me.MebbisBindingSource
        Me.MebbisDataGridView.Location = New System.Drawing.Point(1421, 165)
        Me.MebbisDataGridView.Name = "MebbisDataGridView"
        Me.MebbisDataGridView.Size = New System.Drawing.Size(36, 38)
        Me.MebbisDataGridView.TabIndex = 463
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "kullanici_adi"
        Me.DataGridViewTextBoxColumn13.HeaderText = "kullanici_adi"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "sifre"
        Me.DataGridViewTextBoxColumn14.HeaderText = "sifre"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'MebbisBindingSource
        '
        Me.MebbisBindingSource.DataMember = "Mebbis"
        Me.MebbisBindingSource.DataSource = Me.Bilsem_dataDataSet1
        '
        'Bilsem_dataDataSet1
        '
        Me.Bilsem_dataDataSet1.DataSetName = "bilsem_dataDataSet1"
        Me.Bilsem_dataDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "sinif1"
        Me.DataGridViewTextBoxColumn1.HeaderText = "sinif1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "sinif2"
        Me.DataGridViewTextBoxColumn2.HeaderText = "sinif2"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "sinif3"
        Me.DataGridViewTextBoxColumn3.HeaderText = "sinif3"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "sinif4"
        Me.DataGridViewTextBoxColumn4.HeaderText = "sinif4"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "sinif5"
        Me.DataGridViewTextBoxColumn5.HeaderText = "sinif5"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "sinif6"
        Me.DataGridViewTextBoxColumn6.HeaderText = "sinif6"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "sinif7"
        Me.DataGridViewTextBoxColumn7.HeaderText = "sinif7"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "sinif8"
        Me.DataGridViewTextBoxColumn8.HeaderText = "sinif8"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "sinif9"
        Me.DataGridViewTextBoxColumn9.HeaderText = "sinif9"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "sinif10"
        Me.DataGridViewTextBoxColumn10.HeaderText = "sinif10"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "sinif11"
        Me.DataGridViewTextBoxColumn11.HeaderText = "sinif11"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "sinif12"
        Me.DataGridViewTextBoxColumn12.HeaderText = "sinif12"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'SeviyelerBindingSource
        '
        Me.SeviyelerBindingSource.DataMember = "seviyeler"
        Me.SeviyelerBindingSource.DataSource = Me.Bilsem_dataDataSet1
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "secim2"
        Me.DataGridViewTextBoxColumn24.HeaderText = "secim2"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "secim3"
        Me.DataGridViewTextBoxColumn25.HeaderText = "secim3"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "secim4"
        Me.DataGridViewTextBoxColumn26.HeaderText = "secim4"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "secim5"
        Me.DataGridViewTextBoxColumn27.HeaderText = "secim5"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "secim6"
        Me.DataGridViewTextBoxColumn28.HeaderText = "secim6"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "secim7"
        Me.DataGridViewTextBoxColumn29.HeaderText = "secim7"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "secim8"
        Me.DataGridViewTextBoxColumn30.HeaderText = "secim8"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "secim9"
        Me.DataGridViewTextBoxColumn31.HeaderText = "secim9"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "secim10"
        Me.DataGridViewTextBoxColumn32.HeaderText = "secim10"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "secim11"
        Me.DataGridViewTextBoxColumn33.HeaderText = "secim11"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "secim12"
        Me.DataGridViewTextBoxColumn34.HeaderText = "secim12"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "max2"
        Me.DataGridViewTextBoxColumn35.HeaderText = "max2"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "max3"
        Me.DataGridViewTextBoxColumn36.HeaderText = "max3"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "max4"
        Me.DataGridViewTextBoxColumn37.HeaderText = "max4"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "max5"
        Me.DataGridViewTextBoxColumn38.HeaderText = "max5"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "max6"
        Me.DataGridViewTextBoxColumn39.HeaderText = "max6"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "max7"
        Me.DataGridViewTextBoxColumn40.HeaderText = "max7"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "max8"
        Me.DataGridViewTextBoxColumn41.HeaderText = "max8"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "max9"
        Me.DataGridViewTextBoxColumn42.HeaderText = "max9"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "max10"
        Me.DataGridViewTextBoxColumn43.HeaderText = "max10"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "max11"
        Me.DataGridViewTextBoxColumn44.HeaderText = "max11"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "max12"
        Me.DataGridViewTextBoxColumn45.HeaderText = "max12"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "kacar2"
        Me.DataGridViewTextBoxColumn46.HeaderText = "kacar2"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "kacar3"
        Me.DataGridViewTextBoxColumn47.HeaderText = "kacar3"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "kacar4"
        Me.DataGridViewTextBoxColumn48.HeaderText = "kacar4"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "kacar5"
        Me.DataGridViewTextBoxColumn49.HeaderText = "kacar5"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "kacar6"
        Me.DataGridViewTextBoxColumn50.HeaderText = "kacar6"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "kacar7"
        Me.DataGridViewTextBoxColumn51.HeaderText = "kacar7"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "kacar8"
        Me.DataGridViewTextBoxColumn52.HeaderText = "kacar8"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "kacar9"
        Me.DataGridViewTextBoxColumn53.HeaderText = "kacar9"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "kacar10"
        Me.DataGridViewTextBoxColumn54.HeaderText = "kacar10"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "kacar11"
        Me.DataGridViewTextBoxColumn55.HeaderText = "kacar11"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "kacar12"
        Me.DataGridViewTextBoxColumn56.HeaderText = "kacar12"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "secim1"
        Me.DataGridViewTextBoxColumn57.HeaderText = "secim1"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "max1"
        Me.DataGridViewTextBoxColumn58.HeaderText = "max1"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "kacar1"
        Me.DataGridViewTextBoxColumn59.HeaderText = "kacar1"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'Kurum_bilgi1BindingSource
        '
        Me.Kurum_bilgi1BindingSource.DataMember = "kurum_bilgi1"
        Me.Kurum_bilgi1BindingSource.DataSource = Me.Bilsem_dataDataSet1
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "ders_adi"
        Me.DataGridViewTextBoxColumn23.HeaderText = "DERS ADI"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 250
        '
        'Verilen_derslerBindingSource
        '
        Me.Verilen_derslerBindingSource.DataMember = "verilen_dersler"
        Me.Verilen_derslerBindingSource.DataSource = Me.Bilsem_dataDataSet1
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.atama_ders_adlariTableAdapter = Nothing
        Me.TableAdapterManager.atama_ogrenci_sinifTableAdapter = Nothing
        Me.TableAdapterManager.atama_ogretmen_dersTableAdapter = Nothing
        Me.TableAdapterManager.atama_sinif_dersTableAdapter = Nothing
        Me.TableAdapterManager.atamalarTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.gruplarTableAdapter = Nothing
        Me.TableAdapterManager.kurum_bilgi1TableAdapter = Nothing
        Me.TableAdapterManager.kurum_bilgiTableAdapter = Nothing
        Me.TableAdapterManager.MebbisTableAdapter = Nothing
        Me.TableAdapterManager.ogrencilerTableAdapter = Nothing
        Me.TableAdapterManager.ogretmen_dersTableAdapter = Nothing
        Me.TableAdapterManager.ogretmenlerTableAdapter = Nothing
        Me.TableAdapterManager.seviyelerTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DalneFen.bilsem_dataDataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.verilen_derslerTableAdapter = Nothing
        '
        'Verilen_derslerTableAdapter
        '
        Me.Verilen_derslerTableAdapter.ClearBeforeFill = True
        '
        'Kurum_bilgi1TableAdapter
        '
        Me.Kurum_bilgi1TableAdapter.ClearBeforeFill = True
        '
        'SeviyelerTableAdapter
        '
        Me.SeviyelerTableAdapter.ClearBeforeFill = True
        '
        'MebbisTableAdapter
        '
        Me.MebbisTableAdapter.ClearBeforeFill = True
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1206, 598)
        Me.Controls.Add(Me.MebbisDataGridView)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.SeviyelerDataGridView)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Kurum_bilgi1DataGridView)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SABIT BILGILER"
        Me.Panel5.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.Verilen_derslerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kurum_bilgi1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.SeviyelerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.MebbisDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MebbisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bilsem_dataDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeviyelerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kurum_bilgi1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Verilen_derslerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
