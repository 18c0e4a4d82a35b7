Partial Class Form2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GruplarDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.acilan_grup_adeti = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mevcudu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GruplarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Bilsem_dataDataSet1 = New DalneFen.bilsem_dataDataSet1()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.OgrencilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgrencilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AtamalarDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AtamalarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kurum_bilgi1DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kurum_bilgi1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgretmenlerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgretmenlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ogretmen_dersDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ogretmen_dersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.kirmizilar = New System.Windows.Forms.DataGridView()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.uygunluk = New System.Windows.Forms.DataGridView()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.siniftut = New System.Windows.Forms.DataGridView()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sinifatamatut = New System.Windows.Forms.DataGridView()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ogretmenatamatut = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sinifdersatamatut = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgrencilerTableAdapter = New DalneFen.bilsem_dataDataSet1TableAdapters.ogrencilerTableAdapter()
        Me.TableAdapterManager = New DalneFen.bilsem_dataDataSet1TableAdapters.TableAdapterManager()
        Me.AtamalarTableAdapter = New DalneFen.bilsem_dataDataSet1TableAdapters.atamalarTableAdapter()
        Me.Kurum_bilgi1TableAdapter = New DalneFen.bilsem_dataDataSet1TableAdapters.kurum_bilgi1TableAdapter()
        Me.GruplarTableAdapter = New DalneFen.bilsem_dataDataSet1TableAdapters.gruplarTableAdapter()
        Me.OgretmenlerTableAdapter = New DalneFen.bilsem_dataDataSet1TableAdapters.ogretmenlerTableAdapter()
        Me.Ogretmen_dersTableAdapter = New DalneFen.bilsem_dataDataSet1TableAdapters.ogretmen_dersTableAdapter()
        Me.Atama_ogrenci_sinifBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Atama_ogrenci_sinifTableAdapter = New DalneFen.bilsem_dataDataSet1TableAdapters.atama_ogrenci_sinifTableAdapter()
        Me.Atama_ogrenci_sinifDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Atama_ogretmen_dersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Atama_ogretmen_dersTableAdapter = New DalneFen.bilsem_dataDataSet1TableAdapters.atama_ogretmen_dersTableAdapter()
        Me.Atama_ogretmen_dersDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Atama_sinif_dersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Atama_sinif_dersTableAdapter = New DalneFen.bilsem_dataDataSet1TableAdapters.atama_sinif_dersTableAdapter()
        Me.Atama_sinif_dersDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Atama_ders_adlariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Atama_ders_adlariTableAdapter = New DalneFen.bilsem_dataDataSet1TableAdapters.atama_ders_adlariTableAdapter()
        Me.Atama_ders_adlariDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dersadlari = New System.Windows.Forms.DataGridView()
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.duzeytut = New System.Windows.Forms.DataGridView()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sinifdersicin = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.kuyrugu1ler = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GruplarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GruplarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bilsem_dataDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.OgrencilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AtamalarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AtamalarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kurum_bilgi1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kurum_bilgi1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ogretmen_dersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ogretmen_dersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kirmizilar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uygunluk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.siniftut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sinifatamatut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ogretmenatamatut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sinifdersatamatut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Atama_ogrenci_sinifBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Atama_ogrenci_sinifDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Atama_ogretmen_dersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Atama_ogretmen_dersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Atama_sinif_dersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Atama_sinif_dersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Atama_ders_adlariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Atama_ders_adlariDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dersadlari, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.duzeytut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sinifdersicin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kuyrugu1ler, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(1187, 20)
        Me.Label3.TabIndex = 446
        Me.Label3.Text = "OGRENCI BAZINDA ATAMA DURUMU"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.DataGridView1)
        Me.Panel1.Location = New System.Drawing.Point(3, 30)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1187, 413)
        Me.Panel1.TabIndex = 445
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(781, 388)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(205, 16)
        Me.Label10.TabIndex = 475
        Me.Label10.Text = "Seçim Yapmayan Öğrenciler"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(358, 392)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(417, 13)
        Me.Label9.TabIndex = 478
        Me.Label9.Text = "Manuel Atama Yapmak veya Atamayı Kaldırmak İçin Dersin Üzerine Çift Tıklayabiliri" & _
    "niz."
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(358, 370)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(287, 13)
        Me.Label8.TabIndex = 477
        Me.Label8.Text = "ADS (Atandığı Ders Sayısı / Atanması Gereken Ders Sayısı) "
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(321, 370)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 476
        Me.Label7.Text = "BILGI: "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(27, 392)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(182, 13)
        Me.Label1.TabIndex = 475
        Me.Label1.Text = "Atama İşlemleri Eksik Olan Öğrenciler"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(27, 370)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(273, 13)
        Me.Label2.TabIndex = 474
        Me.Label2.Text = "Atama İşlemleri Tamamlanan Öğrenciler (Atanan Dersleri)"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(5, 388)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(20, 20)
        Me.Panel3.TabIndex = 473
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(5, 366)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(20, 20)
        Me.Panel2.TabIndex = 472
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6})
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView1.Location = New System.Drawing.Point(5, 3)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1174, 361)
        Me.DataGridView1.TabIndex = 471
        '
        'Column1
        '
        Me.Column1.HeaderText = "ADI SOYADI"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 140
        '
        'Column2
        '
        Me.Column2.HeaderText = "SINIFI"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 70
        '
        'Column3
        '
        Me.Column3.HeaderText = "GÜNÜ"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 120
        '
        'Column4
        '
        Me.Column4.HeaderText = "SECIMLERI"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 380
        '
        'Column5
        '
        Me.Column5.HeaderText = "ATANDIKLARI"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 380
        '
        'Column6
        '
        Me.Column6.HeaderText = "DURUM"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 60
        '
        'GruplarDataGridView
        '
        Me.GruplarDataGridView.AllowUserToAddRows = False
        Me.GruplarDataGridView.AutoGenerateColumns = False
        Me.GruplarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GruplarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.acilan_grup_adeti, Me.mevcudu})
        Me.GruplarDataGridView.DataSource = Me.GruplarBindingSource
        Me.GruplarDataGridView.Location = New System.Drawing.Point(1335, 77)
        Me.GruplarDataGridView.Name = "GruplarDataGridView"
        Me.GruplarDataGridView.Size = New System.Drawing.Size(42, 48)
        Me.GruplarDataGridView.TabIndex = 453
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "grup_adi"
        Me.DataGridViewTextBoxColumn54.HeaderText = "grup_adi"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "hds"
        Me.DataGridViewTextBoxColumn56.HeaderText = "hds"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "ogretmeni"
        Me.DataGridViewTextBoxColumn57.HeaderText = "ogretmeni"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "bransi"
        Me.DataGridViewTextBoxColumn58.HeaderText = "bransi"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "mevcut"
        Me.DataGridViewTextBoxColumn59.HeaderText = "mevcut"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "max_mevcut"
        Me.DataGridViewTextBoxColumn60.HeaderText = "max_mevcut"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'acilan_grup_adeti
        '
        Me.acilan_grup_adeti.DataPropertyName = "acilan_grup_adeti"
        Me.acilan_grup_adeti.HeaderText = "acilan_grup_adeti"
        Me.acilan_grup_adeti.Name = "acilan_grup_adeti"
        '
        'mevcudu
        '
        Me.mevcudu.DataPropertyName = "mevcudu"
        Me.mevcudu.HeaderText = "mevcudu"
        Me.mevcudu.Name = "mevcudu"
        '
        'GruplarBindingSource
        '
        Me.GruplarBindingSource.DataMember = "gruplar"
        Me.GruplarBindingSource.DataSource = Me.Bilsem_dataDataSet1
        '
        'Bilsem_dataDataSet1
        '
        Me.Bilsem_dataDataSet1.DataSetName = "bilsem_dataDataSet1"
        Me.Bilsem_dataDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 446)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(600, 20)
        Me.Label4.TabIndex = 448
        Me.Label4.Text = "OLUSTURULAN GRUPLAR"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.DataGridView2)
        Me.Panel4.Location = New System.Drawing.Point(3, 467)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(600, 185)
        Me.Panel4.TabIndex = 447
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(137, 166)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 473
        Me.Label12.Text = "Label12"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(9, 166)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(122, 13)
        Me.Label11.TabIndex = 472
        Me.Label11.Text = "AÇILAN GRUP SAYISI :"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToResizeColumns = False
        Me.DataGridView2.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.Column7, Me.Column8, Me.Column9, Me.Column10})
        Me.DataGridView2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView2.Location = New System.Drawing.Point(9, 5)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(580, 156)
        Me.DataGridView2.TabIndex = 471
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "GRUP ADI"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 200
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "MEVCUT"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 60
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "HDS"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "OGRETMENI"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 150
        '
        'Column7
        '
        Me.Column7.HeaderText = "BRANSI"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Column8
        '
        Me.Column8.HeaderText = "mevcut"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Visible = False
        '
        'Column9
        '
        Me.Column9.HeaderText = "max mevcut"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Visible = False
        '
        'Column10
        '
        Me.Column10.HeaderText = "acilan grup adeti"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(607, 446)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(426, 20)
        Me.Label5.TabIndex = 450
        Me.Label5.Text = "OGRETMEN DURUMLARI"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.DataGridView3)
        Me.Panel5.Location = New System.Drawing.Point(607, 467)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(426, 185)
        Me.Panel5.TabIndex = 449
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToResizeColumns = False
        Me.DataGridView3.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView3.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView3.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.DataGridView3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView3.Location = New System.Drawing.Point(7, 5)
        Me.DataGridView3.MultiSelect = False
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(410, 156)
        Me.DataGridView3.TabIndex = 471
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "OGRETMEN"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 150
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "BRANSI"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "MAX HDS"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 80
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "HDS"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 60
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(1037, 446)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(153, 20)
        Me.Label6.TabIndex = 451
        Me.Label6.Text = "ATAMA "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Button2)
        Me.Panel6.Controls.Add(Me.Button3)
        Me.Panel6.Controls.Add(Me.Button1)
        Me.Panel6.Location = New System.Drawing.Point(1037, 467)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(153, 185)
        Me.Panel6.TabIndex = 452
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button2.Image = My.Resources.Resources.Wizard
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(12, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(126, 53)
        Me.Button2.TabIndex = 475
        Me.Button2.Text = "       YENİ ATAMA " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       BAŞLAT"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button3.Image = My.Resources.Resources.kaydet
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(12, 124)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(126, 53)
        Me.Button3.TabIndex = 474
        Me.Button3.Text = "         ATAMAYI" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "         KAYDET"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Image = My.Resources.Resources.Wizard
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(12, 65)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(126, 53)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "       ATAMAYA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       DEVAM ET"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'OgrencilerDataGridView
        '
        Me.OgrencilerDataGridView.AllowUserToAddRows = False
        Me.OgrencilerDataGridView.AutoGenerateColumns = False
        Me.OgrencilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OgrencilerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.OgrencilerDataGridView.DataSource = Me.OgrencilerBindingSource
        Me.OgrencilerDataGridView.Location = New System.Drawing.Point(1383, 77)
        Me.OgrencilerDataGridView.Name = "OgrencilerDataGridView"
        Me.OgrencilerDataGridView.Size = New System.Drawing.Size(48, 48)
        Me.OgrencilerDataGridView.TabIndex = 453
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "adi_soyadi"
        Me.DataGridViewTextBoxColumn9.HeaderText = "adi_soyadi"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "sinifi"
        Me.DataGridViewTextBoxColumn10.HeaderText = "sinifi"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "ders_gunu"
        Me.DataGridViewTextBoxColumn11.HeaderText = "ders_gunu"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "secimleri"
        Me.DataGridViewTextBoxColumn12.HeaderText = "secimleri"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "miktar"
        Me.DataGridViewTextBoxColumn13.HeaderText = "miktar"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'OgrencilerBindingSource
        '
        Me.OgrencilerBindingSource.DataMember = "ogrenciler"
        Me.OgrencilerBindingSource.DataSource = Me.Bilsem_dataDataSet1
        '
        'AtamalarDataGridView
        '
        Me.AtamalarDataGridView.AllowUserToAddRows = False
        Me.AtamalarDataGridView.AutoGenerateColumns = False
        Me.AtamalarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AtamalarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50})
        Me.AtamalarDataGridView.DataSource = Me.AtamalarBindingSource
        Me.AtamalarDataGridView.Location = New System.Drawing.Point(1398, 7)
        Me.AtamalarDataGridView.Name = "AtamalarDataGridView"
        Me.AtamalarDataGridView.Size = New System.Drawing.Size(38, 61)
        Me.AtamalarDataGridView.TabIndex = 453
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "ogrenci_adi"
        Me.DataGridViewTextBoxColumn47.HeaderText = "ogrenci_adi"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "ogrenci_sinifi"
        Me.DataGridViewTextBoxColumn48.HeaderText = "ogrenci_sinifi"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "atanan_dersler"
        Me.DataGridViewTextBoxColumn49.HeaderText = "atanan_dersler"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "miktar"
        Me.DataGridViewTextBoxColumn50.HeaderText = "miktar"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'AtamalarBindingSource
        '
        Me.AtamalarBindingSource.DataMember = "atamalar"
        Me.AtamalarBindingSource.DataSource = Me.Bilsem_dataDataSet1
        '
        'Kurum_bilgi1DataGridView
        '
        Me.Kurum_bilgi1DataGridView.AllowUserToAddRows = False
        Me.Kurum_bilgi1DataGridView.AutoGenerateColumns = False
        Me.Kurum_bilgi1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Kurum_bilgi1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, _
            Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, _
            Me.DataGridViewTextBoxColumn53})
        Me.Kurum_bilgi1DataGridView.DataSource = Me.Kurum_bilgi1BindingSource
        Me.Kurum_bilgi1DataGridView.Location = New System.Drawing.Point(1337, 7)
        Me.Kurum_bilgi1DataGridView.Name = "Kurum_bilgi1DataGridView"
        Me.Kurum_bilgi1DataGridView.Size = New System.Drawing.Size(55, 60)
        Me.Kurum_bilgi1DataGridView.TabIndex = 453
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "secim2"
        Me.DataGridViewTextBoxColumn14.HeaderText = "secim2"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "secim3"
        Me.DataGridViewTextBoxColumn15.HeaderText = "secim3"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "secim4"
        Me.DataGridViewTextBoxColumn16.HeaderText = "secim4"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "secim5"
        Me.DataGridViewTextBoxColumn17.HeaderText = "secim5"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "secim6"
        Me.DataGridViewTextBoxColumn18.HeaderText = "secim6"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "secim7"
        Me.DataGridViewTextBoxColumn19.HeaderText = "secim7"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "secim8"
        Me.DataGridViewTextBoxColumn20.HeaderText = "secim8"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "secim9"
        Me.DataGridViewTextBoxColumn21.HeaderText = "secim9"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "secim10"
        Me.DataGridViewTextBoxColumn22.HeaderText = "secim10"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "secim11"
        Me.DataGridViewTextBoxColumn23.HeaderText = "secim11"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "secim12"
        Me.DataGridViewTextBoxColumn24.HeaderText = "secim12"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "max2"
        Me.DataGridViewTextBoxColumn25.HeaderText = "max2"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "max3"
        Me.DataGridViewTextBoxColumn26.HeaderText = "max3"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "max4"
        Me.DataGridViewTextBoxColumn27.HeaderText = "max4"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "max5"
        Me.DataGridViewTextBoxColumn28.HeaderText = "max5"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "max6"
        Me.DataGridViewTextBoxColumn29.HeaderText = "max6"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "max7"
        Me.DataGridViewTextBoxColumn30.HeaderText = "max7"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "max8"
        Me.DataGridViewTextBoxColumn31.HeaderText = "max8"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "max9"
        Me.DataGridViewTextBoxColumn32.HeaderText = "max9"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "max10"
        Me.DataGridViewTextBoxColumn33.HeaderText = "max10"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "max11"
        Me.DataGridViewTextBoxColumn34.HeaderText = "max11"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "max12"
        Me.DataGridViewTextBoxColumn35.HeaderText = "max12"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "kacar2"
        Me.DataGridViewTextBoxColumn36.HeaderText = "kacar2"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "kacar3"
        Me.DataGridViewTextBoxColumn37.HeaderText = "kacar3"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "kacar4"
        Me.DataGridViewTextBoxColumn38.HeaderText = "kacar4"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "kacar5"
        Me.DataGridViewTextBoxColumn39.HeaderText = "kacar5"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "kacar6"
        Me.DataGridViewTextBoxColumn40.HeaderText = "kacar6"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "kacar7"
        Me.DataGridViewTextBoxColumn41.HeaderText = "kacar7"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "kacar8"
        Me.DataGridViewTextBoxColumn42.HeaderText = "kacar8"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "kacar9"
        Me.DataGridViewTextBoxColumn43.HeaderText = "kacar9"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "kacar10"
        Me.DataGridViewTextBoxColumn44.HeaderText = "kacar10"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "kacar11"
        Me.DataGridViewTextBoxColumn45.HeaderText = "kacar11"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "kacar12"
        Me.DataGridViewTextBoxColumn46.HeaderText = "kacar12"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "secim1"
        Me.DataGridViewTextBoxColumn51.HeaderText = "secim1"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "max1"
        Me.DataGridViewTextBoxColumn52.HeaderText = "max1"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "kacar1"
        Me.DataGridViewTextBoxColumn53.HeaderText = "kacar1"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'Kurum_bilgi1BindingSource
        '
        Me.Kurum_bilgi1BindingSource.DataMember = "kurum_bilgi1"
        Me.Kurum_bilgi1BindingSource.DataSource = Me.Bilsem_dataDataSet1
        '
        'OgretmenlerDataGridView
        '
        Me.OgretmenlerDataGridView.AllowUserToAddRows = False
        Me.OgretmenlerDataGridView.AutoGenerateColumns = False
        Me.OgretmenlerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OgretmenlerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63})
        Me.OgretmenlerDataGridView.DataSource = Me.OgretmenlerBindingSource
        Me.OgretmenlerDataGridView.Location = New System.Drawing.Point(1287, 9)
        Me.OgretmenlerDataGridView.Name = "OgretmenlerDataGridView"
        Me.OgretmenlerDataGridView.Size = New System.Drawing.Size(44, 62)
        Me.OgretmenlerDataGridView.TabIndex = 453
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "adi_soyadi"
        Me.DataGridViewTextBoxColumn61.HeaderText = "adi_soyadi"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "bransi"
        Me.DataGridViewTextBoxColumn62.HeaderText = "bransi"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "max_ders"
        Me.DataGridViewTextBoxColumn63.HeaderText = "max_ders"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'OgretmenlerBindingSource
        '
        Me.OgretmenlerBindingSource.DataMember = "ogretmenler"
        Me.OgretmenlerBindingSource.DataSource = Me.Bilsem_dataDataSet1
        '
        'Ogretmen_dersDataGridView
        '
        Me.Ogretmen_dersDataGridView.AllowUserToAddRows = False
        Me.Ogretmen_dersDataGridView.AutoGenerateColumns = False
        Me.Ogretmen_dersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ogretmen_dersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67})
        Me.Ogretmen_dersDataGridView.DataSource = Me.Ogretmen_dersBindingSource
        Me.Ogretmen_dersDataGridView.Location = New System.Drawing.Point(1287, 77)
        Me.Ogretmen_dersDataGridView.Name = "Ogretmen_dersDataGridView"
        Me.Ogretmen_dersDataGridView.Size = New System.Drawing.Size(42, 48)
        Me.Ogretmen_dersDataGridView.TabIndex = 453
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "ogretmen_adi"
        Me.DataGridViewTextBoxColumn64.HeaderText = "ogretmen_adi"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "sinif_duzeyi"
        Me.DataGridViewTextBoxColumn65.HeaderText = "sinif_duzeyi"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "ders_adi"
        Me.DataGridViewTextBoxColumn66.HeaderText = "ders_adi"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "ana_bransi"
        Me.DataGridViewTextBoxColumn67.HeaderText = "ana_bransi"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'Ogretmen_dersBindingSource
        '
        Me.Ogretmen_dersBindingSource.DataMember = "ogretmen_ders"
        Me.Ogretmen_dersBindingSource.DataSource = Me.Bilsem_dataDataSet1
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ExcelBekle.Location = New System.Drawing.Point(419, 281)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(356, 95)
        Me.ExcelBekle.TabIndex = 454
        Me.ExcelBekle.Text = "Ogrencileriniz Aliniyor..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lutfen Bekle" & _
    "yin..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kirmizilar
        '
        Me.kirmizilar.AllowUserToAddRows = False
        Me.kirmizilar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.kirmizilar.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column11})
        Me.kirmizilar.Location = New System.Drawing.Point(1226, 65)
        Me.kirmizilar.Name = "kirmizilar"
        Me.kirmizilar.Size = New System.Drawing.Size(348, 46)
        Me.kirmizilar.TabIndex = 455
        '
        'Column11
        '
        Me.Column11.HeaderText = "dgv1satirno"
        Me.Column11.Name = "Column11"
        '
        'uygunluk
        '
        Me.uygunluk.AllowUserToAddRows = False
        Me.uygunluk.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.uygunluk.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column12, Me.Column14, Me.Column13})
        Me.uygunluk.Location = New System.Drawing.Point(1226, 9)
        Me.uygunluk.Name = "uygunluk"
        Me.uygunluk.Size = New System.Drawing.Size(348, 50)
        Me.uygunluk.TabIndex = 456
        '
        'Column12
        '
        Me.Column12.HeaderText = "OGRETMEN"
        Me.Column12.Name = "Column12"
        '
        'Column14
        '
        Me.Column14.HeaderText = "BRANS"
        Me.Column14.Name = "Column14"
        '
        'Column13
        '
        Me.Column13.HeaderText = "HDS"
        Me.Column13.Name = "Column13"
        '
        'siniftut
        '
        Me.siniftut.AllowUserToAddRows = False
        Me.siniftut.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.siniftut.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column15, Me.Column16, Me.Column17, Me.Column18, Me.Column19})
        Me.siniftut.Location = New System.Drawing.Point(1196, 12)
        Me.siniftut.Name = "siniftut"
        Me.siniftut.Size = New System.Drawing.Size(567, 150)
        Me.siniftut.TabIndex = 457
        '
        'Column15
        '
        Me.Column15.HeaderText = "SINIF ADI"
        Me.Column15.Name = "Column15"
        '
        'Column16
        '
        Me.Column16.HeaderText = "KACINCI"
        Me.Column16.Name = "Column16"
        '
        'Column17
        '
        Me.Column17.HeaderText = "DERSLERI"
        Me.Column17.Name = "Column17"
        '
        'Column18
        '
        Me.Column18.HeaderText = "KAC KISI"
        Me.Column18.Name = "Column18"
        '
        'Column19
        '
        Me.Column19.HeaderText = "KAPASITE"
        Me.Column19.Name = "Column19"
        '
        'sinifatamatut
        '
        Me.sinifatamatut.AllowUserToAddRows = False
        Me.sinifatamatut.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.sinifatamatut.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column20, Me.Column21, Me.Column22})
        Me.sinifatamatut.Location = New System.Drawing.Point(1196, 168)
        Me.sinifatamatut.Name = "sinifatamatut"
        Me.sinifatamatut.Size = New System.Drawing.Size(403, 150)
        Me.sinifatamatut.TabIndex = 458
        '
        'Column20
        '
        Me.Column20.HeaderText = "OGRENCI"
        Me.Column20.Name = "Column20"
        '
        'Column21
        '
        Me.Column21.HeaderText = "KACINCI SINIF (5-6-7...)"
        Me.Column21.Name = "Column21"
        '
        'Column22
        '
        Me.Column22.HeaderText = "ATANDIGI SINIF ADI"
        Me.Column22.Name = "Column22"
        '
        'ogretmenatamatut
        '
        Me.ogretmenatamatut.AllowUserToAddRows = False
        Me.ogretmenatamatut.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ogretmenatamatut.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.Column23})
        Me.ogretmenatamatut.Location = New System.Drawing.Point(1196, 324)
        Me.ogretmenatamatut.Name = "ogretmenatamatut"
        Me.ogretmenatamatut.Size = New System.Drawing.Size(403, 150)
        Me.ogretmenatamatut.TabIndex = 459
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.HeaderText = "OGRETMEN"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.HeaderText = "BRANS"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.HeaderText = "DERSLERI"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'Column23
        '
        Me.Column23.HeaderText = "HDSLER"
        Me.Column23.Name = "Column23"
        '
        'sinifdersatamatut
        '
        Me.sinifdersatamatut.AllowUserToAddRows = False
        Me.sinifdersatamatut.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.sinifdersatamatut.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72})
        Me.sinifdersatamatut.Location = New System.Drawing.Point(1196, 479)
        Me.sinifdersatamatut.Name = "sinifdersatamatut"
        Me.sinifdersatamatut.Size = New System.Drawing.Size(403, 150)
        Me.sinifdersatamatut.TabIndex = 460
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.HeaderText = "SINIF"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.HeaderText = "DERS ADI"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.HeaderText = "HDS"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        '
        'OgrencilerTableAdapter
        '
        Me.OgrencilerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.atama_ders_adlariTableAdapter = Nothing
        Me.TableAdapterManager.atama_ogrenci_sinifTableAdapter = Nothing
        Me.TableAdapterManager.atama_ogretmen_dersTableAdapter = Nothing
        Me.TableAdapterManager.atama_sinif_dersTableAdapter = Nothing
        Me.TableAdapterManager.atamalarTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.gruplarTableAdapter = Nothing
        Me.TableAdapterManager.kurum_bilgi1TableAdapter = Nothing
        Me.TableAdapterManager.kurum_bilgiTableAdapter = Nothing
        Me.TableAdapterManager.ogrencilerTableAdapter = Me.OgrencilerTableAdapter
        Me.TableAdapterManager.ogretmen_dersTableAdapter = Nothing
        Me.TableAdapterManager.ogretmenlerTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DalneFen.bilsem_dataDataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.verilen_derslerTableAdapter = Nothing
        '
        'AtamalarTableAdapter
        '
        Me.AtamalarTableAdapter.ClearBeforeFill = True
        '
        'Kurum_bilgi1TableAdapter
        '
        Me.Kurum_bilgi1TableAdapter.ClearBeforeFill = True
        '
        'GruplarTableAdapter
        '
        Me.GruplarTableAdapter.ClearBeforeFill = True
        '
        'OgretmenlerTableAdapter
        '
        Me.OgretmenlerTableAdapter.ClearBeforeFill = True
        '
        'Ogretmen_dersTableAdapter
        '
        Me.Ogretmen_dersTableAdapter.ClearBeforeFill = True
        '
        'Atama_ogrenci_sinifBindingSource
        '
        Me.Atama_ogrenci_sinifBindingSource.DataMember = "atama_ogrenci_sinif"
        Me.Atama_ogrenci_sinifBindingSource.DataSource = Me.Bilsem_dataDataSet1
        '
        'Atama_ogrenci_sinifTableAdapter
        '
        Me.Atama_ogrenci_sinifTableAdapter.ClearBeforeFill = True
        '
        'Atama_ogrenci_sinifDataGridView
        '
        Me.Atama_ogrenci_sinifDataGridView.AllowUserToAddRows = False
        Me.Atama_ogrenci_sinifDataGridView.AutoGenerateColumns = False
        Me.Atama_ogrenci_sinifDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Atama_ogrenci_sinifDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75})
        Me.Atama_ogrenci_sinifDataGridView.DataSource = Me.Atama_ogrenci_sinifBindingSource
        Me.Atama_ogrenci_sinifDataGridView.Location = New System.Drawing.Point(1605, 168)
        Me.Atama_ogrenci_sinifDataGridView.Name = "Atama_ogrenci_sinifDataGridView"
        Me.Atama_ogrenci_sinifDataGridView.Size = New System.Drawing.Size(300, 143)
        Me.Atama_ogrenci_sinifDataGridView.TabIndex = 460
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "adi"
        Me.DataGridViewTextBoxColumn73.HeaderText = "adi"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "sinifi"
        Me.DataGridViewTextBoxColumn74.HeaderText = "sinifi"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "atandigi_sinif"
        Me.DataGridViewTextBoxColumn75.HeaderText = "atandigi_sinif"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        '
        'Atama_ogretmen_dersBindingSource
        '
        Me.Atama_ogretmen_dersBindingSource.DataMember = "atama_ogretmen_ders"
        Me.Atama_ogretmen_dersBindingSource.DataSource = Me.Bilsem_dataDataSet1
        '
        'Atama_ogretmen_dersTableAdapter
        '
        Me.Atama_ogretmen_dersTableAdapter.ClearBeforeFill = True
        '
        'Atama_ogretmen_dersDataGridView
        '
        Me.Atama_ogretmen_dersDataGridView.AllowUserToAddRows = False
        Me.Atama_ogretmen_dersDataGridView.AutoGenerateColumns = False
        Me.Atama_ogretmen_dersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Atama_ogretmen_dersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79})
        Me.Atama_ogretmen_dersDataGridView.DataSource = Me.Atama_ogretmen_dersBindingSource
        Me.Atama_ogretmen_dersDataGridView.Location = New System.Drawing.Point(1605, 317)
        Me.Atama_ogretmen_dersDataGridView.Name = "Atama_ogretmen_dersDataGridView"
        Me.Atama_ogretmen_dersDataGridView.Size = New System.Drawing.Size(300, 149)
        Me.Atama_ogretmen_dersDataGridView.TabIndex = 460
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "adi"
        Me.DataGridViewTextBoxColumn76.HeaderText = "adi"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "bransi"
        Me.DataGridViewTextBoxColumn77.HeaderText = "bransi"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "dersler"
        Me.DataGridViewTextBoxColumn78.HeaderText = "dersler"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "hdsler"
        Me.DataGridViewTextBoxColumn79.HeaderText = "hdsler"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'Atama_sinif_dersBindingSource
        '
        Me.Atama_sinif_dersBindingSource.DataMember = "atama_sinif_ders"
        Me.Atama_sinif_dersBindingSource.DataSource = Me.Bilsem_dataDataSet1
        '
        'Atama_sinif_dersTableAdapter
        '
        Me.Atama_sinif_dersTableAdapter.ClearBeforeFill = True
        '
        'Atama_sinif_dersDataGridView
        '
        Me.Atama_sinif_dersDataGridView.AllowUserToAddRows = False
        Me.Atama_sinif_dersDataGridView.AutoGenerateColumns = False
        Me.Atama_sinif_dersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Atama_sinif_dersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82})
        Me.Atama_sinif_dersDataGridView.DataSource = Me.Atama_sinif_dersBindingSource
        Me.Atama_sinif_dersDataGridView.Location = New System.Drawing.Point(1605, 472)
        Me.Atama_sinif_dersDataGridView.Name = "Atama_sinif_dersDataGridView"
        Me.Atama_sinif_dersDataGridView.Size = New System.Drawing.Size(300, 124)
        Me.Atama_sinif_dersDataGridView.TabIndex = 460
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "sinif"
        Me.DataGridViewTextBoxColumn80.HeaderText = "sinif"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "ders_adi"
        Me.DataGridViewTextBoxColumn81.HeaderText = "ders_adi"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "hds"
        Me.DataGridViewTextBoxColumn82.HeaderText = "hds"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        '
        'Atama_ders_adlariBindingSource
        '
        Me.Atama_ders_adlariBindingSource.DataMember = "atama_ders_adlari"
        Me.Atama_ders_adlariBindingSource.DataSource = Me.Bilsem_dataDataSet1
        '
        'Atama_ders_adlariTableAdapter
        '
        Me.Atama_ders_adlariTableAdapter.ClearBeforeFill = True
        '
        'Atama_ders_adlariDataGridView
        '
        Me.Atama_ders_adlariDataGridView.AllowUserToAddRows = False
        Me.Atama_ders_adlariDataGridView.AutoGenerateColumns = False
        Me.Atama_ders_adlariDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Atama_ders_adlariDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85})
        Me.Atama_ders_adlariDataGridView.DataSource = Me.Atama_ders_adlariBindingSource
        Me.Atama_ders_adlariDataGridView.Location = New System.Drawing.Point(1017, 684)
        Me.Atama_ders_adlariDataGridView.Name = "Atama_ders_adlariDataGridView"
        Me.Atama_ders_adlariDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.Atama_ders_adlariDataGridView.TabIndex = 460
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "ders_adi"
        Me.DataGridViewTextBoxColumn83.HeaderText = "ders_adi"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "kisa_adi"
        Me.DataGridViewTextBoxColumn84.HeaderText = "kisa_adi"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "hds"
        Me.DataGridViewTextBoxColumn85.HeaderText = "hds"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        '
        'dersadlari
        '
        Me.dersadlari.AllowUserToAddRows = False
        Me.dersadlari.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dersadlari.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column24, Me.Column25, Me.Column26})
        Me.dersadlari.Location = New System.Drawing.Point(1196, 635)
        Me.dersadlari.Name = "dersadlari"
        Me.dersadlari.Size = New System.Drawing.Size(364, 77)
        Me.dersadlari.TabIndex = 461
        '
        'Column24
        '
        Me.Column24.HeaderText = "DERS ADI"
        Me.Column24.Name = "Column24"
        '
        'Column25
        '
        Me.Column25.HeaderText = "KISA ADI"
        Me.Column25.Name = "Column25"
        '
        'Column26
        '
        Me.Column26.HeaderText = "HDS"
        Me.Column26.Name = "Column26"
        '
        'duzeytut
        '
        Me.duzeytut.AllowUserToAddRows = False
        Me.duzeytut.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.duzeytut.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column27, Me.Column28})
        Me.duzeytut.Location = New System.Drawing.Point(1756, 12)
        Me.duzeytut.Name = "duzeytut"
        Me.duzeytut.Size = New System.Drawing.Size(281, 150)
        Me.duzeytut.TabIndex = 462
        '
        'Column27
        '
        Me.Column27.HeaderText = "sinifadi"
        Me.Column27.Name = "Column27"
        '
        'Column28
        '
        Me.Column28.HeaderText = "sonduzey"
        Me.Column28.Name = "Column28"
        '
        'sinifdersicin
        '
        Me.sinifdersicin.AllowUserToAddRows = False
        Me.sinifdersicin.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.sinifdersicin.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.Column29, Me.Column30})
        Me.sinifdersicin.Location = New System.Drawing.Point(13, 721)
        Me.sinifdersicin.Name = "sinifdersicin"
        Me.sinifdersicin.Size = New System.Drawing.Size(464, 150)
        Me.sinifdersicin.TabIndex = 463
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.HeaderText = "ESKI ADI"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.HeaderText = "YENI ADI"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        '
        'Column29
        '
        Me.Column29.HeaderText = "MAX HDS"
        Me.Column29.Name = "Column29"
        '
        'Column30
        '
        Me.Column30.HeaderText = "KAÇ VERILDI"
        Me.Column30.Name = "Column30"
        '
        'kuyrugu1ler
        '
        Me.kuyrugu1ler.AllowUserToAddRows = False
        Me.kuyrugu1ler.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.kuyrugu1ler.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn92})
        Me.kuyrugu1ler.Location = New System.Drawing.Point(483, 721)
        Me.kuyrugu1ler.Name = "kuyrugu1ler"
        Me.kuyrugu1ler.Size = New System.Drawing.Size(464, 150)
        Me.kuyrugu1ler.TabIndex = 464
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.HeaderText = "ESKI ADI"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.HeaderText = "YENI ADI"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.HeaderText = "MAX HDS"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1194, 655)
        Me.Controls.Add(Me.kuyrugu1ler)
        Me.Controls.Add(Me.sinifdersicin)
        Me.Controls.Add(Me.duzeytut)
        Me.Controls.Add(Me.dersadlari)
        Me.Controls.Add(Me.Atama_ders_adlariDataGridView)
        Me.Controls.Add(Me.Atama_sinif_dersDataGridView)
        Me.Controls.Add(Me.Atama_ogretmen_dersDataGridView)
        Me.Controls.Add(Me.Atama_ogrenci_sinifDataGridView)
        Me.Controls.Add(Me.sinifdersatamatut)
        Me.Controls.Add(Me.ogretmenatamatut)
        Me.Controls.Add(Me.sinifatamatut)
        Me.Controls.Add(Me.siniftut)
        Me.Controls.Add(Me.GruplarDataGridView)
        Me.Controls.Add(Me.OgrencilerDataGridView)
        Me.Controls.Add(Me.uygunluk)
        Me.Controls.Add(Me.kirmizilar)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Ogretmen_dersDataGridView)
        Me.Controls.Add(Me.OgretmenlerDataGridView)
        Me.Controls.Add(Me.Kurum_bilgi1DataGridView)
        Me.Controls.Add(Me.AtamalarDataGridView)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OGRENCI GRUPLAMA"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GruplarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GruplarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bilsem_dataDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.OgrencilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AtamalarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AtamalarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kurum_bilgi1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kurum_bilgi1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ogretmen_dersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ogretmen_dersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kirmizilar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uygunluk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.siniftut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sinifatamatut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ogretmenatamatut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sinifdersatamatut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Atama_ogrenci_sinifBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Atama_ogrenci_sinifDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Atama_ogretmen_dersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Atama_ogretmen_dersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Atama_sinif_dersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Atama_sinif_dersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Atama_ders_adlariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Atama_ders_adlariDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dersadlari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.duzeytut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sinifdersicin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kuyrugu1ler, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
