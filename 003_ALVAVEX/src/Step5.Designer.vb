Partial Class Step5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Step5))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.drgenel = New System.Windows.Forms.ProgressBar
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.durum = New System.Windows.Forms.ProgressBar
        Me.lblbilgi = New System.Windows.Forms.Label
        Me.lbladim = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnkaydet = New System.Windows.Forms.Button
        Me.btngeri = New System.Windows.Forms.Button
        Me.btnileri = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.dosyakaydet = New System.Windows.Forms.SaveFileDialog
        Me.PocketDataSet = New ALVAVEX.PocketDataSet
        Me.TBLCARIKARTLARBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLCARIKARTLARTableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLCARIKARTLARTableAdapter
        Me.TableAdapterManager = New ALVAVEX.PocketDataSetTableAdapters.TableAdapterManager
        Me.TBLCARICLUBKARTTableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLCARICLUBKARTTableAdapter
        Me.TBLCARIISLEMLERTableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLCARIISLEMLERTableAdapter
        Me.TBLCEKSENETTableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLCEKSENETTableAdapter
        Me.TBLFIYATGRUPTableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLFIYATGRUPTableAdapter
        Me.TBLGELIRGIDERTANIMTableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLGELIRGIDERTANIMTableAdapter
        Me.TBLGRUPTableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLGRUPTableAdapter
        Me.TBLKAMPANYATableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLKAMPANYATableAdapter
        Me.TBLKASATableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLKASATableAdapter
        Me.TBLKULLANICILARTableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLKULLANICILARTableAdapter
        Me.TBLSABITLERTableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLSABITLERTableAdapter
        Me.TBLSONSATISFIYATTableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLSONSATISFIYATTableAdapter
        Me.TBLSTOKHARTableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLSTOKHARTableAdapter
        Me.TBLSTOKKARTLARITableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLSTOKKARTLARITableAdapter
        Me.TBLYAZICIALTTASARIMTableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLYAZICIALTTASARIMTableAdapter
        Me.TBLYAZICIDETAYTASARIMTableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLYAZICIDETAYTASARIMTableAdapter
        Me.TBLYAZICIUSTTASARIMTableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLYAZICIUSTTASARIMTableAdapter
        Me.TBLYETKILERTableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLYETKILERTableAdapter
        Me.TBLCARIISLEMLERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLSONSATISFIYATBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLSTOKKARTLARIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLSTOKHARBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLFIYATGRUPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLGRUPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLSABITLERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLYETKILERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLKASABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLCEKSENETBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLYAZICIALTTASARIMBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLYAZICIDETAYTASARIMBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLYAZICIUSTTASARIMBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLGELIRGIDERTANIMBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLKAMPANYABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLKULLANICILARBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLCARICLUBKARTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLISTASYONLARBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLISTASYONLARTableAdapter = New ALVAVEX.PocketDataSetTableAdapters.TBLISTASYONLARTableAdapter
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLCARIKARTLARBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLCARIISLEMLERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLSONSATISFIYATBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLSTOKKARTLARIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLSTOKHARBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLFIYATGRUPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLGRUPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLSABITLERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLYETKILERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLKASABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLCEKSENETBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLYAZICIALTTASARIMBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLYAZICIDETAYTASARIMBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLYAZICIUSTTASARIMBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLGELIRGIDERTANIMBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLKAMPANYABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLKULLANICILARBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLCARICLUBKARTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLISTASYONLARBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.drgenel)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(152, 116)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(462, 61)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Genel İlerleme"
        '
        'drgenel
        '
        Me.drgenel.Location = New System.Drawing.Point(7, 25)
        Me.drgenel.Maximum = 17
        Me.drgenel.Name = "drgenel"
        Me.drgenel.Size = New System.Drawing.Size(441, 23)
        Me.drgenel.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.drgenel.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.durum)
        Me.GroupBox1.Controls.Add(Me.lblbilgi)
        Me.GroupBox1.Controls.Add(Me.lbladim)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(152, 181)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(463, 205)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Aktarılan Tablo"
        '
        'durum
        '
        Me.durum.Enabled = False
        Me.durum.Location = New System.Drawing.Point(7, 42)
        Me.durum.Name = "durum"
        Me.durum.Size = New System.Drawing.Size(441, 25)
        Me.durum.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.durum.TabIndex = 3
        Me.durum.Visible = False
        '
        'lblbilgi
        '
        Me.lblbilgi.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblbilgi.ForeColor = System.Drawing.Color.DarkRed
        Me.lblbilgi.Location = New System.Drawing.Point(6, 123)
        Me.lblbilgi.Name = "lblbilgi"
        Me.lblbilgi.Size = New System.Drawing.Size(414, 20)
        Me.lblbilgi.TabIndex = 2
        Me.lblbilgi.Text = "Aktarıma Başlamak İçin İleri ' yi Tıklayın"
        Me.lblbilgi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbladim
        '
        Me.lbladim.AutoSize = True
        Me.lbladim.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbladim.Location = New System.Drawing.Point(6, 23)
        Me.lbladim.Name = "lbladim"
        Me.lbladim.Size = New System.Drawing.Size(144, 16)
        Me.lbladim.TabIndex = 0
        Me.lbladim.Text = "Cari Kartlar Aktarılıyor..."
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.btnkaydet)
        Me.Panel2.Controls.Add(Me.btngeri)
        Me.Panel2.Controls.Add(Me.btnileri)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(144, 406)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(491, 38)
        Me.Panel2.TabIndex = 18
        '
        'btnkaydet
        '
        Me.btnkaydet.BackColor = System.Drawing.Color.White
        Me.btnkaydet.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnkaydet.Location = New System.Drawing.Point(7, 5)
        Me.btnkaydet.Name = "btnkaydet"
        Me.btnkaydet.Size = New System.Drawing.Size(100, 25)
        Me.btnkaydet.TabIndex = 2
        Me.btnkaydet.Text = "Şablonu Kaydet"
        Me.btnkaydet.UseVisualStyleBackColor = False
        '
        'btngeri
        '
        Me.btngeri.BackColor = System.Drawing.Color.White
        Me.btngeri.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btngeri.Location = New System.Drawing.Point(255, 5)
        Me.btngeri.Name = "btngeri"
        Me.btngeri.Size = New System.Drawing.Size(100, 25)
        Me.btngeri.TabIndex = 1
        Me.btngeri.Text = "<< Geri"
        Me.btngeri.UseVisualStyleBackColor = False
        '
        'btnileri
        '
        Me.btnileri.BackColor = System.Drawing.Color.White
        Me.btnileri.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnileri.Location = New System.Drawing.Point(370, 5)
        Me.btnileri.Name = "btnileri"
        Me.btnileri.Size = New System.Drawing.Size(100, 25)
        Me.btnileri.TabIndex = 0
        Me.btnileri.Text = "İleri >>"
        Me.btnileri.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.PictureBox1)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(144, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(491, 100)
        Me.Panel3.TabIndex = 17
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.info
        Me.PictureBox1.Location = New System.Drawing.Point(12, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(49, 48)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(67, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(411, 49)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(67, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Gönderiliyor..."
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.PictureBox7)
        Me.Panel1.Controls.Add(Me.PictureBox6)
        Me.Panel1.Controls.Add(Me.PictureBox5)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(144, 444)
        Me.Panel1.TabIndex = 16
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = My.Resources.Resources.apply
        Me.PictureBox7.Location = New System.Drawing.Point(16, 238)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(23, 24)
        Me.PictureBox7.TabIndex = 11
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.apply
        Me.PictureBox6.Location = New System.Drawing.Point(16, 208)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(23, 24)
        Me.PictureBox6.TabIndex = 10
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.apply
        Me.PictureBox5.Location = New System.Drawing.Point(16, 178)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(23, 24)
        Me.PictureBox5.TabIndex = 9
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.apply
        Me.PictureBox4.Location = New System.Drawing.Point(16, 149)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(23, 24)
        Me.PictureBox4.TabIndex = 8
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.sep900_icon_bluetooth_pda
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(20, 16)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(106, 108)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.go
        Me.PictureBox2.Location = New System.Drawing.Point(16, 271)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(23, 24)
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(42, 303)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 16)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Tamamlandı"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gold
        Me.Label7.Location = New System.Drawing.Point(42, 275)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(93, 16)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Gönderiliyor"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(42, 244)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 16)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Sabit Bilgiler"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(42, 213)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 16)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Depo - Rut"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(42, 183)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 16)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Stok Kartları"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.SteelBlue
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(42, 154)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Cari Kartlar"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dosyakaydet
        '
        Me.dosyakaydet.DefaultExt = "ews"
        Me.dosyakaydet.Filter = "Şablon Dosyaları|*.ews"
        Me.dosyakaydet.Title = "Şablon İsmini Giriniz"
        '
        'PocketDataSet
        '
        Me.PocketDataSet.DataSetName = "PocketDataSet"
        Me.PocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TBLCARIKARTLARBindingSource
        '
        Me.TBLCARIKARTLARBindingSource.DataMember = "TBLCARIKARTLAR"
        Me.TBLCARIKARTLARBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLCARIKARTLARTableAdapter
        '
        Me.TBLCARIKARTLARTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.TBLBORDROTableAdapter = Nothing
        Me.TableAdapterManager.TBLCARICLUBKARTTableAdapter = Me.TBLCARICLUBKARTTableAdapter
        Me.TableAdapterManager.TBLCARIISLEMLERTableAdapter = Me.TBLCARIISLEMLERTableAdapter
        Me.TableAdapterManager.TBLCARIKARTLARTableAdapter = Me.TBLCARIKARTLARTableAdapter
        Me.TableAdapterManager.TBLCEKSENETTableAdapter = Me.TBLCEKSENETTableAdapter
        Me.TableAdapterManager.TBLDEPOHARDETBAGTableAdapter = Nothing
        Me.TableAdapterManager.TBLFIYATGRUPTableAdapter = Me.TBLFIYATGRUPTableAdapter
        Me.TableAdapterManager.TBLGELIRGIDERTableAdapter = Nothing
        Me.TableAdapterManager.TBLGELIRGIDERTANIMTableAdapter = Me.TBLGELIRGIDERTANIMTableAdapter
        Me.TableAdapterManager.TBLGRUPTableAdapter = Me.TBLGRUPTableAdapter
        Me.TableAdapterManager.TBLISTASYONLARTableAdapter = Me.TBLISTASYONLARTableAdapter
        Me.TableAdapterManager.TBLKAMPANYATableAdapter = Me.TBLKAMPANYATableAdapter
        Me.TableAdapterManager.TBLKASAHAREKETLERITableAdapter = Nothing
        Me.TableAdapterManager.TBLKASATableAdapter = Me.TBLKASATableAdapter
        Me.TableAdapterManager.TBLKONTROLTableAdapter = Nothing
        Me.TableAdapterManager.TBLKULLANICILARTableAdapter = Me.TBLKULLANICILARTableAdapter
        Me.TableAdapterManager.TBLSABITLERTableAdapter = Me.TBLSABITLERTableAdapter
        Me.TableAdapterManager.TBLSONSATISFIYATTableAdapter = Me.TBLSONSATISFIYATTableAdapter
        Me.TableAdapterManager.TBLSTOKHARDETBAGTableAdapter = Nothing
        Me.TableAdapterManager.TBLSTOKHARTableAdapter = Me.TBLSTOKHARTableAdapter
        Me.TableAdapterManager.TBLSTOKKARTLARITableAdapter = Me.TBLSTOKKARTLARITableAdapter
        Me.TableAdapterManager.TBLTAHSILATRAPORUTableAdapter = Nothing
        Me.TableAdapterManager.TBLYAZICIALTTASARIMTableAdapter = Me.TBLYAZICIALTTASARIMTableAdapter
        Me.TableAdapterManager.TBLYAZICIDETAYTASARIMTableAdapter = Me.TBLYAZICIDETAYTASARIMTableAdapter
        Me.TableAdapterManager.TBLYAZICIUSTTASARIMTableAdapter = Me.TBLYAZICIUSTTASARIMTableAdapter
        Me.TableAdapterManager.TBLYETKILERTableAdapter = Me.TBLYETKILERTableAdapter
        Me.TableAdapterManager.TBLZIYARETTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ALVAVEX.PocketDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TBLCARICLUBKARTTableAdapter
        '
        Me.TBLCARICLUBKARTTableAdapter.ClearBeforeFill = True
        '
        'TBLCARIISLEMLERTableAdapter
        '
        Me.TBLCARIISLEMLERTableAdapter.ClearBeforeFill = True
        '
        'TBLCEKSENETTableAdapter
        '
        Me.TBLCEKSENETTableAdapter.ClearBeforeFill = True
        '
        'TBLFIYATGRUPTableAdapter
        '
        Me.TBLFIYATGRUPTableAdapter.ClearBeforeFill = True
        '
        'TBLGELIRGIDERTANIMTableAdapter
        '
        Me.TBLGELIRGIDERTANIMTableAdapter.ClearBeforeFill = True
        '
        'TBLGRUPTableAdapter
        '
        Me.TBLGRUPTableAdapter.ClearBeforeFill = True
        '
        'TBLKAMPANYATableAdapter
        '
        Me.TBLKAMPANYATableAdapter.ClearBeforeFill = True
        '
        'TBLKASATableAdapter
        '
        Me.TBLKASATableAdapter.ClearBeforeFill = True
        '
        'TBLKULLANICILARTableAdapter
        '
        Me.TBLKULLANICILARTableAdapter.ClearBeforeFill = True
        '
        'TBLSABITLERTableAdapter
        '
        Me.TBLSABITLERTableAdapter.ClearBeforeFill = True
        '
        'TBLSONSATISFIYATTableAdapter
        '
        Me.TBLSONSATISFIYATTableAdapter.ClearBeforeFill = True
        '
        'TBLSTOKHARTableAdapter
        '
        Me.TBLSTOKHARTableAdapter.ClearBeforeFill = True
        '
        'TBLSTOKKARTLARITableAdapter
        '
        Me.TBLSTOKKARTLARITableAdapter.ClearBeforeFill = True
        '
        'TBLYAZICIALTTASARIMTableAdapter
        '
        Me.TBLYAZICIALTTASARIMTableAdapter.ClearBeforeFill = True
        '
        'TBLYAZICIDETAYTASARIMTableAdapter
        '
        Me.TBLYAZICIDETAYTASARIMTableAdapter.ClearBeforeFill = True
        '
        'TBLYAZICIUSTTASARIMTableAdapter
        '
        Me.TBLYAZICIUSTTASARIMTableAdapter.ClearBeforeFill = True
        '
        'TBLYETKILERTableAdapter
        '
        Me.TBLYETKILERTableAdapter.ClearBeforeFill = True
        '
        'TBLCARIISLEMLERBindingSource
        '
        Me.TBLCARIISLEMLERBindingSource.DataMember = "TBLCARIISLEMLER"
        Me.TBLCARIISLEMLERBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLSONSATISFIYATBindingSource
        '
        Me.TBLSONSATISFIYATBindingSource.DataMember = "TBLSONSATISFIYAT"
        Me.TBLSONSATISFIYATBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLSTOKKARTLARIBindingSource
        '
        Me.TBLSTOKKARTLARIBindingSource.DataMember = "TBLSTOKKARTLARI"
        Me.TBLSTOKKARTLARIBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLSTOKHARBindingSource
        '
        Me.TBLSTOKHARBindingSource.DataMember = "TBLSTOKHAR"
        Me.TBLSTOKHARBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLFIYATGRUPBindingSource
        '
        Me.TBLFIYATGRUPBindingSource.DataMember = "TBLFIYATGRUP"
        Me.TBLFIYATGRUPBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLGRUPBindingSource
        '
        Me.TBLGRUPBindingSource.DataMember = "TBLGRUP"
        Me.TBLGRUPBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLSABITLERBindingSource
        '
        Me.TBLSABITLERBindingSource.DataMember = "TBLSABITLER"
        Me.TBLSABITLERBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLYETKILERBindingSource
        '
        Me.TBLYETKILERBindingSource.DataMember = "TBLYETKILER"
        Me.TBLYETKILERBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLKASABindingSource
        '
        Me.TBLKASABindingSource.DataMember = "TBLKASA"
        Me.TBLKASABindingSource.DataSource = Me.PocketDataSet
        '
        'TBLCEKSENETBindingSource
        '
        Me.TBLCEKSENETBindingSource.DataMember = "TBLCEKSENET"
        Me.TBLCEKSENETBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLYAZICIALTTASARIMBindingSource
        '
        Me.TBLYAZICIALTTASARIMBindingSource.DataMember = "TBLYAZICIALTTASARIM"
        Me.TBLYAZICIALTTASARIMBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLYAZICIDETAYTASARIMBindingSource
        '
        Me.TBLYAZICIDETAYTASARIMBindingSource.DataMember = "TBLYAZICIDETAYTASARIM"
        Me.TBLYAZICIDETAYTASARIMBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLYAZICIUSTTASARIMBindingSource
        '
        Me.TBLYAZICIUSTTASARIMBindingSource.DataMember = "TBLYAZICIUSTTASARIM"
        Me.TBLYAZICIUSTTASARIMBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLGELIRGIDERTANIMBindingSource
        '
        Me.TBLGELIRGIDERTANIMBindingSource.DataMember = "TBLGELIRGIDERTANIM"
        Me.TBLGELIRGIDERTANIMBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLKAMPANYABindingSource
        '
        Me.TBLKAMPANYABindingSource.DataMember = "TBLKAMPANYA"
        Me.TBLKAMPANYABindingSource.DataSource = Me.PocketDataSet
        '
        'TBLKULLANICILARBindingSource
        '
        Me.TBLKULLANICILARBindingSource.DataMember = "TBLKULLANICILAR"
        Me.TBLKULLANICILARBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLCARICLUBKARTBindingSource
        '
        Me.TBLCARICLUBKARTBindingSource.DataMember = "TBLCARICLUBKART"
        Me.TBLCARICLUBKARTBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLISTASYONLARBindingSource
        '
        Me.TBLISTASYONLARBindingSource.DataMember = "TBLISTASYONLAR"
        Me.TBLISTASYONLARBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLISTASYONLARTableAdapter
        '
        Me.TBLISTASYONLARTableAdapter.ClearBeforeFill = True
        '
        'Step5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(635, 444)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Step5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "E.V.A.S. (EntegreSQL Veri Aktarım Sistemi) v2.0"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLCARIKARTLARBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLCARIISLEMLERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLSONSATISFIYATBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLSTOKKARTLARIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLSTOKHARBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLFIYATGRUPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLGRUPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLSABITLERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLYETKILERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLKASABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLCEKSENETBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLYAZICIALTTASARIMBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLYAZICIDETAYTASARIMBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLYAZICIUSTTASARIMBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLGELIRGIDERTANIMBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLKAMPANYABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLKULLANICILARBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLCARICLUBKARTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLISTASYONLARBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
