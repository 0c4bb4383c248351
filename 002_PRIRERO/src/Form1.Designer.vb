<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form dökümü temizleyen geçersiz kılınmış Dispose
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

    'Windows Form Tasarımcısı için gerekli
    Private components As System.ComponentModel.IContainer

    'NOT: Aşağıdaki yordam Windows Form Tasarımcısı için gereklidir.
    'Windows Form Tasarımcısı kullanılarak değiştirilebilir.  
    'Kod düzenleyicisini kullanarak değiştirmeyin.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.EntDepoDataSet = New EntDepoDataSet
        Me.TBLHAREKETLERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLHAREKETLERTableAdapter = New EntDepoDataSetTableAdapters.TBLHAREKETLERTableAdapter
        Me.TBLFISLERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLFISLERTableAdapter = New EntDepoDataSetTableAdapters.TBLFISLERTableAdapter
        Me.Label1 = New System.Windows.Forms.Label
        Me.durum = New System.Windows.Forms.ProgressBar
        Me.Anadurum = New System.Windows.Forms.ProgressBar
        Me.TBLSTOKKARTLARIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLSTOKKARTLARITableAdapter = New EntDepoDataSetTableAdapters.TBLSTOKKARTLARITableAdapter
        Me.TBLDEPOLARBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLDEPOLARTableAdapter = New EntDepoDataSetTableAdapters.TBLDEPOLARTableAdapter
        CType(Me.EntDepoDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLHAREKETLERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLFISLERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLSTOKKARTLARIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLDEPOLARBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EntDepoDataSet
        '
        Me.EntDepoDataSet.DataSetName = "EntDepoDataSet"
        Me.EntDepoDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(12, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(417, 17)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Aktarım Yapılıyor..."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'durum
        '
        Me.durum.Location = New System.Drawing.Point(12, 60)
        Me.durum.Maximum = 4
        Me.durum.Name = "durum"
        Me.durum.Size = New System.Drawing.Size(417, 26)
        Me.durum.Step = 0
        Me.durum.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.durum.TabIndex = 6
        '
        'Anadurum
        '
        Me.Anadurum.Location = New System.Drawing.Point(12, 29)
        Me.Anadurum.Maximum = 4
        Me.Anadurum.Name = "Anadurum"
        Me.Anadurum.Size = New System.Drawing.Size(417, 26)
        Me.Anadurum.Step = 0
        Me.Anadurum.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Anadurum.TabIndex = 8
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
        'TBLDEPOLARBindingSource
        '
        Me.TBLDEPOLARBindingSource.DataMember = "TBLDEPOLAR"
        Me.TBLDEPOLARBindingSource.DataSource = Me.EntDepoDataSet
        '
        'TBLDEPOLARTableAdapter
        '
        Me.TBLDEPOLARTableAdapter.ClearBeforeFill = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(441, 95)
        Me.ControlBox = False
        Me.Controls.Add(Me.Anadurum)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.durum)
        Me.Name = "Form1"
        Me.Text = "Aktarım Yapılıyor"
        CType(Me.EntDepoDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLHAREKETLERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLFISLERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLSTOKKARTLARIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLDEPOLARBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EntDepoDataSet As PRIRERO.EntDepoDataSet
    Friend WithEvents TBLHAREKETLERBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLHAREKETLERTableAdapter As PRIRERO.EntDepoDataSetTableAdapters.TBLHAREKETLERTableAdapter
    Friend WithEvents TBLFISLERBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLFISLERTableAdapter As PRIRERO.EntDepoDataSetTableAdapters.TBLFISLERTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents durum As System.Windows.Forms.ProgressBar
    Friend WithEvents Anadurum As System.Windows.Forms.ProgressBar
    Friend WithEvents TBLSTOKKARTLARIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLSTOKKARTLARITableAdapter As PRIRERO.EntDepoDataSetTableAdapters.TBLSTOKKARTLARITableAdapter
    Friend WithEvents TBLDEPOLARBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLDEPOLARTableAdapter As PRIRERO.EntDepoDataSetTableAdapters.TBLDEPOLARTableAdapter

End Class
