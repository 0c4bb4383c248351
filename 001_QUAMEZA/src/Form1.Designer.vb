Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chksil = New System.Windows.Forms.CheckBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pbaktif = New System.Windows.Forms.ProgressBar()
        Me.pbgenel = New System.Windows.Forms.ProgressBar()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.tabaktarim = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.CariKoduDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CariAdiDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YetkiliDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Adres1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Adres2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tel1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tel2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CepDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IlDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IlceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RiskLimitiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FiyatGrupDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CariTipiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VergiDairesiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VergiNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aciklama1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aciklama2DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aciklama3DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Iskonto1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Iskonto2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Iskonto3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VadeGunDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GunAyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BorcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AlacakDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BakiyeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBLCARIKARTLARBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PocketDataSet = New ALVAVEX.PocketDataSet()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.CariKoduDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CariAdiDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TarihDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IslemTipiDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AciklamaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BorcDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AlacakDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MakbuzNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaturaNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KasaTipiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KasaKoduDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KasaAdiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PocketIslemNoDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBLCARIISLEMLERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.FisNoDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CariKoduDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CariAdiDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IslemTarihiDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IslemTipiDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KdvHDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aciklama1DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aciklama2DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aciklama3DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EkIsk1DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EkIsk2DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EkIsk3DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EkIsk1TutarDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EkIsk2TutarDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EkIsk3TutarDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TutarDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EkIskTutarDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SatirIskTutarDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KdvTutarDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GenelTutarDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PocketIslemNoDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBLSTOKHARDETBAGBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView6 = New System.Windows.Forms.DataGridView()
        Me.StokKoduDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StokAdiDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaturaMiktariDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BirimDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KdvsizBirimFiyatDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KdvliBirimFiyatDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Isk1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Isk2DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Isk3DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Isk4DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EkIsk1DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EkIsk2DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EkIsk3DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KdvOraniDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IsksizTutarDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SatirIskTutarDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EkIskTutarDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IskTutarDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KdvTutarDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GenelTutarDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PocketIslemNoDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBLSTOKHARBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.FisNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CariKoduDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CariAdiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IslemTarihiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IslemTipiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KdvHDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AcikKapaliDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VadeGunDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aciklama1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aciklama2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Aciklama3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EkIsk1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EkIsk2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EkIsk3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EkIsk1TutarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EkIsk2TutarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EkIsk3TutarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TutarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EkIskTutarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SatirIskTutarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KdvTutarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GenelTutarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PocketIslemNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBLSTOKHARDETBAGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView7 = New System.Windows.Forms.DataGridView()
        Me.NoidDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BordroNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TarihDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CariKoduDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CariAdiDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EvrakTuruDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TutarDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IslemNoDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PocketIslemNoDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBLBORDROBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView8 = New System.Windows.Forms.DataGridView()
        Me.NoidDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BordroNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EvrakNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PortfoyNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EvrakTuruDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EvrakDurumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TarihDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CariKoduDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CariAdiDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VadeTarihiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TutarDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CiroDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BorcluDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OdemeYeriDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VergiDairesiDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VergiNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HesapNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BankaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DurumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ParcaliDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ParcaliBakiyeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IslemNoDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PocketIslemNoDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBLCEKSENETBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.DataGridView9 = New System.Windows.Forms.DataGridView()
        Me.NoidDataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GGKoduDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GGAdiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TarihDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IslemTuruDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BADataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BorcDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AlacakDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KarsiHesapDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CariKoduDataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CariAdiDataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KasaKoduDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KasaAdiDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IslemNoDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PocketIslemNoDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AciklamaDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBLGELIRGIDERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.chkgps = New System.Windows.Forms.CheckBox()
        Me.DataGridView10 = New System.Windows.Forms.DataGridView()
        Me.NoidDataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CariKoduDataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CariAdiDataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TarihDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AciklamaDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZiyaretSaatiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PocketIslemNoDataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBLZIYARETBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tabdepovirman = New System.Windows.Forms.TabPage()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView11 = New System.Windows.Forms.DataGridView()
        Me.TarihDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FisNoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CikisDepoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GirisDepoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PocketIslemNoDataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBLDEPOHARDETBAGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView12 = New System.Windows.Forms.DataGridView()
        Me.FisNoDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StokKoduDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StokAdiDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MiktarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaturaMiktariDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BirimDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DepoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PocketIslemNoDataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TBLSTOKHARBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLKASAHAREKETLERIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLSTOKHARDETBAGTableAdapter = New QUAMEZA.PocketDataSetTableAdapters.TBLSTOKHARDETBAGTableAdapter()
        Me.TBLCARIKARTLARTableAdapter = New QUAMEZA.PocketDataSetTableAdapters.TBLCARIKARTLARTableAdapter()
        Me.TBLCARIISLEMLERTableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLCARIISLEMLERTableAdapter()
        Me.TBLBORDROTableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLBORDROTableAdapter()
        Me.TBLCEKSENETTableAdapter = New QUAMEZA.PocketDataSetTableAdapters.TBLCEKSENETTableAdapter()
        Me.TBLGELIRGIDERTableAdapter = New QUAMEZA.PocketDataSetTableAdapters.TBLGELIRGIDERTableAdapter()
        Me.TBLZIYARETTableAdapter = New QUAMEZA.PocketDataSetTableAdapters.TBLZIYARETTableAdapter()
        Me.TBLSABITLERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLSABITLERTableAdapter = New QUAMEZA.PocketDataSetTableAdapters.TBLSABITLERTableAdapter()
        Me.TBLKASABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLKASATableAdapter = New QUAMEZA.PocketDataSetTableAdapters.TBLKASATableAdapter()
        Me.TBLKASAHAREKETLERITableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLKASAHAREKETLERITableAdapter()
        Me.TBLYETKILERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLYETKILERTableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLYETKILERTableAdapter()
        Me.TBLSTOKKARTLARIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLSTOKKARTLARITableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLSTOKKARTLARITableAdapter()
        Me.TBLDEPOHARDETBAGTableAdapter = New QUAMEZA.PocketDataSetTableAdapters.TBLDEPOHARDETBAGTableAdapter()
        Me.TBLCARICLUBKARTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLCARICLUBKARTTableAdapter = New QUAMEZA.PocketDataSetTableAdapters.TBLCARICLUBKARTTableAdapter()
        Me.TBLSTOKHARTableAdapter = New QUAMEZA.PocketDataSetTableAdapters.TBLSTOKHARTableAdapter()
        Me.PocketDataDataSet = New ALVAVEX.PocketDataSet()
        Me.TBLCARIBARKODLARIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLCARIBARKODLARITableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLCARIBARKODLARITableAdapter()
        Me.Panel1.SuspendLayout()
        Me.tabaktarim.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLCARIKARTLARBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLCARIISLEMLERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLSTOKHARDETBAGBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLSTOKHARBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLSTOKHARDETBAGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLBORDROBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLCEKSENETBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLGELIRGIDERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGridView10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLZIYARETBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabdepovirman.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        CType(Me.DataGridView11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLDEPOHARDETBAGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLSTOKHARBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLKASAHAREKETLERIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLSABITLERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLKASABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLYETKILERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLSTOKKARTLARIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLCARICLUBKARTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PocketDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLCARIBARKODLARIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.chksil)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.pbaktif)
        Me.Panel1.Controls.Add(Me.pbgenel)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 464)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(784, 100)
        Me.Panel1.TabIndex = 0
        '
        'chksil
        '
        Me.chksil.AutoSize = True
        Me.chksil.Checked = True
        Me.chksil.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chksil.Location = New System.Drawing.Point(120, 8)
        Me.chksil.Name = "chksil"
        Me.chksil.Size = New System.Drawing.Size(139, 17)
        Me.chksil.TabIndex = 7
        Me.chksil.Text = "Terminaldeki Kayıtları Sil"
        Me.chksil.UseVisualStyleBackColor = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(557, 6)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(110, 20)
        Me.DateTimePicker1.TabIndex = 6
        Me.DateTimePicker1.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(117, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(550, 17)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Aktarım Yapılıyor..."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'pbaktif
        '
        Me.pbaktif.Location = New System.Drawing.Point(117, 31)
        Me.pbaktif.Maximum = 7
        Me.pbaktif.Name = "pbaktif"
        Me.pbaktif.Size = New System.Drawing.Size(550, 26)
        Me.pbaktif.Step = 0
        Me.pbaktif.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbaktif.TabIndex = 4
        Me.pbaktif.Visible = False
        '
        'pbgenel
        '
        Me.pbgenel.Location = New System.Drawing.Point(117, 62)
        Me.pbgenel.Name = "pbgenel"
        Me.pbgenel.Size = New System.Drawing.Size(550, 26)
        Me.pbgenel.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbgenel.TabIndex = 3
        Me.pbgenel.Visible = False
        '
        'Button3
        '
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button3.Location = New System.Drawing.Point(673, 0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(111, 100)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Kapat"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button2.Location = New System.Drawing.Point(0, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(111, 100)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Veritabanı Yaz"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'tabaktarim
        '
        Me.tabaktarim.Controls.Add(Me.TabPage3)
        Me.tabaktarim.Controls.Add(Me.TabPage4)
        Me.tabaktarim.Controls.Add(Me.TabPage2)
        Me.tabaktarim.Controls.Add(Me.TabPage1)
        Me.tabaktarim.Controls.Add(Me.TabPage5)
        Me.tabaktarim.Controls.Add(Me.TabPage6)
        Me.tabaktarim.Controls.Add(Me.TabPage7)
        Me.tabaktarim.Controls.Add(Me.tabdepovirman)
        Me.tabaktarim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabaktarim.Location = New System.Drawing.Point(0, 0)
        Me.tabaktarim.Name = "tabaktarim"
        Me.tabaktarim.SelectedIndex = 0
        Me.tabaktarim.Size = New System.Drawing.Size(784, 464)
        Me.tabaktarim.TabIndex = 1
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DataGridView3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(776, 438)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Yeni Cari Kartlar"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CariKoduDataGridViewTextBoxColumn2, Me.CariAdiDataGridViewTextBoxColumn2, Me.YetkiliDataGridViewTextBoxColumn, Me.Adres1DataGridViewTextBoxColumn, Me.Adres2DataGridViewTextBoxColumn, Me.Tel1DataGridViewTextBoxColumn, Me.Tel2DataGridViewTextBoxColumn, Me.CepDataGridViewTextBoxColumn, Me.IlDataGridViewTextBoxColumn, Me.IlceDataGridViewTextBoxColumn, Me.RiskLimitiDataGridViewTextBoxColumn, Me.FiyatGrupDataGridViewTextBoxColumn, Me.CariTipiDataGridViewTextBoxColumn, Me.VergiDairesiDataGridViewTextBoxColumn, Me.VergiNoDataGridViewTextBoxColumn, Me.Aciklama1DataGridViewTextBoxColumn1, Me.Aciklama2DataGridViewTextBoxColumn1, Me.Aciklama3DataGridViewTextBoxColumn1, Me.Iskonto1DataGridViewTextBoxColumn, Me.Iskonto2DataGridViewTextBoxColumn, Me.Iskonto3DataGridViewTextBoxColumn, Me.VadeGunDataGridViewTextBoxColumn1, Me.GunAyDataGridViewTextBoxColumn, Me.BorcDataGridViewTextBoxColumn, Me.AlacakDataGridViewTextBoxColumn, Me.BakiyeDataGridViewTextBoxColumn})
        Me.DataGridView3.DataSource = Me.TBLCARIKARTLARBindingSource
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(776, 438)
        Me.DataGridView3.TabIndex = 0
        '
        'CariKoduDataGridViewTextBoxColumn2
        '
        Me.CariKoduDataGridViewTextBoxColumn2.DataPropertyName = "CariKodu"
        Me.CariKoduDataGridViewTextBoxColumn2.HeaderText = "Cari Kodu"
        Me.CariKoduDataGridViewTextBoxColumn2.Name = "CariKoduDataGridViewTextBoxColumn2"
        Me.CariKoduDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'CariAdiDataGridViewTextBoxColumn2
        '
        Me.CariAdiDataGridViewTextBoxColumn2.DataPropertyName = "CariAdi"
        Me.CariAdiDataGridViewTextBoxColumn2.HeaderText = "Cari Adı"
        Me.CariAdiDataGridViewTextBoxColumn2.Name = "CariAdiDataGridViewTextBoxColumn2"
        Me.CariAdiDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'YetkiliDataGridViewTextBoxColumn
        '
        Me.YetkiliDataGridViewTextBoxColumn.DataPropertyName = "Yetkili"
        Me.YetkiliDataGridViewTextBoxColumn.HeaderText = "Yetkili"
        Me.YetkiliDataGridViewTextBoxColumn.Name = "YetkiliDataGridViewTextBoxColumn"
        Me.YetkiliDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Adres1DataGridViewTextBoxColumn
        '
        Me.Adres1DataGridViewTextBoxColumn.DataPropertyName = "Adres1"
        Me.Adres1DataGridViewTextBoxColumn.HeaderText = "Adres-1"
        Me.Adres1DataGridViewTextBoxColumn.Name = "Adres1DataGridViewTextBoxColumn"
        Me.Adres1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Adres2DataGridViewTextBoxColumn
        '
        Me.Adres2DataGridViewTextBoxColumn.DataPropertyName = "Adres2"
        Me.Adres2DataGridViewTextBoxColumn.HeaderText = "Adres-2"
        Me.Adres2DataGridViewTextBoxColumn.Name = "Adres2DataGridViewTextBoxColumn"
        Me.Adres2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Tel1DataGridViewTextBoxColumn
        '
        Me.Tel1DataGridViewTextBoxColumn.DataPropertyName = "Tel1"
        Me.Tel1DataGridViewTextBoxColumn.HeaderText = "Tel-1"
        Me.Tel1DataGridViewTextBoxColumn.Name = "Tel1DataGridViewTextBoxColumn"
        Me.Tel1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Tel2DataGridViewTextBoxColumn
        '
        Me.Tel2DataGridViewTextBoxColumn.DataPropertyName = "Tel2"
        Me.Tel2DataGridViewTextBoxColumn.HeaderText = "Tel-2"
        Me.Tel2DataGridViewTextBoxColumn.Name = "Tel2DataGridViewTextBoxColumn"
        Me.Tel2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'CepDataGridViewTextBoxColumn
        '
        Me.CepDataGridViewTextBoxColumn.DataPropertyName = "Cep"
        Me.CepDataGridViewTextBoxColumn.HeaderText = "Cep"
        Me.CepDataGridViewTextBoxColumn.Name = "CepDataGridViewTextBoxColumn"
        Me.CepDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IlDataGridViewTextBoxColumn
        '
        Me.IlDataGridViewTextBoxColumn.DataPropertyName = "Il"
        Me.IlDataGridViewTextBoxColumn.HeaderText = "İl"
        Me.IlDataGridViewTextBoxColumn.Name = "IlDataGridViewTextBoxColumn"
        Me.IlDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IlceDataGridViewTextBoxColumn
        '
        Me.IlceDataGridViewTextBoxColumn.DataPropertyName = "Ilce"
        Me.IlceDataGridViewTextBoxColumn.HeaderText = "İlçe"
        Me.IlceDataGridViewTextBoxColumn.Name = "IlceDataGridViewTextBoxColumn"
        Me.IlceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RiskLimitiDataGridViewTextBoxColumn
        '
        Me.RiskLimitiDataGridViewTextBoxColumn.DataPropertyName = "RiskLimiti"
        Me.RiskLimitiDataGridViewTextBoxColumn.HeaderText = "Risk Limiti"
        Me.RiskLimitiDataGridViewTextBoxColumn.Name = "RiskLimitiDataGridViewTextBoxColumn"
        Me.RiskLimitiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FiyatGrupDataGridViewTextBoxColumn
        '
        Me.FiyatGrupDataGridViewTextBoxColumn.DataPropertyName = "FiyatGrup"
        Me.FiyatGrupDataGridViewTextBoxColumn.HeaderText = "Fiyat Grup"
        Me.FiyatGrupDataGridViewTextBoxColumn.Name = "FiyatGrupDataGridViewTextBoxColumn"
        Me.FiyatGrupDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CariTipiDataGridViewTextBoxColumn
        '
        Me.CariTipiDataGridViewTextBoxColumn.DataPropertyName = "CariTipi"
        Me.CariTipiDataGridViewTextBoxColumn.HeaderText = "Cari Tipi"
        Me.CariTipiDataGridViewTextBoxColumn.Name = "CariTipiDataGridViewTextBoxColumn"
        Me.CariTipiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VergiDairesiDataGridViewTextBoxColumn
        '
        Me.VergiDairesiDataGridViewTextBoxColumn.DataPropertyName = "VergiDairesi"
        Me.VergiDairesiDataGridViewTextBoxColumn.HeaderText = "V.Dairesi"
        Me.VergiDairesiDataGridViewTextBoxColumn.Name = "VergiDairesiDataGridViewTextBoxColumn"
        Me.VergiDairesiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VergiNoDataGridViewTextBoxColumn
        '
        Me.VergiNoDataGridViewTextBoxColumn.DataPropertyName = "VergiNo"
        Me.VergiNoDataGridViewTextBoxColumn.HeaderText = "Vergi No"
        Me.VergiNoDataGridViewTextBoxColumn.Name = "VergiNoDataGridViewTextBoxColumn"
        Me.VergiNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Aciklama1DataGridViewTextBoxColumn1
        '
        Me.Aciklama1DataGridViewTextBoxColumn1.DataPropertyName = "Aciklama1"
        Me.Aciklama1DataGridViewTextBoxColumn1.HeaderText = "Açıklama-1"
        Me.Aciklama1DataGridViewTextBoxColumn1.Name = "Aciklama1DataGridViewTextBoxColumn1"
        Me.Aciklama1DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Aciklama2DataGridViewTextBoxColumn1
        '
        Me.Aciklama2DataGridViewTextBoxColumn1.DataPropertyName = "Aciklama2"
        Me.Aciklama2DataGridViewTextBoxColumn1.HeaderText = "Açıklama-2"
        Me.Aciklama2DataGridViewTextBoxColumn1.Name = "Aciklama2DataGridViewTextBoxColumn1"
        Me.Aciklama2DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Aciklama3DataGridViewTextBoxColumn1
        '
        Me.Aciklama3DataGridViewTextBoxColumn1.DataPropertyName = "Aciklama3"
        Me.Aciklama3DataGridViewTextBoxColumn1.HeaderText = "Açıklama-3"
        Me.Aciklama3DataGridViewTextBoxColumn1.Name = "Aciklama3DataGridViewTextBoxColumn1"
        Me.Aciklama3DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Iskonto1DataGridViewTextBoxColumn
        '
        Me.Iskonto1DataGridViewTextBoxColumn.DataPropertyName = "Iskonto1"
        Me.Iskonto1DataGridViewTextBoxColumn.HeaderText = "İsk-1"
        Me.Iskonto1DataGridViewTextBoxColumn.Name = "Iskonto1DataGridViewTextBoxColumn"
        Me.Iskonto1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Iskonto2DataGridViewTextBoxColumn
        '
        Me.Iskonto2DataGridViewTextBoxColumn.DataPropertyName = "Iskonto2"
        Me.Iskonto2DataGridViewTextBoxColumn.HeaderText = "İsk-2"
        Me.Iskonto2DataGridViewTextBoxColumn.Name = "Iskonto2DataGridViewTextBoxColumn"
        Me.Iskonto2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Iskonto3DataGridViewTextBoxColumn
        '
        Me.Iskonto3DataGridViewTextBoxColumn.DataPropertyName = "Iskonto3"
        Me.Iskonto3DataGridViewTextBoxColumn.HeaderText = "İsk-3"
        Me.Iskonto3DataGridViewTextBoxColumn.Name = "Iskonto3DataGridViewTextBoxColumn"
        Me.Iskonto3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'VadeGunDataGridViewTextBoxColumn1
        '
        Me.VadeGunDataGridViewTextBoxColumn1.DataPropertyName = "VadeGun"
        Me.VadeGunDataGridViewTextBoxColumn1.HeaderText = "Vade Gün"
        Me.VadeGunDataGridViewTextBoxColumn1.Name = "VadeGunDataGridViewTextBoxColumn1"
        Me.VadeGunDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'GunAyDataGridViewTextBoxColumn
        '
        Me.GunAyDataGridViewTextBoxColumn.DataPropertyName = "GunAy"
        Me.GunAyDataGridViewTextBoxColumn.HeaderText = "Gün Ay"
        Me.GunAyDataGridViewTextBoxColumn.Name = "GunAyDataGridViewTextBoxColumn"
        Me.GunAyDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BorcDataGridViewTextBoxColumn
        '
        Me.BorcDataGridViewTextBoxColumn.DataPropertyName = "Borc"
        Me.BorcDataGridViewTextBoxColumn.HeaderText = "Borç"
        Me.BorcDataGridViewTextBoxColumn.Name = "BorcDataGridViewTextBoxColumn"
        Me.BorcDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AlacakDataGridViewTextBoxColumn
        '
        Me.AlacakDataGridViewTextBoxColumn.DataPropertyName = "Alacak"
        Me.AlacakDataGridViewTextBoxColumn.HeaderText = "Alacak"
        Me.AlacakDataGridViewTextBoxColumn.Name = "AlacakDataGridViewTextBoxColumn"
        Me.AlacakDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BakiyeDataGridViewTextBoxColumn
        '
        Me.BakiyeDataGridViewTextBoxColumn.DataPropertyName = "Bakiye"
        Me.BakiyeDataGridViewTextBoxColumn.HeaderText = "Bakiye"
        Me.BakiyeDataGridViewTextBoxColumn.Name = "BakiyeDataGridViewTextBoxColumn"
        Me.BakiyeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TBLCARIKARTLARBindingSource
        '
        Me.TBLCARIKARTLARBindingSource.DataMember = "TBLCARIKARTLAR"
        Me.TBLCARIKARTLARBindingSource.DataSource = Me.PocketDataSet
        '
        'PocketDataSet
        '
        Me.PocketDataSet.DataSetName = "PocketDataSet"
        Me.PocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.DataGridView4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(776, 438)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Cari Hareketler"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToDeleteRows = False
        Me.DataGridView4.AutoGenerateColumns = False
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CariKoduDataGridViewTextBoxColumn3, Me.CariAdiDataGridViewTextBoxColumn3, Me.TarihDataGridViewTextBoxColumn, Me.IslemTipiDataGridViewTextBoxColumn2, Me.AciklamaDataGridViewTextBoxColumn, Me.BADataGridViewTextBoxColumn, Me.BorcDataGridViewTextBoxColumn1, Me.AlacakDataGridViewTextBoxColumn1, Me.MakbuzNoDataGridViewTextBoxColumn, Me.FaturaNoDataGridViewTextBoxColumn, Me.KasaTipiDataGridViewTextBoxColumn, Me.KasaKoduDataGridViewTextBoxColumn, Me.KasaAdiDataGridViewTextBoxColumn, Me.PocketIslemNoDataGridViewTextBoxColumn2})
        Me.DataGridView4.DataSource = Me.TBLCARIISLEMLERBindingSource
        Me.DataGridView4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView4.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.ReadOnly = True
        Me.DataGridView4.RowHeadersVisible = False
        Me.DataGridView4.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView4.Size = New System.Drawing.Size(776, 438)
        Me.DataGridView4.TabIndex = 0
        '
        'CariKoduDataGridViewTextBoxColumn3
        '
        Me.CariKoduDataGridViewTextBoxColumn3.DataPropertyName = "CariKodu"
        Me.CariKoduDataGridViewTextBoxColumn3.HeaderText = "Cari Kodu"
        Me.CariKoduDataGridViewTextBoxColumn3.Name = "CariKoduDataGridViewTextBoxColumn3"
        Me.CariKoduDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'CariAdiDataGridViewTextBoxColumn3
        '
        Me.CariAdiDataGridViewTextBoxColumn3.DataPropertyName = "CariAdi"
        Me.CariAdiDataGridViewTextBoxColumn3.HeaderText = "Cari Adı"
        Me.CariAdiDataGridViewTextBoxColumn3.Name = "CariAdiDataGridViewTextBoxColumn3"
        Me.CariAdiDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'TarihDataGridViewTextBoxColumn
        '
        Me.TarihDataGridViewTextBoxColumn.DataPropertyName = "Tarih"
        Me.TarihDataGridViewTextBoxColumn.HeaderText = "Tarih"
        Me.TarihDataGridViewTextBoxColumn.Name = "TarihDataGridViewTextBoxColumn"
        Me.TarihDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IslemTipiDataGridViewTextBoxColumn2
        '
        Me.IslemTipiDataGridViewTextBoxColumn2.DataPropertyName = "IslemTipi"
        Me.IslemTipiDataGridViewTextBoxColumn2.HeaderText = "İşlem Tipi"
        Me.IslemTipiDataGridViewTextBoxColumn2.Name = "IslemTipiDataGridViewTextBoxColumn2"
        Me.IslemTipiDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'AciklamaDataGridViewTextBoxColumn
        '
        Me.AciklamaDataGridViewTextBoxColumn.DataPropertyName = "Aciklama"
        Me.AciklamaDataGridViewTextBoxColumn.HeaderText = "Açıklama"
        Me.AciklamaDataGridViewTextBoxColumn.Name = "AciklamaDataGridViewTextBoxColumn"
        Me.AciklamaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BADataGridViewTextBoxColumn
        '
        Me.BADataGridViewTextBoxColumn.DataPropertyName = "BA"
        Me.BADataGridViewTextBoxColumn.HeaderText = "BA"
        Me.BADataGridViewTextBoxColumn.Name = "BADataGridViewTextBoxColumn"
        Me.BADataGridViewTextBoxColumn.ReadOnly = True
        '
        'BorcDataGridViewTextBoxColumn1
        '
        Me.BorcDataGridViewTextBoxColumn1.DataPropertyName = "Borc"
        Me.BorcDataGridViewTextBoxColumn1.HeaderText = "Borç"
        Me.BorcDataGridViewTextBoxColumn1.Name = "BorcDataGridViewTextBoxColumn1"
        Me.BorcDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'AlacakDataGridViewTextBoxColumn1
        '
        Me.AlacakDataGridViewTextBoxColumn1.DataPropertyName = "Alacak"
        Me.AlacakDataGridViewTextBoxColumn1.HeaderText = "Alacak"
        Me.AlacakDataGridViewTextBoxColumn1.Name = "AlacakDataGridViewTextBoxColumn1"
        Me.AlacakDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'MakbuzNoDataGridViewTextBoxColumn
        '
        Me.MakbuzNoDataGridViewTextBoxColumn.DataPropertyName = "MakbuzNo"
        Me.MakbuzNoDataGridViewTextBoxColumn.HeaderText = "Belge No"
        Me.MakbuzNoDataGridViewTextBoxColumn.Name = "MakbuzNoDataGridViewTextBoxColumn"
        Me.MakbuzNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FaturaNoDataGridViewTextBoxColumn
        '
        Me.FaturaNoDataGridViewTextBoxColumn.DataPropertyName = "FaturaNo"
        Me.FaturaNoDataGridViewTextBoxColumn.HeaderText = "Fatura No"
        Me.FaturaNoDataGridViewTextBoxColumn.Name = "FaturaNoDataGridViewTextBoxColumn"
        Me.FaturaNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KasaTipiDataGridViewTextBoxColumn
        '
        Me.KasaTipiDataGridViewTextBoxColumn.DataPropertyName = "KasaTipi"
        Me.KasaTipiDataGridViewTextBoxColumn.HeaderText = "Kasa Tipi"
        Me.KasaTipiDataGridViewTextBoxColumn.Name = "KasaTipiDataGridViewTextBoxColumn"
        Me.KasaTipiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KasaKoduDataGridViewTextBoxColumn
        '
        Me.KasaKoduDataGridViewTextBoxColumn.DataPropertyName = "KasaKodu"
        Me.KasaKoduDataGridViewTextBoxColumn.HeaderText = "Kasa Kodu"
        Me.KasaKoduDataGridViewTextBoxColumn.Name = "KasaKoduDataGridViewTextBoxColumn"
        Me.KasaKoduDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KasaAdiDataGridViewTextBoxColumn
        '
        Me.KasaAdiDataGridViewTextBoxColumn.DataPropertyName = "KasaAdi"
        Me.KasaAdiDataGridViewTextBoxColumn.HeaderText = "Kasa Adı"
        Me.KasaAdiDataGridViewTextBoxColumn.Name = "KasaAdiDataGridViewTextBoxColumn"
        Me.KasaAdiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PocketIslemNoDataGridViewTextBoxColumn2
        '
        Me.PocketIslemNoDataGridViewTextBoxColumn2.DataPropertyName = "PocketIslemNo"
        Me.PocketIslemNoDataGridViewTextBoxColumn2.HeaderText = "Pck.IslemNo"
        Me.PocketIslemNoDataGridViewTextBoxColumn2.Name = "PocketIslemNoDataGridViewTextBoxColumn2"
        Me.PocketIslemNoDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'TBLCARIISLEMLERBindingSource
        '
        Me.TBLCARIISLEMLERBindingSource.DataMember = "TBLCARIISLEMLER"
        Me.TBLCARIISLEMLERBindingSource.DataSource = Me.PocketDataSet
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.SplitContainer2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(776, 438)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Siparişler"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.DataGridView5)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.DataGridView6)
        Me.SplitContainer2.Size = New System.Drawing.Size(770, 432)
        Me.SplitContainer2.SplitterDistance = 256
        Me.SplitContainer2.TabIndex = 0
        '
        'DataGridView5
        '
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.AllowUserToDeleteRows = False
        Me.DataGridView5.AutoGenerateColumns = False
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FisNoDataGridViewTextBoxColumn2, Me.CariKoduDataGridViewTextBoxColumn4, Me.CariAdiDataGridViewTextBoxColumn4, Me.IslemTarihiDataGridViewTextBoxColumn1, Me.IslemTipiDataGridViewTextBoxColumn3, Me.KdvHDDataGridViewTextBoxColumn2, Me.Aciklama1DataGridViewTextBoxColumn2, Me.Aciklama2DataGridViewTextBoxColumn2, Me.Aciklama3DataGridViewTextBoxColumn2, Me.EkIsk1DataGridViewTextBoxColumn2, Me.EkIsk2DataGridViewTextBoxColumn2, Me.EkIsk3DataGridViewTextBoxColumn2, Me.EkIsk1TutarDataGridViewTextBoxColumn1, Me.EkIsk2TutarDataGridViewTextBoxColumn1, Me.EkIsk3TutarDataGridViewTextBoxColumn1, Me.TutarDataGridViewTextBoxColumn1, Me.EkIskTutarDataGridViewTextBoxColumn2, Me.SatirIskTutarDataGridViewTextBoxColumn2, Me.KdvTutarDataGridViewTextBoxColumn2, Me.GenelTutarDataGridViewTextBoxColumn2, Me.PocketIslemNoDataGridViewTextBoxColumn3})
        Me.DataGridView5.DataSource = Me.TBLSTOKHARDETBAGBindingSource1
        Me.DataGridView5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView5.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.ReadOnly = True
        Me.DataGridView5.RowHeadersVisible = False
        Me.DataGridView5.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView5.Size = New System.Drawing.Size(770, 256)
        Me.DataGridView5.TabIndex = 0
        '
        'FisNoDataGridViewTextBoxColumn2
        '
        Me.FisNoDataGridViewTextBoxColumn2.DataPropertyName = "FisNo"
        Me.FisNoDataGridViewTextBoxColumn2.HeaderText = "Fiş No"
        Me.FisNoDataGridViewTextBoxColumn2.Name = "FisNoDataGridViewTextBoxColumn2"
        Me.FisNoDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'CariKoduDataGridViewTextBoxColumn4
        '
        Me.CariKoduDataGridViewTextBoxColumn4.DataPropertyName = "CariKodu"
        Me.CariKoduDataGridViewTextBoxColumn4.HeaderText = "Cari Kodu"
        Me.CariKoduDataGridViewTextBoxColumn4.Name = "CariKoduDataGridViewTextBoxColumn4"
        Me.CariKoduDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'CariAdiDataGridViewTextBoxColumn4
        '
        Me.CariAdiDataGridViewTextBoxColumn4.DataPropertyName = "CariAdi"
        Me.CariAdiDataGridViewTextBoxColumn4.HeaderText = "Cari Adı"
        Me.CariAdiDataGridViewTextBoxColumn4.Name = "CariAdiDataGridViewTextBoxColumn4"
        Me.CariAdiDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'IslemTarihiDataGridViewTextBoxColumn1
        '
        Me.IslemTarihiDataGridViewTextBoxColumn1.DataPropertyName = "IslemTarihi"
        Me.IslemTarihiDataGridViewTextBoxColumn1.HeaderText = "Tarih"
        Me.IslemTarihiDataGridViewTextBoxColumn1.Name = "IslemTarihiDataGridViewTextBoxColumn1"
        Me.IslemTarihiDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'IslemTipiDataGridViewTextBoxColumn3
        '
        Me.IslemTipiDataGridViewTextBoxColumn3.DataPropertyName = "IslemTipi"
        Me.IslemTipiDataGridViewTextBoxColumn3.HeaderText = "İşlem T."
        Me.IslemTipiDataGridViewTextBoxColumn3.Name = "IslemTipiDataGridViewTextBoxColumn3"
        Me.IslemTipiDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'KdvHDDataGridViewTextBoxColumn2
        '
        Me.KdvHDDataGridViewTextBoxColumn2.DataPropertyName = "KdvHD"
        Me.KdvHDDataGridViewTextBoxColumn2.HeaderText = "KDV"
        Me.KdvHDDataGridViewTextBoxColumn2.Name = "KdvHDDataGridViewTextBoxColumn2"
        Me.KdvHDDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'Aciklama1DataGridViewTextBoxColumn2
        '
        Me.Aciklama1DataGridViewTextBoxColumn2.DataPropertyName = "Aciklama1"
        Me.Aciklama1DataGridViewTextBoxColumn2.HeaderText = "Açıklama-1"
        Me.Aciklama1DataGridViewTextBoxColumn2.Name = "Aciklama1DataGridViewTextBoxColumn2"
        Me.Aciklama1DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'Aciklama2DataGridViewTextBoxColumn2
        '
        Me.Aciklama2DataGridViewTextBoxColumn2.DataPropertyName = "Aciklama2"
        Me.Aciklama2DataGridViewTextBoxColumn2.HeaderText = "Açıklama-2"
        Me.Aciklama2DataGridViewTextBoxColumn2.Name = "Aciklama2DataGridViewTextBoxColumn2"
        Me.Aciklama2DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'Aciklama3DataGridViewTextBoxColumn2
        '
        Me.Aciklama3DataGridViewTextBoxColumn2.DataPropertyName = "Aciklama3"
        Me.Aciklama3DataGridViewTextBoxColumn2.HeaderText = "Açıklama-3"
        Me.Aciklama3DataGridViewTextBoxColumn2.Name = "Aciklama3DataGridViewTextBoxColumn2"
        Me.Aciklama3DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'EkIsk1DataGridViewTextBoxColumn2
        '
        Me.EkIsk1DataGridViewTextBoxColumn2.DataPropertyName = "EkIsk1"
        Me.EkIsk1DataGridViewTextBoxColumn2.HeaderText = "Alt İsk-1"
        Me.EkIsk1DataGridViewTextBoxColumn2.Name = "EkIsk1DataGridViewTextBoxColumn2"
        Me.EkIsk1DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'EkIsk2DataGridViewTextBoxColumn2
        '
        Me.EkIsk2DataGridViewTextBoxColumn2.DataPropertyName = "EkIsk2"
        Me.EkIsk2DataGridViewTextBoxColumn2.HeaderText = "Alt İsk-2"
        Me.EkIsk2DataGridViewTextBoxColumn2.Name = "EkIsk2DataGridViewTextBoxColumn2"
        Me.EkIsk2DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'EkIsk3DataGridViewTextBoxColumn2
        '
        Me.EkIsk3DataGridViewTextBoxColumn2.DataPropertyName = "EkIsk3"
        Me.EkIsk3DataGridViewTextBoxColumn2.HeaderText = "Alt İsk-3"
        Me.EkIsk3DataGridViewTextBoxColumn2.Name = "EkIsk3DataGridViewTextBoxColumn2"
        Me.EkIsk3DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'EkIsk1TutarDataGridViewTextBoxColumn1
        '
        Me.EkIsk1TutarDataGridViewTextBoxColumn1.DataPropertyName = "EkIsk1Tutar"
        Me.EkIsk1TutarDataGridViewTextBoxColumn1.HeaderText = "Alt İsk-1 Tutar"
        Me.EkIsk1TutarDataGridViewTextBoxColumn1.Name = "EkIsk1TutarDataGridViewTextBoxColumn1"
        Me.EkIsk1TutarDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'EkIsk2TutarDataGridViewTextBoxColumn1
        '
        Me.EkIsk2TutarDataGridViewTextBoxColumn1.DataPropertyName = "EkIsk2Tutar"
        Me.EkIsk2TutarDataGridViewTextBoxColumn1.HeaderText = "Alt İsk-2 Tutar"
        Me.EkIsk2TutarDataGridViewTextBoxColumn1.Name = "EkIsk2TutarDataGridViewTextBoxColumn1"
        Me.EkIsk2TutarDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'EkIsk3TutarDataGridViewTextBoxColumn1
        '
        Me.EkIsk3TutarDataGridViewTextBoxColumn1.DataPropertyName = "EkIsk3Tutar"
        Me.EkIsk3TutarDataGridViewTextBoxColumn1.HeaderText = "Alt İsk-3 Tutar"
        Me.EkIsk3TutarDataGridViewTextBoxColumn1.Name = "EkIsk3TutarDataGridViewTextBoxColumn1"
        Me.EkIsk3TutarDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TutarDataGridViewTextBoxColumn1
        '
        Me.TutarDataGridViewTextBoxColumn1.DataPropertyName = "Tutar"
        Me.TutarDataGridViewTextBoxColumn1.HeaderText = "Tutar"
        Me.TutarDataGridViewTextBoxColumn1.Name = "TutarDataGridViewTextBoxColumn1"
        Me.TutarDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'EkIskTutarDataGridViewTextBoxColumn2
        '
        Me.EkIskTutarDataGridViewTextBoxColumn2.DataPropertyName = "EkIskTutar"
        Me.EkIskTutarDataGridViewTextBoxColumn2.HeaderText = "Alt İsk Tutar"
        Me.EkIskTutarDataGridViewTextBoxColumn2.Name = "EkIskTutarDataGridViewTextBoxColumn2"
        Me.EkIskTutarDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'SatirIskTutarDataGridViewTextBoxColumn2
        '
        Me.SatirIskTutarDataGridViewTextBoxColumn2.DataPropertyName = "SatirIskTutar"
        Me.SatirIskTutarDataGridViewTextBoxColumn2.HeaderText = "Satır İsk Tutar"
        Me.SatirIskTutarDataGridViewTextBoxColumn2.Name = "SatirIskTutarDataGridViewTextBoxColumn2"
        Me.SatirIskTutarDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'KdvTutarDataGridViewTextBoxColumn2
        '
        Me.KdvTutarDataGridViewTextBoxColumn2.DataPropertyName = "KdvTutar"
        Me.KdvTutarDataGridViewTextBoxColumn2.HeaderText = "Kdv Tutar"
        Me.KdvTutarDataGridViewTextBoxColumn2.Name = "KdvTutarDataGridViewTextBoxColumn2"
        Me.KdvTutarDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'GenelTutarDataGridViewTextBoxColumn2
        '
        Me.GenelTutarDataGridViewTextBoxColumn2.DataPropertyName = "GenelTutar"
        Me.GenelTutarDataGridViewTextBoxColumn2.HeaderText = "Genel Tutar"
        Me.GenelTutarDataGridViewTextBoxColumn2.Name = "GenelTutarDataGridViewTextBoxColumn2"
        Me.GenelTutarDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'PocketIslemNoDataGridViewTextBoxColumn3
        '
        Me.PocketIslemNoDataGridViewTextBoxColumn3.DataPropertyName = "PocketIslemNo"
        Me.PocketIslemNoDataGridViewTextBoxColumn3.HeaderText = "Pck.İslem No"
        Me.PocketIslemNoDataGridViewTextBoxColumn3.Name = "PocketIslemNoDataGridViewTextBoxColumn3"
        Me.PocketIslemNoDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'TBLSTOKHARDETBAGBindingSource1
        '
        Me.TBLSTOKHARDETBAGBindingSource1.DataMember = "TBLSTOKHARDETBAG"
        Me.TBLSTOKHARDETBAGBindingSource1.DataSource = Me.PocketDataSet
        '
        'DataGridView6
        '
        Me.DataGridView6.AllowUserToAddRows = False
        Me.DataGridView6.AllowUserToDeleteRows = False
        Me.DataGridView6.AutoGenerateColumns = False
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StokKoduDataGridViewTextBoxColumn1, Me.StokAdiDataGridViewTextBoxColumn1, Me.FaturaMiktariDataGridViewTextBoxColumn1, Me.BirimDataGridViewTextBoxColumn1, Me.KdvsizBirimFiyatDataGridViewTextBoxColumn1, Me.KdvliBirimFiyatDataGridViewTextBoxColumn1, Me.Isk1DataGridViewTextBoxColumn1, Me.Isk2DataGridViewTextBoxColumn1, Me.Isk3DataGridViewTextBoxColumn1, Me.Isk4DataGridViewTextBoxColumn1, Me.EkIsk1DataGridViewTextBoxColumn3, Me.EkIsk2DataGridViewTextBoxColumn3, Me.EkIsk3DataGridViewTextBoxColumn3, Me.KdvOraniDataGridViewTextBoxColumn1, Me.IsksizTutarDataGridViewTextBoxColumn1, Me.SatirIskTutarDataGridViewTextBoxColumn3, Me.EkIskTutarDataGridViewTextBoxColumn3, Me.IskTutarDataGridViewTextBoxColumn1, Me.KdvTutarDataGridViewTextBoxColumn3, Me.GenelTutarDataGridViewTextBoxColumn3, Me.PocketIslemNoDataGridViewTextBoxColumn4})
        Me.DataGridView6.DataSource = Me.TBLSTOKHARBindingSource1
        Me.DataGridView6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView6.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.ReadOnly = True
        Me.DataGridView6.RowHeadersVisible = False
        Me.DataGridView6.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView6.Size = New System.Drawing.Size(770, 172)
        Me.DataGridView6.TabIndex = 0
        '
        'StokKoduDataGridViewTextBoxColumn1
        '
        Me.StokKoduDataGridViewTextBoxColumn1.DataPropertyName = "StokKodu"
        Me.StokKoduDataGridViewTextBoxColumn1.HeaderText = "Stok Kodu"
        Me.StokKoduDataGridViewTextBoxColumn1.Name = "StokKoduDataGridViewTextBoxColumn1"
        Me.StokKoduDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'StokAdiDataGridViewTextBoxColumn1
        '
        Me.StokAdiDataGridViewTextBoxColumn1.DataPropertyName = "StokAdi"
        Me.StokAdiDataGridViewTextBoxColumn1.HeaderText = "Stok Adı"
        Me.StokAdiDataGridViewTextBoxColumn1.Name = "StokAdiDataGridViewTextBoxColumn1"
        Me.StokAdiDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'FaturaMiktariDataGridViewTextBoxColumn1
        '
        Me.FaturaMiktariDataGridViewTextBoxColumn1.DataPropertyName = "FaturaMiktari"
        Me.FaturaMiktariDataGridViewTextBoxColumn1.HeaderText = "Fatura Miktarı"
        Me.FaturaMiktariDataGridViewTextBoxColumn1.Name = "FaturaMiktariDataGridViewTextBoxColumn1"
        Me.FaturaMiktariDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'BirimDataGridViewTextBoxColumn1
        '
        Me.BirimDataGridViewTextBoxColumn1.DataPropertyName = "Birim"
        Me.BirimDataGridViewTextBoxColumn1.HeaderText = "Birim"
        Me.BirimDataGridViewTextBoxColumn1.Name = "BirimDataGridViewTextBoxColumn1"
        Me.BirimDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'KdvsizBirimFiyatDataGridViewTextBoxColumn1
        '
        Me.KdvsizBirimFiyatDataGridViewTextBoxColumn1.DataPropertyName = "KdvsizBirimFiyat"
        Me.KdvsizBirimFiyatDataGridViewTextBoxColumn1.HeaderText = "KdvsizBirimFiyat"
        Me.KdvsizBirimFiyatDataGridViewTextBoxColumn1.Name = "KdvsizBirimFiyatDataGridViewTextBoxColumn1"
        Me.KdvsizBirimFiyatDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'KdvliBirimFiyatDataGridViewTextBoxColumn1
        '
        Me.KdvliBirimFiyatDataGridViewTextBoxColumn1.DataPropertyName = "KdvliBirimFiyat"
        Me.KdvliBirimFiyatDataGridViewTextBoxColumn1.HeaderText = "KdvliBirimFiyat"
        Me.KdvliBirimFiyatDataGridViewTextBoxColumn1.Name = "KdvliBirimFiyatDataGridViewTextBoxColumn1"
        Me.KdvliBirimFiyatDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Isk1DataGridViewTextBoxColumn1
        '
        Me.Isk1DataGridViewTextBoxColumn1.DataPropertyName = "Isk1"
        Me.Isk1DataGridViewTextBoxColumn1.HeaderText = "Isk1"
        Me.Isk1DataGridViewTextBoxColumn1.Name = "Isk1DataGridViewTextBoxColumn1"
        Me.Isk1DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Isk2DataGridViewTextBoxColumn1
        '
        Me.Isk2DataGridViewTextBoxColumn1.DataPropertyName = "Isk2"
        Me.Isk2DataGridViewTextBoxColumn1.HeaderText = "Isk2"
        Me.Isk2DataGridViewTextBoxColumn1.Name = "Isk2DataGridViewTextBoxColumn1"
        Me.Isk2DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Isk3DataGridViewTextBoxColumn1
        '
        Me.Isk3DataGridViewTextBoxColumn1.DataPropertyName = "Isk3"
        Me.Isk3DataGridViewTextBoxColumn1.HeaderText = "Isk3"
        Me.Isk3DataGridViewTextBoxColumn1.Name = "Isk3DataGridViewTextBoxColumn1"
        Me.Isk3DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Isk4DataGridViewTextBoxColumn1
        '
        Me.Isk4DataGridViewTextBoxColumn1.DataPropertyName = "Isk4"
        Me.Isk4DataGridViewTextBoxColumn1.HeaderText = "Isk4"
        Me.Isk4DataGridViewTextBoxColumn1.Name = "Isk4DataGridViewTextBoxColumn1"
        Me.Isk4DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'EkIsk1DataGridViewTextBoxColumn3
        '
        Me.EkIsk1DataGridViewTextBoxColumn3.DataPropertyName = "EkIsk1"
        Me.EkIsk1DataGridViewTextBoxColumn3.HeaderText = "EkIsk1"
        Me.EkIsk1DataGridViewTextBoxColumn3.Name = "EkIsk1DataGridViewTextBoxColumn3"
        Me.EkIsk1DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'EkIsk2DataGridViewTextBoxColumn3
        '
        Me.EkIsk2DataGridViewTextBoxColumn3.DataPropertyName = "EkIsk2"
        Me.EkIsk2DataGridViewTextBoxColumn3.HeaderText = "EkIsk2"
        Me.EkIsk2DataGridViewTextBoxColumn3.Name = "EkIsk2DataGridViewTextBoxColumn3"
        Me.EkIsk2DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'EkIsk3DataGridViewTextBoxColumn3
        '
        Me.EkIsk3DataGridViewTextBoxColumn3.DataPropertyName = "EkIsk3"
        Me.EkIsk3DataGridViewTextBoxColumn3.HeaderText = "EkIsk3"
        Me.EkIsk3DataGridViewTextBoxColumn3.Name = "EkIsk3DataGridViewTextBoxColumn3"
        Me.EkIsk3DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'KdvOraniDataGridViewTextBoxColumn1
        '
        Me.KdvOraniDataGridViewTextBoxColumn1.DataPropertyName = "KdvOrani"
        Me.KdvOraniDataGridViewTextBoxColumn1.HeaderText = "KdvOranı"
        Me.KdvOraniDataGridViewTextBoxColumn1.Name = "KdvOraniDataGridViewTextBoxColumn1"
        Me.KdvOraniDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'IsksizTutarDataGridViewTextBoxColumn1
        '
        Me.IsksizTutarDataGridViewTextBoxColumn1.DataPropertyName = "IsksizTutar"
        Me.IsksizTutarDataGridViewTextBoxColumn1.HeaderText = "IsksizTutar"
        Me.IsksizTutarDataGridViewTextBoxColumn1.Name = "IsksizTutarDataGridViewTextBoxColumn1"
        Me.IsksizTutarDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'SatirIskTutarDataGridViewTextBoxColumn3
        '
        Me.SatirIskTutarDataGridViewTextBoxColumn3.DataPropertyName = "SatirIskTutar"
        Me.SatirIskTutarDataGridViewTextBoxColumn3.HeaderText = "SatirIskTutar"
        Me.SatirIskTutarDataGridViewTextBoxColumn3.Name = "SatirIskTutarDataGridViewTextBoxColumn3"
        Me.SatirIskTutarDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'EkIskTutarDataGridViewTextBoxColumn3
        '
        Me.EkIskTutarDataGridViewTextBoxColumn3.DataPropertyName = "EkIskTutar"
        Me.EkIskTutarDataGridViewTextBoxColumn3.HeaderText = "EkIskTutar"
        Me.EkIskTutarDataGridViewTextBoxColumn3.Name = "EkIskTutarDataGridViewTextBoxColumn3"
        Me.EkIskTutarDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'IskTutarDataGridViewTextBoxColumn1
        '
        Me.IskTutarDataGridViewTextBoxColumn1.DataPropertyName = "IskTutar"
        Me.IskTutarDataGridViewTextBoxColumn1.HeaderText = "IskTutar"
        Me.IskTutarDataGridViewTextBoxColumn1.Name = "IskTutarDataGridViewTextBoxColumn1"
        Me.IskTutarDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'KdvTutarDataGridViewTextBoxColumn3
        '
        Me.KdvTutarDataGridViewTextBoxColumn3.DataPropertyName = "KdvTutar"
        Me.KdvTutarDataGridViewTextBoxColumn3.HeaderText = "KdvTutar"
        Me.KdvTutarDataGridViewTextBoxColumn3.Name = "KdvTutarDataGridViewTextBoxColumn3"
        Me.KdvTutarDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'GenelTutarDataGridViewTextBoxColumn3
        '
        Me.GenelTutarDataGridViewTextBoxColumn3.DataPropertyName = "GenelTutar"
        Me.GenelTutarDataGridViewTextBoxColumn3.HeaderText = "GenelTutar"
        Me.GenelTutarDataGridViewTextBoxColumn3.Name = "GenelTutarDataGridViewTextBoxColumn3"
        Me.GenelTutarDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'PocketIslemNoDataGridViewTextBoxColumn4
        '
        Me.PocketIslemNoDataGridViewTextBoxColumn4.DataPropertyName = "PocketIslemNo"
        Me.PocketIslemNoDataGridViewTextBoxColumn4.HeaderText = "Pck.İslem No"
        Me.PocketIslemNoDataGridViewTextBoxColumn4.Name = "PocketIslemNoDataGridViewTextBoxColumn4"
        Me.PocketIslemNoDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'TBLSTOKHARBindingSource1
        '
        Me.TBLSTOKHARBindingSource1.DataMember = "TBLSTOKHAR"
        Me.TBLSTOKHARBindingSource1.DataSource = Me.PocketDataSet
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SplitContainer1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(776, 438)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Faturalar"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataGridView1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView2)
        Me.SplitContainer1.Size = New System.Drawing.Size(770, 432)
        Me.SplitContainer1.SplitterDistance = 275
        Me.SplitContainer1.TabIndex = 0
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FisNoDataGridViewTextBoxColumn, Me.CariKoduDataGridViewTextBoxColumn, Me.CariAdiDataGridViewTextBoxColumn, Me.IslemTarihiDataGridViewTextBoxColumn, Me.IslemTipiDataGridViewTextBoxColumn, Me.KdvHDDataGridViewTextBoxColumn, Me.AcikKapaliDataGridViewTextBoxColumn, Me.VadeGunDataGridViewTextBoxColumn, Me.Aciklama1DataGridViewTextBoxColumn, Me.Aciklama2DataGridViewTextBoxColumn, Me.Aciklama3DataGridViewTextBoxColumn, Me.EkIsk1DataGridViewTextBoxColumn, Me.EkIsk2DataGridViewTextBoxColumn, Me.EkIsk3DataGridViewTextBoxColumn, Me.EkIsk1TutarDataGridViewTextBoxColumn, Me.EkIsk2TutarDataGridViewTextBoxColumn, Me.EkIsk3TutarDataGridViewTextBoxColumn, Me.TutarDataGridViewTextBoxColumn, Me.EkIskTutarDataGridViewTextBoxColumn, Me.SatirIskTutarDataGridViewTextBoxColumn, Me.KdvTutarDataGridViewTextBoxColumn, Me.GenelTutarDataGridViewTextBoxColumn, Me.PocketIslemNoDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.TBLSTOKHARDETBAGBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(770, 275)
        Me.DataGridView1.TabIndex = 0
        '
        'FisNoDataGridViewTextBoxColumn
        '
        Me.FisNoDataGridViewTextBoxColumn.DataPropertyName = "FisNo"
        Me.FisNoDataGridViewTextBoxColumn.HeaderText = "F.No"
        Me.FisNoDataGridViewTextBoxColumn.Name = "FisNoDataGridViewTextBoxColumn"
        Me.FisNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CariKoduDataGridViewTextBoxColumn
        '
        Me.CariKoduDataGridViewTextBoxColumn.DataPropertyName = "CariKodu"
        Me.CariKoduDataGridViewTextBoxColumn.HeaderText = "Cari Kodu"
        Me.CariKoduDataGridViewTextBoxColumn.Name = "CariKoduDataGridViewTextBoxColumn"
        Me.CariKoduDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CariAdiDataGridViewTextBoxColumn
        '
        Me.CariAdiDataGridViewTextBoxColumn.DataPropertyName = "CariAdi"
        Me.CariAdiDataGridViewTextBoxColumn.HeaderText = "Cari Adı"
        Me.CariAdiDataGridViewTextBoxColumn.Name = "CariAdiDataGridViewTextBoxColumn"
        Me.CariAdiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IslemTarihiDataGridViewTextBoxColumn
        '
        Me.IslemTarihiDataGridViewTextBoxColumn.DataPropertyName = "IslemTarihi"
        Me.IslemTarihiDataGridViewTextBoxColumn.HeaderText = "Tarih"
        Me.IslemTarihiDataGridViewTextBoxColumn.Name = "IslemTarihiDataGridViewTextBoxColumn"
        Me.IslemTarihiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IslemTipiDataGridViewTextBoxColumn
        '
        Me.IslemTipiDataGridViewTextBoxColumn.DataPropertyName = "IslemTipi"
        Me.IslemTipiDataGridViewTextBoxColumn.HeaderText = "İşlem Tipi"
        Me.IslemTipiDataGridViewTextBoxColumn.Name = "IslemTipiDataGridViewTextBoxColumn"
        Me.IslemTipiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KdvHDDataGridViewTextBoxColumn
        '
        Me.KdvHDDataGridViewTextBoxColumn.DataPropertyName = "KdvHD"
        Me.KdvHDDataGridViewTextBoxColumn.HeaderText = "Kdv"
        Me.KdvHDDataGridViewTextBoxColumn.Name = "KdvHDDataGridViewTextBoxColumn"
        Me.KdvHDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AcikKapaliDataGridViewTextBoxColumn
        '
        Me.AcikKapaliDataGridViewTextBoxColumn.DataPropertyName = "AcikKapali"
        Me.AcikKapaliDataGridViewTextBoxColumn.HeaderText = "A/K"
        Me.AcikKapaliDataGridViewTextBoxColumn.Name = "AcikKapaliDataGridViewTextBoxColumn"
        Me.AcikKapaliDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VadeGunDataGridViewTextBoxColumn
        '
        Me.VadeGunDataGridViewTextBoxColumn.DataPropertyName = "VadeGun"
        Me.VadeGunDataGridViewTextBoxColumn.HeaderText = "Vade"
        Me.VadeGunDataGridViewTextBoxColumn.Name = "VadeGunDataGridViewTextBoxColumn"
        Me.VadeGunDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Aciklama1DataGridViewTextBoxColumn
        '
        Me.Aciklama1DataGridViewTextBoxColumn.DataPropertyName = "Aciklama1"
        Me.Aciklama1DataGridViewTextBoxColumn.HeaderText = "Açıklama-1"
        Me.Aciklama1DataGridViewTextBoxColumn.Name = "Aciklama1DataGridViewTextBoxColumn"
        Me.Aciklama1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Aciklama2DataGridViewTextBoxColumn
        '
        Me.Aciklama2DataGridViewTextBoxColumn.DataPropertyName = "Aciklama2"
        Me.Aciklama2DataGridViewTextBoxColumn.HeaderText = "Açıklama-2"
        Me.Aciklama2DataGridViewTextBoxColumn.Name = "Aciklama2DataGridViewTextBoxColumn"
        Me.Aciklama2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Aciklama3DataGridViewTextBoxColumn
        '
        Me.Aciklama3DataGridViewTextBoxColumn.DataPropertyName = "Aciklama3"
        Me.Aciklama3DataGridViewTextBoxColumn.HeaderText = "Açıklama-3"
        Me.Aciklama3DataGridViewTextBoxColumn.Name = "Aciklama3DataGridViewTextBoxColumn"
        Me.Aciklama3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'EkIsk1DataGridViewTextBoxColumn
        '
        Me.EkIsk1DataGridViewTextBoxColumn.DataPropertyName = "EkIsk1"
        Me.EkIsk1DataGridViewTextBoxColumn.HeaderText = "EkIsk1"
        Me.EkIsk1DataGridViewTextBoxColumn.Name = "EkIsk1DataGridViewTextBoxColumn"
        Me.EkIsk1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'EkIsk2DataGridViewTextBoxColumn
        '
        Me.EkIsk2DataGridViewTextBoxColumn.DataPropertyName = "EkIsk2"
        Me.EkIsk2DataGridViewTextBoxColumn.HeaderText = "EkIsk2"
        Me.EkIsk2DataGridViewTextBoxColumn.Name = "EkIsk2DataGridViewTextBoxColumn"
        Me.EkIsk2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'EkIsk3DataGridViewTextBoxColumn
        '
        Me.EkIsk3DataGridViewTextBoxColumn.DataPropertyName = "EkIsk3"
        Me.EkIsk3DataGridViewTextBoxColumn.HeaderText = "EkIsk3"
        Me.EkIsk3DataGridViewTextBoxColumn.Name = "EkIsk3DataGridViewTextBoxColumn"
        Me.EkIsk3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'EkIsk1TutarDataGridViewTextBoxColumn
        '
        Me.EkIsk1TutarDataGridViewTextBoxColumn.DataPropertyName = "EkIsk1Tutar"
        Me.EkIsk1TutarDataGridViewTextBoxColumn.HeaderText = "EkIsk1Tutar"
        Me.EkIsk1TutarDataGridViewTextBoxColumn.Name = "EkIsk1TutarDataGridViewTextBoxColumn"
        Me.EkIsk1TutarDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EkIsk2TutarDataGridViewTextBoxColumn
        '
        Me.EkIsk2TutarDataGridViewTextBoxColumn.DataPropertyName = "EkIsk2Tutar"
        Me.EkIsk2TutarDataGridViewTextBoxColumn.HeaderText = "EkIsk2Tutar"
        Me.EkIsk2TutarDataGridViewTextBoxColumn.Name = "EkIsk2TutarDataGridViewTextBoxColumn"
        Me.EkIsk2TutarDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EkIsk3TutarDataGridViewTextBoxColumn
        '
        Me.EkIsk3TutarDataGridViewTextBoxColumn.DataPropertyName = "EkIsk3Tutar"
        Me.EkIsk3TutarDataGridViewTextBoxColumn.HeaderText = "EkIsk3Tutar"
        Me.EkIsk3TutarDataGridViewTextBoxColumn.Name = "EkIsk3TutarDataGridViewTextBoxColumn"
        Me.EkIsk3TutarDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TutarDataGridViewTextBoxColumn
        '
        Me.TutarDataGridViewTextBoxColumn.DataPropertyName = "Tutar"
        Me.TutarDataGridViewTextBoxColumn.HeaderText = "Tutar"
        Me.TutarDataGridViewTextBoxColumn.Name = "TutarDataGridViewTextBoxColumn"
        Me.TutarDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EkIskTutarDataGridViewTextBoxColumn
        '
        Me.EkIskTutarDataGridViewTextBoxColumn.DataPropertyName = "EkIskTutar"
        Me.EkIskTutarDataGridViewTextBoxColumn.HeaderText = "EkIskTutar"
        Me.EkIskTutarDataGridViewTextBoxColumn.Name = "EkIskTutarDataGridViewTextBoxColumn"
        Me.EkIskTutarDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SatirIskTutarDataGridViewTextBoxColumn
        '
        Me.SatirIskTutarDataGridViewTextBoxColumn.DataPropertyName = "SatirIskTutar"
        Me.SatirIskTutarDataGridViewTextBoxColumn.HeaderText = "SatirIskTutar"
        Me.SatirIskTutarDataGridViewTextBoxColumn.Name = "SatirIskTutarDataGridViewTextBoxColumn"
        Me.SatirIskTutarDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KdvTutarDataGridViewTextBoxColumn
        '
        Me.KdvTutarDataGridViewTextBoxColumn.DataPropertyName = "KdvTutar"
        Me.KdvTutarDataGridViewTextBoxColumn.HeaderText = "KdvTutar"
        Me.KdvTutarDataGridViewTextBoxColumn.Name = "KdvTutarDataGridViewTextBoxColumn"
        Me.KdvTutarDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GenelTutarDataGridViewTextBoxColumn
        '
        Me.GenelTutarDataGridViewTextBoxColumn.DataPropertyName = "GenelTutar"
        Me.GenelTutarDataGridViewTextBoxColumn.HeaderText = "GenelTutar"
        Me.GenelTutarDataGridViewTextBoxColumn.Name = "GenelTutarDataGridViewTextBoxColumn"
        Me.GenelTutarDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PocketIslemNoDataGridViewTextBoxColumn
        '
        Me.PocketIslemNoDataGridViewTextBoxColumn.DataPropertyName = "PocketIslemNo"
        Me.PocketIslemNoDataGridViewTextBoxColumn.HeaderText = "Pck.IslemNo"
        Me.PocketIslemNoDataGridViewTextBoxColumn.Name = "PocketIslemNoDataGridViewTextBoxColumn"
        Me.PocketIslemNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TBLSTOKHARDETBAGBindingSource
        '
        Me.TBLSTOKHARDETBAGBindingSource.DataMember = "TBLSTOKHARDETBAG"
        Me.TBLSTOKHARDETBAGBindingSource.DataSource = Me.PocketDataSet
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(770, 153)
        Me.DataGridView2.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.SplitContainer3)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(776, 438)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Bordrolar"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.DataGridView7)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.DataGridView8)
        Me.SplitContainer3.Size = New System.Drawing.Size(776, 438)
        Me.SplitContainer3.SplitterDistance = 258
        Me.SplitContainer3.TabIndex = 0
        '
        'DataGridView7
        '
        Me.DataGridView7.AllowUserToAddRows = False
        Me.DataGridView7.AllowUserToDeleteRows = False
        Me.DataGridView7.AutoGenerateColumns = False
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView7.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoidDataGridViewTextBoxColumn6, Me.BordroNoDataGridViewTextBoxColumn, Me.TarihDataGridViewTextBoxColumn1, Me.CariKoduDataGridViewTextBoxColumn6, Me.CariAdiDataGridViewTextBoxColumn6, Me.EvrakTuruDataGridViewTextBoxColumn, Me.TutarDataGridViewTextBoxColumn2, Me.IslemNoDataGridViewTextBoxColumn5, Me.PocketIslemNoDataGridViewTextBoxColumn5})
        Me.DataGridView7.DataSource = Me.TBLBORDROBindingSource
        Me.DataGridView7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView7.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.ReadOnly = True
        Me.DataGridView7.RowHeadersVisible = False
        Me.DataGridView7.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView7.Size = New System.Drawing.Size(776, 258)
        Me.DataGridView7.TabIndex = 0
        '
        'NoidDataGridViewTextBoxColumn6
        '
        Me.NoidDataGridViewTextBoxColumn6.DataPropertyName = "Noid"
        Me.NoidDataGridViewTextBoxColumn6.HeaderText = "Noid"
        Me.NoidDataGridViewTextBoxColumn6.Name = "NoidDataGridViewTextBoxColumn6"
        Me.NoidDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'BordroNoDataGridViewTextBoxColumn
        '
        Me.BordroNoDataGridViewTextBoxColumn.DataPropertyName = "BordroNo"
        Me.BordroNoDataGridViewTextBoxColumn.HeaderText = "BordroNo"
        Me.BordroNoDataGridViewTextBoxColumn.Name = "BordroNoDataGridViewTextBoxColumn"
        Me.BordroNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TarihDataGridViewTextBoxColumn1
        '
        Me.TarihDataGridViewTextBoxColumn1.DataPropertyName = "Tarih"
        Me.TarihDataGridViewTextBoxColumn1.HeaderText = "Tarih"
        Me.TarihDataGridViewTextBoxColumn1.Name = "TarihDataGridViewTextBoxColumn1"
        Me.TarihDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'CariKoduDataGridViewTextBoxColumn6
        '
        Me.CariKoduDataGridViewTextBoxColumn6.DataPropertyName = "CariKodu"
        Me.CariKoduDataGridViewTextBoxColumn6.HeaderText = "CariKodu"
        Me.CariKoduDataGridViewTextBoxColumn6.Name = "CariKoduDataGridViewTextBoxColumn6"
        Me.CariKoduDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'CariAdiDataGridViewTextBoxColumn6
        '
        Me.CariAdiDataGridViewTextBoxColumn6.DataPropertyName = "CariAdi"
        Me.CariAdiDataGridViewTextBoxColumn6.HeaderText = "CariAdi"
        Me.CariAdiDataGridViewTextBoxColumn6.Name = "CariAdiDataGridViewTextBoxColumn6"
        Me.CariAdiDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'EvrakTuruDataGridViewTextBoxColumn
        '
        Me.EvrakTuruDataGridViewTextBoxColumn.DataPropertyName = "EvrakTuru"
        Me.EvrakTuruDataGridViewTextBoxColumn.HeaderText = "EvrakTuru"
        Me.EvrakTuruDataGridViewTextBoxColumn.Name = "EvrakTuruDataGridViewTextBoxColumn"
        Me.EvrakTuruDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TutarDataGridViewTextBoxColumn2
        '
        Me.TutarDataGridViewTextBoxColumn2.DataPropertyName = "Tutar"
        Me.TutarDataGridViewTextBoxColumn2.HeaderText = "Tutar"
        Me.TutarDataGridViewTextBoxColumn2.Name = "TutarDataGridViewTextBoxColumn2"
        Me.TutarDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'IslemNoDataGridViewTextBoxColumn5
        '
        Me.IslemNoDataGridViewTextBoxColumn5.DataPropertyName = "IslemNo"
        Me.IslemNoDataGridViewTextBoxColumn5.HeaderText = "IslemNo"
        Me.IslemNoDataGridViewTextBoxColumn5.Name = "IslemNoDataGridViewTextBoxColumn5"
        Me.IslemNoDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'PocketIslemNoDataGridViewTextBoxColumn5
        '
        Me.PocketIslemNoDataGridViewTextBoxColumn5.DataPropertyName = "PocketIslemNo"
        Me.PocketIslemNoDataGridViewTextBoxColumn5.HeaderText = "PocketIslemNo"
        Me.PocketIslemNoDataGridViewTextBoxColumn5.Name = "PocketIslemNoDataGridViewTextBoxColumn5"
        Me.PocketIslemNoDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'TBLBORDROBindingSource
        '
        Me.TBLBORDROBindingSource.DataMember = "TBLBORDRO"
        Me.TBLBORDROBindingSource.DataSource = Me.PocketDataSet
        '
        'DataGridView8
        '
        Me.DataGridView8.AllowUserToAddRows = False
        Me.DataGridView8.AllowUserToDeleteRows = False
        Me.DataGridView8.AutoGenerateColumns = False
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoidDataGridViewTextBoxColumn7, Me.BordroNoDataGridViewTextBoxColumn1, Me.EvrakNoDataGridViewTextBoxColumn, Me.PortfoyNoDataGridViewTextBoxColumn, Me.EvrakTuruDataGridViewTextBoxColumn1, Me.EvrakDurumDataGridViewTextBoxColumn, Me.TarihDataGridViewTextBoxColumn2, Me.CariKoduDataGridViewTextBoxColumn7, Me.CariAdiDataGridViewTextBoxColumn7, Me.VadeTarihiDataGridViewTextBoxColumn, Me.TutarDataGridViewTextBoxColumn3, Me.CiroDataGridViewTextBoxColumn, Me.BorcluDataGridViewTextBoxColumn, Me.OdemeYeriDataGridViewTextBoxColumn, Me.VergiDairesiDataGridViewTextBoxColumn1, Me.VergiNoDataGridViewTextBoxColumn1, Me.HesapNoDataGridViewTextBoxColumn, Me.BankaDataGridViewTextBoxColumn, Me.SubeDataGridViewTextBoxColumn, Me.DurumDataGridViewTextBoxColumn, Me.ParcaliDataGridViewTextBoxColumn, Me.ParcaliBakiyeDataGridViewTextBoxColumn, Me.IslemNoDataGridViewTextBoxColumn6, Me.PocketIslemNoDataGridViewTextBoxColumn6})
        Me.DataGridView8.DataSource = Me.TBLCEKSENETBindingSource
        Me.DataGridView8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView8.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.ReadOnly = True
        Me.DataGridView8.RowHeadersVisible = False
        Me.DataGridView8.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView8.Size = New System.Drawing.Size(776, 176)
        Me.DataGridView8.TabIndex = 0
        '
        'NoidDataGridViewTextBoxColumn7
        '
        Me.NoidDataGridViewTextBoxColumn7.DataPropertyName = "Noid"
        Me.NoidDataGridViewTextBoxColumn7.HeaderText = "Noid"
        Me.NoidDataGridViewTextBoxColumn7.Name = "NoidDataGridViewTextBoxColumn7"
        Me.NoidDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'BordroNoDataGridViewTextBoxColumn1
        '
        Me.BordroNoDataGridViewTextBoxColumn1.DataPropertyName = "BordroNo"
        Me.BordroNoDataGridViewTextBoxColumn1.HeaderText = "BordroNo"
        Me.BordroNoDataGridViewTextBoxColumn1.Name = "BordroNoDataGridViewTextBoxColumn1"
        Me.BordroNoDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'EvrakNoDataGridViewTextBoxColumn
        '
        Me.EvrakNoDataGridViewTextBoxColumn.DataPropertyName = "EvrakNo"
        Me.EvrakNoDataGridViewTextBoxColumn.HeaderText = "EvrakNo"
        Me.EvrakNoDataGridViewTextBoxColumn.Name = "EvrakNoDataGridViewTextBoxColumn"
        Me.EvrakNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PortfoyNoDataGridViewTextBoxColumn
        '
        Me.PortfoyNoDataGridViewTextBoxColumn.DataPropertyName = "PortfoyNo"
        Me.PortfoyNoDataGridViewTextBoxColumn.HeaderText = "PortfoyNo"
        Me.PortfoyNoDataGridViewTextBoxColumn.Name = "PortfoyNoDataGridViewTextBoxColumn"
        Me.PortfoyNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EvrakTuruDataGridViewTextBoxColumn1
        '
        Me.EvrakTuruDataGridViewTextBoxColumn1.DataPropertyName = "EvrakTuru"
        Me.EvrakTuruDataGridViewTextBoxColumn1.HeaderText = "EvrakTuru"
        Me.EvrakTuruDataGridViewTextBoxColumn1.Name = "EvrakTuruDataGridViewTextBoxColumn1"
        Me.EvrakTuruDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'EvrakDurumDataGridViewTextBoxColumn
        '
        Me.EvrakDurumDataGridViewTextBoxColumn.DataPropertyName = "EvrakDurum"
        Me.EvrakDurumDataGridViewTextBoxColumn.HeaderText = "EvrakDurum"
        Me.EvrakDurumDataGridViewTextBoxColumn.Name = "EvrakDurumDataGridViewTextBoxColumn"
        Me.EvrakDurumDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TarihDataGridViewTextBoxColumn2
        '
        Me.TarihDataGridViewTextBoxColumn2.DataPropertyName = "Tarih"
        Me.TarihDataGridViewTextBoxColumn2.HeaderText = "Tarih"
        Me.TarihDataGridViewTextBoxColumn2.Name = "TarihDataGridViewTextBoxColumn2"
        Me.TarihDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'CariKoduDataGridViewTextBoxColumn7
        '
        Me.CariKoduDataGridViewTextBoxColumn7.DataPropertyName = "CariKodu"
        Me.CariKoduDataGridViewTextBoxColumn7.HeaderText = "CariKodu"
        Me.CariKoduDataGridViewTextBoxColumn7.Name = "CariKoduDataGridViewTextBoxColumn7"
        Me.CariKoduDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'CariAdiDataGridViewTextBoxColumn7
        '
        Me.CariAdiDataGridViewTextBoxColumn7.DataPropertyName = "CariAdi"
        Me.CariAdiDataGridViewTextBoxColumn7.HeaderText = "CariAdi"
        Me.CariAdiDataGridViewTextBoxColumn7.Name = "CariAdiDataGridViewTextBoxColumn7"
        Me.CariAdiDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'VadeTarihiDataGridViewTextBoxColumn
        '
        Me.VadeTarihiDataGridViewTextBoxColumn.DataPropertyName = "VadeTarihi"
        Me.VadeTarihiDataGridViewTextBoxColumn.HeaderText = "VadeTarihi"
        Me.VadeTarihiDataGridViewTextBoxColumn.Name = "VadeTarihiDataGridViewTextBoxColumn"
        Me.VadeTarihiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TutarDataGridViewTextBoxColumn3
        '
        Me.TutarDataGridViewTextBoxColumn3.DataPropertyName = "Tutar"
        Me.TutarDataGridViewTextBoxColumn3.HeaderText = "Tutar"
        Me.TutarDataGridViewTextBoxColumn3.Name = "TutarDataGridViewTextBoxColumn3"
        Me.TutarDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'CiroDataGridViewTextBoxColumn
        '
        Me.CiroDataGridViewTextBoxColumn.DataPropertyName = "Ciro"
        Me.CiroDataGridViewTextBoxColumn.HeaderText = "Ciro"
        Me.CiroDataGridViewTextBoxColumn.Name = "CiroDataGridViewTextBoxColumn"
        Me.CiroDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BorcluDataGridViewTextBoxColumn
        '
        Me.BorcluDataGridViewTextBoxColumn.DataPropertyName = "Borclu"
        Me.BorcluDataGridViewTextBoxColumn.HeaderText = "Borclu"
        Me.BorcluDataGridViewTextBoxColumn.Name = "BorcluDataGridViewTextBoxColumn"
        Me.BorcluDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OdemeYeriDataGridViewTextBoxColumn
        '
        Me.OdemeYeriDataGridViewTextBoxColumn.DataPropertyName = "OdemeYeri"
        Me.OdemeYeriDataGridViewTextBoxColumn.HeaderText = "OdemeYeri"
        Me.OdemeYeriDataGridViewTextBoxColumn.Name = "OdemeYeriDataGridViewTextBoxColumn"
        Me.OdemeYeriDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VergiDairesiDataGridViewTextBoxColumn1
        '
        Me.VergiDairesiDataGridViewTextBoxColumn1.DataPropertyName = "VergiDairesi"
        Me.VergiDairesiDataGridViewTextBoxColumn1.HeaderText = "VergiDairesi"
        Me.VergiDairesiDataGridViewTextBoxColumn1.Name = "VergiDairesiDataGridViewTextBoxColumn1"
        Me.VergiDairesiDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'VergiNoDataGridViewTextBoxColumn1
        '
        Me.VergiNoDataGridViewTextBoxColumn1.DataPropertyName = "VergiNo"
        Me.VergiNoDataGridViewTextBoxColumn1.HeaderText = "VergiNo"
        Me.VergiNoDataGridViewTextBoxColumn1.Name = "VergiNoDataGridViewTextBoxColumn1"
        Me.VergiNoDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'HesapNoDataGridViewTextBoxColumn
        '
        Me.HesapNoDataGridViewTextBoxColumn.DataPropertyName = "HesapNo"
        Me.HesapNoDataGridViewTextBoxColumn.HeaderText = "HesapNo"
        Me.HesapNoDataGridViewTextBoxColumn.Name = "HesapNoDataGridViewTextBoxColumn"
        Me.HesapNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BankaDataGridViewTextBoxColumn
        '
        Me.BankaDataGridViewTextBoxColumn.DataPropertyName = "Banka"
        Me.BankaDataGridViewTextBoxColumn.HeaderText = "Banka"
        Me.BankaDataGridViewTextBoxColumn.Name = "BankaDataGridViewTextBoxColumn"
        Me.BankaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SubeDataGridViewTextBoxColumn
        '
        Me.SubeDataGridViewTextBoxColumn.DataPropertyName = "Sube"
        Me.SubeDataGridViewTextBoxColumn.HeaderText = "Sube"
        Me.SubeDataGridViewTextBoxColumn.Name = "SubeDataGridViewTextBoxColumn"
        Me.SubeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DurumDataGridViewTextBoxColumn
        '
        Me.DurumDataGridViewTextBoxColumn.DataPropertyName = "Durum"
        Me.DurumDataGridViewTextBoxColumn.HeaderText = "Durum"
        Me.DurumDataGridViewTextBoxColumn.Name = "DurumDataGridViewTextBoxColumn"
        Me.DurumDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ParcaliDataGridViewTextBoxColumn
        '
        Me.ParcaliDataGridViewTextBoxColumn.DataPropertyName = "Parcali"
        Me.ParcaliDataGridViewTextBoxColumn.HeaderText = "Parcali"
        Me.ParcaliDataGridViewTextBoxColumn.Name = "ParcaliDataGridViewTextBoxColumn"
        Me.ParcaliDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ParcaliBakiyeDataGridViewTextBoxColumn
        '
        Me.ParcaliBakiyeDataGridViewTextBoxColumn.DataPropertyName = "ParcaliBakiye"
        Me.ParcaliBakiyeDataGridViewTextBoxColumn.HeaderText = "ParcaliBakiye"
        Me.ParcaliBakiyeDataGridViewTextBoxColumn.Name = "ParcaliBakiyeDataGridViewTextBoxColumn"
        Me.ParcaliBakiyeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IslemNoDataGridViewTextBoxColumn6
        '
        Me.IslemNoDataGridViewTextBoxColumn6.DataPropertyName = "IslemNo"
        Me.IslemNoDataGridViewTextBoxColumn6.HeaderText = "IslemNo"
        Me.IslemNoDataGridViewTextBoxColumn6.Name = "IslemNoDataGridViewTextBoxColumn6"
        Me.IslemNoDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'PocketIslemNoDataGridViewTextBoxColumn6
        '
        Me.PocketIslemNoDataGridViewTextBoxColumn6.DataPropertyName = "PocketIslemNo"
        Me.PocketIslemNoDataGridViewTextBoxColumn6.HeaderText = "PocketIslemNo"
        Me.PocketIslemNoDataGridViewTextBoxColumn6.Name = "PocketIslemNoDataGridViewTextBoxColumn6"
        Me.PocketIslemNoDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TBLCEKSENETBindingSource
        '
        Me.TBLCEKSENETBindingSource.DataMember = "TBLCEKSENET"
        Me.TBLCEKSENETBindingSource.DataSource = Me.PocketDataSet
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.DataGridView9)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(776, 438)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Gelir-Gider"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'DataGridView9
        '
        Me.DataGridView9.AllowUserToAddRows = False
        Me.DataGridView9.AllowUserToDeleteRows = False
        Me.DataGridView9.AutoGenerateColumns = False
        Me.DataGridView9.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView9.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoidDataGridViewTextBoxColumn8, Me.GGKoduDataGridViewTextBoxColumn, Me.GGAdiDataGridViewTextBoxColumn, Me.TarihDataGridViewTextBoxColumn3, Me.IslemTuruDataGridViewTextBoxColumn, Me.BADataGridViewTextBoxColumn1, Me.BorcDataGridViewTextBoxColumn2, Me.AlacakDataGridViewTextBoxColumn2, Me.KarsiHesapDataGridViewTextBoxColumn, Me.CariKoduDataGridViewTextBoxColumn8, Me.CariAdiDataGridViewTextBoxColumn8, Me.KasaKoduDataGridViewTextBoxColumn1, Me.KasaAdiDataGridViewTextBoxColumn1, Me.IslemNoDataGridViewTextBoxColumn7, Me.PocketIslemNoDataGridViewTextBoxColumn7, Me.AciklamaDataGridViewTextBoxColumn1})
        Me.DataGridView9.DataSource = Me.TBLGELIRGIDERBindingSource
        Me.DataGridView9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView9.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView9.Name = "DataGridView9"
        Me.DataGridView9.ReadOnly = True
        Me.DataGridView9.RowHeadersVisible = False
        Me.DataGridView9.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView9.Size = New System.Drawing.Size(776, 438)
        Me.DataGridView9.TabIndex = 0
        '
        'NoidDataGridViewTextBoxColumn8
        '
        Me.NoidDataGridViewTextBoxColumn8.DataPropertyName = "Noid"
        Me.NoidDataGridViewTextBoxColumn8.HeaderText = "Noid"
        Me.NoidDataGridViewTextBoxColumn8.Name = "NoidDataGridViewTextBoxColumn8"
        Me.NoidDataGridViewTextBoxColumn8.ReadOnly = True
        '
        'GGKoduDataGridViewTextBoxColumn
        '
        Me.GGKoduDataGridViewTextBoxColumn.DataPropertyName = "GGKodu"
        Me.GGKoduDataGridViewTextBoxColumn.HeaderText = "GGKodu"
        Me.GGKoduDataGridViewTextBoxColumn.Name = "GGKoduDataGridViewTextBoxColumn"
        Me.GGKoduDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GGAdiDataGridViewTextBoxColumn
        '
        Me.GGAdiDataGridViewTextBoxColumn.DataPropertyName = "GGAdi"
        Me.GGAdiDataGridViewTextBoxColumn.HeaderText = "GGAdi"
        Me.GGAdiDataGridViewTextBoxColumn.Name = "GGAdiDataGridViewTextBoxColumn"
        Me.GGAdiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TarihDataGridViewTextBoxColumn3
        '
        Me.TarihDataGridViewTextBoxColumn3.DataPropertyName = "Tarih"
        Me.TarihDataGridViewTextBoxColumn3.HeaderText = "Tarih"
        Me.TarihDataGridViewTextBoxColumn3.Name = "TarihDataGridViewTextBoxColumn3"
        Me.TarihDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'IslemTuruDataGridViewTextBoxColumn
        '
        Me.IslemTuruDataGridViewTextBoxColumn.DataPropertyName = "IslemTuru"
        Me.IslemTuruDataGridViewTextBoxColumn.HeaderText = "IslemTuru"
        Me.IslemTuruDataGridViewTextBoxColumn.Name = "IslemTuruDataGridViewTextBoxColumn"
        Me.IslemTuruDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BADataGridViewTextBoxColumn1
        '
        Me.BADataGridViewTextBoxColumn1.DataPropertyName = "BA"
        Me.BADataGridViewTextBoxColumn1.HeaderText = "BA"
        Me.BADataGridViewTextBoxColumn1.Name = "BADataGridViewTextBoxColumn1"
        Me.BADataGridViewTextBoxColumn1.ReadOnly = True
        '
        'BorcDataGridViewTextBoxColumn2
        '
        Me.BorcDataGridViewTextBoxColumn2.DataPropertyName = "Borc"
        Me.BorcDataGridViewTextBoxColumn2.HeaderText = "Borc"
        Me.BorcDataGridViewTextBoxColumn2.Name = "BorcDataGridViewTextBoxColumn2"
        Me.BorcDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'AlacakDataGridViewTextBoxColumn2
        '
        Me.AlacakDataGridViewTextBoxColumn2.DataPropertyName = "Alacak"
        Me.AlacakDataGridViewTextBoxColumn2.HeaderText = "Alacak"
        Me.AlacakDataGridViewTextBoxColumn2.Name = "AlacakDataGridViewTextBoxColumn2"
        Me.AlacakDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'KarsiHesapDataGridViewTextBoxColumn
        '
        Me.KarsiHesapDataGridViewTextBoxColumn.DataPropertyName = "KarsiHesap"
        Me.KarsiHesapDataGridViewTextBoxColumn.HeaderText = "KarsiHesap"
        Me.KarsiHesapDataGridViewTextBoxColumn.Name = "KarsiHesapDataGridViewTextBoxColumn"
        Me.KarsiHesapDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CariKoduDataGridViewTextBoxColumn8
        '
        Me.CariKoduDataGridViewTextBoxColumn8.DataPropertyName = "CariKodu"
        Me.CariKoduDataGridViewTextBoxColumn8.HeaderText = "CariKodu"
        Me.CariKoduDataGridViewTextBoxColumn8.Name = "CariKoduDataGridViewTextBoxColumn8"
        Me.CariKoduDataGridViewTextBoxColumn8.ReadOnly = True
        '
        'CariAdiDataGridViewTextBoxColumn8
        '
        Me.CariAdiDataGridViewTextBoxColumn8.DataPropertyName = "CariAdi"
        Me.CariAdiDataGridViewTextBoxColumn8.HeaderText = "CariAdi"
        Me.CariAdiDataGridViewTextBoxColumn8.Name = "CariAdiDataGridViewTextBoxColumn8"
        Me.CariAdiDataGridViewTextBoxColumn8.ReadOnly = True
        '
        'KasaKoduDataGridViewTextBoxColumn1
        '
        Me.KasaKoduDataGridViewTextBoxColumn1.DataPropertyName = "KasaKodu"
        Me.KasaKoduDataGridViewTextBoxColumn1.HeaderText = "KasaKodu"
        Me.KasaKoduDataGridViewTextBoxColumn1.Name = "KasaKoduDataGridViewTextBoxColumn1"
        Me.KasaKoduDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'KasaAdiDataGridViewTextBoxColumn1
        '
        Me.KasaAdiDataGridViewTextBoxColumn1.DataPropertyName = "KasaAdi"
        Me.KasaAdiDataGridViewTextBoxColumn1.HeaderText = "KasaAdi"
        Me.KasaAdiDataGridViewTextBoxColumn1.Name = "KasaAdiDataGridViewTextBoxColumn1"
        Me.KasaAdiDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'IslemNoDataGridViewTextBoxColumn7
        '
        Me.IslemNoDataGridViewTextBoxColumn7.DataPropertyName = "IslemNo"
        Me.IslemNoDataGridViewTextBoxColumn7.HeaderText = "IslemNo"
        Me.IslemNoDataGridViewTextBoxColumn7.Name = "IslemNoDataGridViewTextBoxColumn7"
        Me.IslemNoDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'PocketIslemNoDataGridViewTextBoxColumn7
        '
        Me.PocketIslemNoDataGridViewTextBoxColumn7.DataPropertyName = "PocketIslemNo"
        Me.PocketIslemNoDataGridViewTextBoxColumn7.HeaderText = "PocketIslemNo"
        Me.PocketIslemNoDataGridViewTextBoxColumn7.Name = "PocketIslemNoDataGridViewTextBoxColumn7"
        Me.PocketIslemNoDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'AciklamaDataGridViewTextBoxColumn1
        '
        Me.AciklamaDataGridViewTextBoxColumn1.DataPropertyName = "Aciklama"
        Me.AciklamaDataGridViewTextBoxColumn1.HeaderText = "Aciklama"
        Me.AciklamaDataGridViewTextBoxColumn1.Name = "AciklamaDataGridViewTextBoxColumn1"
        Me.AciklamaDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TBLGELIRGIDERBindingSource
        '
        Me.TBLGELIRGIDERBindingSource.DataMember = "TBLGELIRGIDER"
        Me.TBLGELIRGIDERBindingSource.DataSource = Me.PocketDataSet
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Panel2)
        Me.TabPage7.Controls.Add(Me.DataGridView10)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(776, 438)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Ziyaret"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.chkgps)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 410)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(776, 28)
        Me.Panel2.TabIndex = 1
        '
        'chkgps
        '
        Me.chkgps.AutoSize = True
        Me.chkgps.Dock = System.Windows.Forms.DockStyle.Left
        Me.chkgps.Location = New System.Drawing.Point(0, 0)
        Me.chkgps.Name = "chkgps"
        Me.chkgps.Size = New System.Drawing.Size(221, 28)
        Me.chkgps.TabIndex = 0
        Me.chkgps.Text = "Ziyaret Noktaları GPS Bilgisi Güncellensin"
        Me.chkgps.UseVisualStyleBackColor = True
        '
        'DataGridView10
        '
        Me.DataGridView10.AllowUserToAddRows = False
        Me.DataGridView10.AllowUserToDeleteRows = False
        Me.DataGridView10.AutoGenerateColumns = False
        Me.DataGridView10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView10.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoidDataGridViewTextBoxColumn9, Me.CariKoduDataGridViewTextBoxColumn9, Me.CariAdiDataGridViewTextBoxColumn9, Me.TarihDataGridViewTextBoxColumn4, Me.AciklamaDataGridViewTextBoxColumn2, Me.ZiyaretSaatiDataGridViewTextBoxColumn, Me.PocketIslemNoDataGridViewTextBoxColumn8})
        Me.DataGridView10.DataSource = Me.TBLZIYARETBindingSource
        Me.DataGridView10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView10.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView10.Name = "DataGridView10"
        Me.DataGridView10.ReadOnly = True
        Me.DataGridView10.RowHeadersVisible = False
        Me.DataGridView10.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView10.Size = New System.Drawing.Size(776, 438)
        Me.DataGridView10.TabIndex = 0
        '
        'NoidDataGridViewTextBoxColumn9
        '
        Me.NoidDataGridViewTextBoxColumn9.DataPropertyName = "Noid"
        Me.NoidDataGridViewTextBoxColumn9.HeaderText = "Noid"
        Me.NoidDataGridViewTextBoxColumn9.Name = "NoidDataGridViewTextBoxColumn9"
        Me.NoidDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'CariKoduDataGridViewTextBoxColumn9
        '
        Me.CariKoduDataGridViewTextBoxColumn9.DataPropertyName = "CariKodu"
        Me.CariKoduDataGridViewTextBoxColumn9.HeaderText = "CariKodu"
        Me.CariKoduDataGridViewTextBoxColumn9.Name = "CariKoduDataGridViewTextBoxColumn9"
        Me.CariKoduDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'CariAdiDataGridViewTextBoxColumn9
        '
        Me.CariAdiDataGridViewTextBoxColumn9.DataPropertyName = "CariAdi"
        Me.CariAdiDataGridViewTextBoxColumn9.HeaderText = "CariAdi"
        Me.CariAdiDataGridViewTextBoxColumn9.Name = "CariAdiDataGridViewTextBoxColumn9"
        Me.CariAdiDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'TarihDataGridViewTextBoxColumn4
        '
        Me.TarihDataGridViewTextBoxColumn4.DataPropertyName = "Tarih"
        Me.TarihDataGridViewTextBoxColumn4.HeaderText = "Tarih"
        Me.TarihDataGridViewTextBoxColumn4.Name = "TarihDataGridViewTextBoxColumn4"
        Me.TarihDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'AciklamaDataGridViewTextBoxColumn2
        '
        Me.AciklamaDataGridViewTextBoxColumn2.DataPropertyName = "Aciklama"
        Me.AciklamaDataGridViewTextBoxColumn2.HeaderText = "Aciklama"
        Me.AciklamaDataGridViewTextBoxColumn2.Name = "AciklamaDataGridViewTextBoxColumn2"
        Me.AciklamaDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'ZiyaretSaatiDataGridViewTextBoxColumn
        '
        Me.ZiyaretSaatiDataGridViewTextBoxColumn.DataPropertyName = "ZiyaretSaati"
        Me.ZiyaretSaatiDataGridViewTextBoxColumn.HeaderText = "ZiyaretSaati"
        Me.ZiyaretSaatiDataGridViewTextBoxColumn.Name = "ZiyaretSaatiDataGridViewTextBoxColumn"
        Me.ZiyaretSaatiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PocketIslemNoDataGridViewTextBoxColumn8
        '
        Me.PocketIslemNoDataGridViewTextBoxColumn8.DataPropertyName = "PocketIslemNo"
        Me.PocketIslemNoDataGridViewTextBoxColumn8.HeaderText = "PocketIslemNo"
        Me.PocketIslemNoDataGridViewTextBoxColumn8.Name = "PocketIslemNoDataGridViewTextBoxColumn8"
        Me.PocketIslemNoDataGridViewTextBoxColumn8.ReadOnly = True
        '
        'TBLZIYARETBindingSource
        '
        Me.TBLZIYARETBindingSource.DataMember = "TBLZIYARET"
        Me.TBLZIYARETBindingSource.DataSource = Me.PocketDataSet
        '
        'tabdepovirman
        '
        Me.tabdepovirman.Controls.Add(Me.SplitContainer4)
        Me.tabdepovirman.Location = New System.Drawing.Point(4, 22)
        Me.tabdepovirman.Name = "tabdepovirman"
        Me.tabdepovirman.Padding = New System.Windows.Forms.Padding(3)
        Me.tabdepovirman.Size = New System.Drawing.Size(776, 438)
        Me.tabdepovirman.TabIndex = 7
        Me.tabdepovirman.Text = "Depo Virman"
        Me.tabdepovirman.UseVisualStyleBackColor = True
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.DataGridView11)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.DataGridView12)
        Me.SplitContainer4.Size = New System.Drawing.Size(770, 432)
        Me.SplitContainer4.SplitterDistance = 216
        Me.SplitContainer4.TabIndex = 1
        '
        'DataGridView11
        '
        Me.DataGridView11.AllowUserToAddRows = False
        Me.DataGridView11.AllowUserToDeleteRows = False
        Me.DataGridView11.AutoGenerateColumns = False
        Me.DataGridView11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView11.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TarihDataGridViewTextBoxColumn5, Me.FisNoDataGridViewTextBoxColumn1, Me.CikisDepoDataGridViewTextBoxColumn, Me.GirisDepoDataGridViewTextBoxColumn, Me.PocketIslemNoDataGridViewTextBoxColumn9})
        Me.DataGridView11.DataSource = Me.TBLDEPOHARDETBAGBindingSource
        Me.DataGridView11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView11.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView11.Name = "DataGridView11"
        Me.DataGridView11.ReadOnly = True
        Me.DataGridView11.Size = New System.Drawing.Size(770, 216)
        Me.DataGridView11.TabIndex = 0
        '
        'TarihDataGridViewTextBoxColumn5
        '
        Me.TarihDataGridViewTextBoxColumn5.DataPropertyName = "Tarih"
        Me.TarihDataGridViewTextBoxColumn5.HeaderText = "Tarih"
        Me.TarihDataGridViewTextBoxColumn5.Name = "TarihDataGridViewTextBoxColumn5"
        Me.TarihDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'FisNoDataGridViewTextBoxColumn1
        '
        Me.FisNoDataGridViewTextBoxColumn1.DataPropertyName = "FisNo"
        Me.FisNoDataGridViewTextBoxColumn1.HeaderText = "Fiş No"
        Me.FisNoDataGridViewTextBoxColumn1.Name = "FisNoDataGridViewTextBoxColumn1"
        Me.FisNoDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'CikisDepoDataGridViewTextBoxColumn
        '
        Me.CikisDepoDataGridViewTextBoxColumn.DataPropertyName = "CikisDepo"
        Me.CikisDepoDataGridViewTextBoxColumn.HeaderText = "Çıkış Depo"
        Me.CikisDepoDataGridViewTextBoxColumn.Name = "CikisDepoDataGridViewTextBoxColumn"
        Me.CikisDepoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GirisDepoDataGridViewTextBoxColumn
        '
        Me.GirisDepoDataGridViewTextBoxColumn.DataPropertyName = "GirisDepo"
        Me.GirisDepoDataGridViewTextBoxColumn.HeaderText = "Giriş Depo"
        Me.GirisDepoDataGridViewTextBoxColumn.Name = "GirisDepoDataGridViewTextBoxColumn"
        Me.GirisDepoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PocketIslemNoDataGridViewTextBoxColumn9
        '
        Me.PocketIslemNoDataGridViewTextBoxColumn9.DataPropertyName = "PocketIslemNo"
        Me.PocketIslemNoDataGridViewTextBoxColumn9.HeaderText = "P.İşlem No"
        Me.PocketIslemNoDataGridViewTextBoxColumn9.Name = "PocketIslemNoDataGridViewTextBoxColumn9"
        Me.PocketIslemNoDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'TBLDEPOHARDETBAGBindingSource
        '
        Me.TBLDEPOHARDETBAGBindingSource.DataMember = "TBLDEPOHARDETBAG"
        Me.TBLDEPOHARDETBAGBindingSource.DataSource = Me.PocketDataSet
        '
        'DataGridView12
        '
        Me.DataGridView12.AllowUserToAddRows = False
        Me.DataGridView12.AllowUserToDeleteRows = False
        Me.DataGridView12.AutoGenerateColumns = False
        Me.DataGridView12.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView12.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FisNoDataGridViewTextBoxColumn3, Me.StokKoduDataGridViewTextBoxColumn2, Me.StokAdiDataGridViewTextBoxColumn2, Me.MiktarDataGridViewTextBoxColumn, Me.FaturaMiktariDataGridViewTextBoxColumn2, Me.BirimDataGridViewTextBoxColumn2, Me.DepoDataGridViewTextBoxColumn, Me.GCDataGridViewTextBoxColumn, Me.PocketIslemNoDataGridViewTextBoxColumn10})
        Me.DataGridView12.DataSource = Me.TBLSTOKHARBindingSource
        Me.DataGridView12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView12.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView12.Name = "DataGridView12"
        Me.DataGridView12.ReadOnly = True
        Me.DataGridView12.Size = New System.Drawing.Size(770, 212)
        Me.DataGridView12.TabIndex = 0
        '
        'FisNoDataGridViewTextBoxColumn3
        '
        Me.FisNoDataGridViewTextBoxColumn3.DataPropertyName = "FisNo"
        Me.FisNoDataGridViewTextBoxColumn3.HeaderText = "Fiş No"
        Me.FisNoDataGridViewTextBoxColumn3.Name = "FisNoDataGridViewTextBoxColumn3"
        Me.FisNoDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'StokKoduDataGridViewTextBoxColumn2
        '
        Me.StokKoduDataGridViewTextBoxColumn2.DataPropertyName = "StokKodu"
        Me.StokKoduDataGridViewTextBoxColumn2.HeaderText = "Stok Kodu"
        Me.StokKoduDataGridViewTextBoxColumn2.Name = "StokKoduDataGridViewTextBoxColumn2"
        Me.StokKoduDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'StokAdiDataGridViewTextBoxColumn2
        '
        Me.StokAdiDataGridViewTextBoxColumn2.DataPropertyName = "StokAdi"
        Me.StokAdiDataGridViewTextBoxColumn2.HeaderText = "Stok Adı"
        Me.StokAdiDataGridViewTextBoxColumn2.Name = "StokAdiDataGridViewTextBoxColumn2"
        Me.StokAdiDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'MiktarDataGridViewTextBoxColumn
        '
        Me.MiktarDataGridViewTextBoxColumn.DataPropertyName = "Miktar"
        Me.MiktarDataGridViewTextBoxColumn.HeaderText = "Miktar"
        Me.MiktarDataGridViewTextBoxColumn.Name = "MiktarDataGridViewTextBoxColumn"
        Me.MiktarDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FaturaMiktariDataGridViewTextBoxColumn2
        '
        Me.FaturaMiktariDataGridViewTextBoxColumn2.DataPropertyName = "FaturaMiktari"
        Me.FaturaMiktariDataGridViewTextBoxColumn2.HeaderText = "Fatura Miktarı"
        Me.FaturaMiktariDataGridViewTextBoxColumn2.Name = "FaturaMiktariDataGridViewTextBoxColumn2"
        Me.FaturaMiktariDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'BirimDataGridViewTextBoxColumn2
        '
        Me.BirimDataGridViewTextBoxColumn2.DataPropertyName = "Birim"
        Me.BirimDataGridViewTextBoxColumn2.HeaderText = "Birim"
        Me.BirimDataGridViewTextBoxColumn2.Name = "BirimDataGridViewTextBoxColumn2"
        Me.BirimDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DepoDataGridViewTextBoxColumn
        '
        Me.DepoDataGridViewTextBoxColumn.DataPropertyName = "Depo"
        Me.DepoDataGridViewTextBoxColumn.HeaderText = "Depo"
        Me.DepoDataGridViewTextBoxColumn.Name = "DepoDataGridViewTextBoxColumn"
        Me.DepoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GCDataGridViewTextBoxColumn
        '
        Me.GCDataGridViewTextBoxColumn.DataPropertyName = "GC"
        Me.GCDataGridViewTextBoxColumn.HeaderText = "GC"
        Me.GCDataGridViewTextBoxColumn.Name = "GCDataGridViewTextBoxColumn"
        Me.GCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PocketIslemNoDataGridViewTextBoxColumn10
        '
        Me.PocketIslemNoDataGridViewTextBoxColumn10.DataPropertyName = "PocketIslemNo"
        Me.PocketIslemNoDataGridViewTextBoxColumn10.HeaderText = "P.İşlem No"
        Me.PocketIslemNoDataGridViewTextBoxColumn10.Name = "PocketIslemNoDataGridViewTextBoxColumn10"
        Me.PocketIslemNoDataGridViewTextBoxColumn10.ReadOnly = True
        '
        'TBLSTOKHARBindingSource
        '
        Me.TBLSTOKHARBindingSource.DataMember = "TBLSTOKHAR"
        Me.TBLSTOKHARBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLKASAHAREKETLERIBindingSource
        '
        Me.TBLKASAHAREKETLERIBindingSource.DataMember = "TBLKASAHAREKETLERI"
        Me.TBLKASAHAREKETLERIBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLSTOKHARDETBAGTableAdapter
        '
        Me.TBLSTOKHARDETBAGTableAdapter.ClearBeforeFill = True
        '
        'TBLCARIKARTLARTableAdapter
        '
        Me.TBLCARIKARTLARTableAdapter.ClearBeforeFill = True
        '
        'TBLCARIISLEMLERTableAdapter
        '
        Me.TBLCARIISLEMLERTableAdapter.ClearBeforeFill = True
        '
        'TBLBORDROTableAdapter
        '
        Me.TBLBORDROTableAdapter.ClearBeforeFill = True
        '
        'TBLCEKSENETTableAdapter
        '
        Me.TBLCEKSENETTableAdapter.ClearBeforeFill = True
        '
        'TBLGELIRGIDERTableAdapter
        '
        Me.TBLGELIRGIDERTableAdapter.ClearBeforeFill = True
        '
        'TBLZIYARETTableAdapter
        '
        Me.TBLZIYARETTableAdapter.ClearBeforeFill = True
        '
        'TBLSABITLERBindingSource
        '
        Me.TBLSABITLERBindingSource.DataMember = "TBLSABITLER"
        Me.TBLSABITLERBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLSABITLERTableAdapter
        '
        Me.TBLSABITLERTableAdapter.ClearBeforeFill = True
        '
        'TBLKASABindingSource
        '
        Me.TBLKASABindingSource.DataMember = "TBLKASA"
        Me.TBLKASABindingSource.DataSource = Me.PocketDataSet
        '
        'TBLKASATableAdapter
        '
        Me.TBLKASATableAdapter.ClearBeforeFill = True
        '
        'TBLKASAHAREKETLERITableAdapter
        '
        Me.TBLKASAHAREKETLERITableAdapter.ClearBeforeFill = True
        '
        'TBLYETKILERBindingSource
        '
        Me.TBLYETKILERBindingSource.DataMember = "TBLYETKILER"
        Me.TBLYETKILERBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLYETKILERTableAdapter
        '
        Me.TBLYETKILERTableAdapter.ClearBeforeFill = True
        '
        'TBLSTOKKARTLARIBindingSource
        '
        Me.TBLSTOKKARTLARIBindingSource.DataMember = "TBLSTOKKARTLARI"
        Me.TBLSTOKKARTLARIBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLSTOKKARTLARITableAdapter
        '
        Me.TBLSTOKKARTLARITableAdapter.ClearBeforeFill = True
        '
        'TBLDEPOHARDETBAGTableAdapter
        '
        Me.TBLDEPOHARDETBAGTableAdapter.ClearBeforeFill = True
        '
        'TBLCARICLUBKARTBindingSource
        '
        Me.TBLCARICLUBKARTBindingSource.DataMember = "TBLCARICLUBKART"
        Me.TBLCARICLUBKARTBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLCARICLUBKARTTableAdapter
        '
        Me.TBLCARICLUBKARTTableAdapter.ClearBeforeFill = True
        '
        'TBLSTOKHARTableAdapter
        '
        Me.TBLSTOKHARTableAdapter.ClearBeforeFill = True
        '
        'PocketDataDataSet
        '
        Me.PocketDataDataSet.DataSetName = "PocketDataDataSet"
        Me.PocketDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TBLCARIBARKODLARIBindingSource
        '
        Me.TBLCARIBARKODLARIBindingSource.DataMember = "TBLCARIBARKODLARI"
        Me.TBLCARIBARKODLARIBindingSource.DataSource = Me.PocketDataDataSet
        '
        'TBLCARIBARKODLARITableAdapter
        '
        Me.TBLCARIBARKODLARITableAdapter.ClearBeforeFill = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 564)
        Me.Controls.Add(Me.tabaktarim)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Form1"
        Me.Text = "BELMEVO Terminal Veri Alım v.2.1 (build07062013)"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.tabaktarim.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLCARIKARTLARBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLCARIISLEMLERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLSTOKHARDETBAGBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLSTOKHARBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLSTOKHARDETBAGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLBORDROBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLCEKSENETBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLGELIRGIDERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.DataGridView10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLZIYARETBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabdepovirman.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        CType(Me.DataGridView11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLDEPOHARDETBAGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLSTOKHARBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLKASAHAREKETLERIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLSABITLERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLKASABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLYETKILERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLSTOKKARTLARIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLCARICLUBKARTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PocketDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLCARIBARKODLARIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
