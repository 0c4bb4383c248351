<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Step1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btngeri = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.drgenel = New System.Windows.Forms.ProgressBar
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.durum = New System.Windows.Forms.ProgressBar
        Me.lbladim = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.EntDepoDataSet = New PRIRERO.EntDepoDataSet
        Me.TBLDEPOHARBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLDEPOHARTableAdapter = New TORRELOR.EntDepoDataSetTableAdapters.TBLDEPOHARTableAdapter
        Me.TBLDEPOHARDETBAGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLDEPOHARDETBAGTableAdapter = New TORRELOR.EntDepoDataSetTableAdapters.TBLDEPOHARDETBAGTableAdapter
        Me.TBLSTOKKARTLARIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLSTOKKARTLARITableAdapter = New PRIRERO.EntDepoDataSetTableAdapters.TBLSTOKKARTLARITableAdapter
        Me.TBLCARIKARTLARBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLCARIKARTLARTableAdapter = New PRIRERO.EntDepoDataSetTableAdapters.TBLCARIKARTLARTableAdapter
        Me.TBLDEPOLARBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLDEPOLARTableAdapter = New PRIRERO.EntDepoDataSetTableAdapters.TBLDEPOLARTableAdapter
        Me.TBLHAREKETLERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLHAREKETLERTableAdapter = New PRIRERO.EntDepoDataSetTableAdapters.TBLHAREKETLERTableAdapter
        Me.TBLFISLERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLFISLERTableAdapter = New PRIRERO.EntDepoDataSetTableAdapters.TBLFISLERTableAdapter
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EntDepoDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLDEPOHARBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLDEPOHARDETBAGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLSTOKKARTLARIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLCARIKARTLARBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLDEPOLARBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLHAREKETLERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLFISLERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(144, 444)
        Me.Panel1.TabIndex = 4
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.go
        Me.PictureBox2.Location = New System.Drawing.Point(11, 203)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(23, 24)
        Me.PictureBox2.TabIndex = 12
        Me.PictureBox2.TabStop = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.SteelBlue
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gold
        Me.Label3.Location = New System.Drawing.Point(37, 197)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 36)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Veriler Aktarılıyor"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Image = My.Resources.Resources.sep900_icon_bluetooth_pda
        Me.PictureBox1.Location = New System.Drawing.Point(17, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(106, 108)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.btngeri)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(144, 406)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(480, 38)
        Me.Panel2.TabIndex = 5
        '
        'btngeri
        '
        Me.btngeri.BackColor = System.Drawing.Color.White
        Me.btngeri.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btngeri.Location = New System.Drawing.Point(367, 5)
        Me.btngeri.Name = "btngeri"
        Me.btngeri.Size = New System.Drawing.Size(100, 25)
        Me.btngeri.TabIndex = 1
        Me.btngeri.Text = "İptal"
        Me.btngeri.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.drgenel)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(152, 120)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(462, 61)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Genel İlerleme"
        '
        'drgenel
        '
        Me.drgenel.Location = New System.Drawing.Point(7, 25)
        Me.drgenel.Maximum = 5
        Me.drgenel.Name = "drgenel"
        Me.drgenel.Size = New System.Drawing.Size(441, 23)
        Me.drgenel.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.drgenel.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.durum)
        Me.GroupBox1.Controls.Add(Me.lbladim)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(152, 185)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(463, 89)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Aktarılan Tablo"
        '
        'durum
        '
        Me.durum.Location = New System.Drawing.Point(7, 42)
        Me.durum.Name = "durum"
        Me.durum.Size = New System.Drawing.Size(441, 25)
        Me.durum.TabIndex = 3
        '
        'lbladim
        '
        Me.lbladim.AutoSize = True
        Me.lbladim.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbladim.Location = New System.Drawing.Point(6, 23)
        Me.lbladim.Name = "lbladim"
        Me.lbladim.Size = New System.Drawing.Size(182, 16)
        Me.lbladim.TabIndex = 0
        Me.lbladim.Text = "Depo Hareketleri Aktarılıyor..."
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.PictureBox3)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(144, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(480, 100)
        Me.Panel3.TabIndex = 21
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.info
        Me.PictureBox3.Location = New System.Drawing.Point(12, 16)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(49, 48)
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(67, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(337, 34)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "El Terminaline gönderim işlemi yapılıyor.Bu adımda terminalin bağlı olduğundan ve" & _
            " Activesync çalıştığından(Yeşil) emin olunuz."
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
        'EntDepoDataSet
        '
        Me.EntDepoDataSet.DataSetName = "EntDepoDataSet"
        Me.EntDepoDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TBLDEPOHARBindingSource
        '
        Me.TBLDEPOHARBindingSource.DataMember = "TBLDEPOHAR"
        Me.TBLDEPOHARBindingSource.DataSource = Me.EntDepoDataSet
        '
        'TBLDEPOHARTableAdapter
        '
        Me.TBLDEPOHARTableAdapter.ClearBeforeFill = True
        '
        'TBLDEPOHARDETBAGBindingSource
        '
        Me.TBLDEPOHARDETBAGBindingSource.DataMember = "TBLDEPOHARDETBAG"
        Me.TBLDEPOHARDETBAGBindingSource.DataSource = Me.EntDepoDataSet
        '
        'TBLDEPOHARDETBAGTableAdapter
        '
        Me.TBLDEPOHARDETBAGTableAdapter.ClearBeforeFill = True
        '
        'TBLSTOKKARTLARIBindingSource
        '
        Me.TBLSTOKKARTLARIBindingSource.DataMember = "TBLSTOKKARTLARI"
        Me.TBLSTOKKARTLARIBindingSource.DataSource = Me.EntDepoDataSet
        '
        'TBLSTOKKARTLARITableAdapter
        '
        Me.TBLSTOKKARTLARITableAdapter.ClearBeforeFill = True
        '
        'TBLCARIKARTLARBindingSource
        '
        Me.TBLCARIKARTLARBindingSource.DataMember = "TBLCARIKARTLAR"
        Me.TBLCARIKARTLARBindingSource.DataSource = Me.EntDepoDataSet
        '
        'TBLCARIKARTLARTableAdapter
        '
        Me.TBLCARIKARTLARTableAdapter.ClearBeforeFill = True
        '
        'TBLDEPOLARBindingSource
        '
        Me.TBLDEPOLARBindingSource.DataMember = "TBLDEPOLAR"
        Me.TBLDEPOLARBindingSource.DataSource = Me.EntDepoDataSet
        '
        'TBLDEPOLARTableAdapter
        '
        Me.TBLDEPOLARTableAdapter.ClearBeforeFill = True
        '
        'TBLHAREKETLERBindingSource
        '
        Me.TBLHAREKETLERBindingSource.DataMember = "TBLHAREKETLER"
        Me.TBLHAREKETLERBindingSource.DataSource = Me.EntDepoDataSet
        '
        'TBLHAREKETLERTableAdapter
        '
        Me.TBLHAREKETLERTableAdapter.ClearBeforeFill = True
        '
        'TBLFISLERBindingSource
        '
        Me.TBLFISLERBindingSource.DataMember = "TBLFISLER"
        Me.TBLFISLERBindingSource.DataSource = Me.EntDepoDataSet
        '
        'TBLFISLERTableAdapter
        '
        Me.TBLFISLERTableAdapter.ClearBeforeFill = True
        '
        'Step1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 444)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Step1"
        Me.Text = "Entegre Araç Yükleme Sistemi v.1.0"
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EntDepoDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLDEPOHARBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLDEPOHARDETBAGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLSTOKKARTLARIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLCARIKARTLARBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLDEPOLARBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLHAREKETLERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLFISLERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btngeri As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents drgenel As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents durum As System.Windows.Forms.ProgressBar
    Friend WithEvents lbladim As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents EntDepoDataSet As PRIRERO.EntDepoDataSet
    Friend WithEvents TBLDEPOHARBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLDEPOHARTableAdapter As TORRELOR.EntDepoDataSetTableAdapters.TBLDEPOHARTableAdapter
    Friend WithEvents TBLDEPOHARDETBAGBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLDEPOHARDETBAGTableAdapter As TORRELOR.EntDepoDataSetTableAdapters.TBLDEPOHARDETBAGTableAdapter
    Friend WithEvents TBLSTOKKARTLARIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLSTOKKARTLARITableAdapter As PRIRERO.EntDepoDataSetTableAdapters.TBLSTOKKARTLARITableAdapter
    Friend WithEvents TBLCARIKARTLARBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLCARIKARTLARTableAdapter As PRIRERO.EntDepoDataSetTableAdapters.TBLCARIKARTLARTableAdapter
    Friend WithEvents TBLDEPOLARBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLDEPOLARTableAdapter As PRIRERO.EntDepoDataSetTableAdapters.TBLDEPOLARTableAdapter
    Friend WithEvents TBLHAREKETLERBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLHAREKETLERTableAdapter As PRIRERO.EntDepoDataSetTableAdapters.TBLHAREKETLERTableAdapter
    Friend WithEvents TBLFISLERBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLFISLERTableAdapter As PRIRERO.EntDepoDataSetTableAdapters.TBLFISLERTableAdapter
End Class
