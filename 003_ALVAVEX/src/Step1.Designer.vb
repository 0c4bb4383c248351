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
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.btngeri = New System.Windows.Forms.Button
        Me.btnileri = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtsunucu = New System.Windows.Forms.TextBox
        Me.txtsirket = New System.Windows.Forms.TextBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.dtcarihareket = New System.Windows.Forms.DateTimePicker
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkkilitli = New System.Windows.Forms.CheckBox
        Me.chkilce = New System.Windows.Forms.CheckBox
        Me.chkil = New System.Windows.Forms.CheckBox
        Me.chkcaritipi = New System.Windows.Forms.CheckBox
        Me.cmbkilitli = New System.Windows.Forms.ComboBox
        Me.cmbilce = New System.Windows.Forms.ComboBox
        Me.cmbil = New System.Windows.Forms.ComboBox
        Me.cmbcaritipi = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkok4 = New System.Windows.Forms.CheckBox
        Me.chkok3 = New System.Windows.Forms.CheckBox
        Me.chkok2 = New System.Windows.Forms.CheckBox
        Me.chkok1 = New System.Windows.Forms.CheckBox
        Me.cmbok4 = New System.Windows.Forms.ComboBox
        Me.cmbok3 = New System.Windows.Forms.ComboBox
        Me.cmbok2 = New System.Windows.Forms.ComboBox
        Me.cmbok1 = New System.Windows.Forms.ComboBox
        Me.chkcariplasiyer = New System.Windows.Forms.CheckBox
        Me.dosyaac = New System.Windows.Forms.OpenFileDialog
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.Panel3.Size = New System.Drawing.Size(480, 100)
        Me.Panel3.TabIndex = 5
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
        Me.Label2.Size = New System.Drawing.Size(337, 34)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "El Terminali üzerine gönderilecek olan cari kartların seçimi ve gönderilecek cari" & _
            " hareketlerin başlangıç tarihini seçiniz."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(67, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(169, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Cari Kartlar Aktarımı"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.btngeri)
        Me.Panel2.Controls.Add(Me.btnileri)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(144, 406)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(480, 38)
        Me.Panel2.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(13, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 25)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Şablon Aç"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btngeri
        '
        Me.btngeri.BackColor = System.Drawing.Color.White
        Me.btngeri.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btngeri.Location = New System.Drawing.Point(253, 5)
        Me.btngeri.Name = "btngeri"
        Me.btngeri.Size = New System.Drawing.Size(100, 25)
        Me.btngeri.TabIndex = 1
        Me.btngeri.Text = "Kapat"
        Me.btngeri.UseVisualStyleBackColor = False
        '
        'btnileri
        '
        Me.btnileri.BackColor = System.Drawing.Color.White
        Me.btnileri.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnileri.Location = New System.Drawing.Point(368, 5)
        Me.btnileri.Name = "btnileri"
        Me.btnileri.Size = New System.Drawing.Size(100, 25)
        Me.btnileri.TabIndex = 0
        Me.btnileri.Text = "İleri >>"
        Me.btnileri.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel4)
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
        Me.Panel1.TabIndex = 3
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.SlateGray
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.txtsunucu)
        Me.Panel4.Controls.Add(Me.txtsirket)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 360)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(142, 82)
        Me.Panel4.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(3, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(128, 16)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Sunucu Bilgileri"
        '
        'txtsunucu
        '
        Me.txtsunucu.Location = New System.Drawing.Point(6, 27)
        Me.txtsunucu.Name = "txtsunucu"
        Me.txtsunucu.ReadOnly = True
        Me.txtsunucu.Size = New System.Drawing.Size(121, 20)
        Me.txtsunucu.TabIndex = 6
        Me.txtsunucu.Text = "sqlserver.example"
        '
        'txtsirket
        '
        Me.txtsirket.Location = New System.Drawing.Point(6, 53)
        Me.txtsirket.Name = "txtsirket"
        Me.txtsirket.ReadOnly = True
        Me.txtsirket.Size = New System.Drawing.Size(121, 20)
        Me.txtsirket.TabIndex = 7
        Me.txtsirket.Text = "ADISYON"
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
        Me.PictureBox2.Location = New System.Drawing.Point(16, 150)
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
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(42, 275)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 16)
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
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gold
        Me.Label3.Location = New System.Drawing.Point(42, 154)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Cari Kartlar"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.dtcarihareket)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(158, 330)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(455, 67)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Cari Hareketler"
        '
        'dtcarihareket
        '
        Me.dtcarihareket.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtcarihareket.Location = New System.Drawing.Point(204, 28)
        Me.dtcarihareket.Name = "dtcarihareket"
        Me.dtcarihareket.Size = New System.Drawing.Size(200, 22)
        Me.dtcarihareket.TabIndex = 1
        Me.dtcarihareket.Value = New Date(2009, 5, 13, 23, 59, 59, 0)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.Location = New System.Drawing.Point(20, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(155, 16)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Cari Hareket Devir Tarihi"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkkilitli)
        Me.GroupBox2.Controls.Add(Me.chkilce)
        Me.GroupBox2.Controls.Add(Me.chkil)
        Me.GroupBox2.Controls.Add(Me.chkcaritipi)
        Me.GroupBox2.Controls.Add(Me.cmbkilitli)
        Me.GroupBox2.Controls.Add(Me.cmbilce)
        Me.GroupBox2.Controls.Add(Me.cmbil)
        Me.GroupBox2.Controls.Add(Me.cmbcaritipi)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(157, 133)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(455, 90)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Filitre Seçimi"
        '
        'chkkilitli
        '
        Me.chkkilitli.AutoSize = True
        Me.chkkilitli.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkkilitli.Location = New System.Drawing.Point(316, 27)
        Me.chkkilitli.Name = "chkkilitli"
        Me.chkkilitli.Size = New System.Drawing.Size(53, 20)
        Me.chkkilitli.TabIndex = 19
        Me.chkkilitli.Text = "Kilitli"
        Me.chkkilitli.UseVisualStyleBackColor = True
        '
        'chkilce
        '
        Me.chkilce.AutoSize = True
        Me.chkilce.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkilce.Location = New System.Drawing.Point(219, 27)
        Me.chkilce.Name = "chkilce"
        Me.chkilce.Size = New System.Drawing.Size(48, 20)
        Me.chkilce.TabIndex = 18
        Me.chkilce.Text = "İlçe"
        Me.chkilce.UseVisualStyleBackColor = True
        '
        'chkil
        '
        Me.chkil.AutoSize = True
        Me.chkil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkil.Location = New System.Drawing.Point(121, 27)
        Me.chkil.Name = "chkil"
        Me.chkil.Size = New System.Drawing.Size(33, 20)
        Me.chkil.TabIndex = 17
        Me.chkil.Text = "İl"
        Me.chkil.UseVisualStyleBackColor = True
        '
        'chkcaritipi
        '
        Me.chkcaritipi.AutoSize = True
        Me.chkcaritipi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkcaritipi.Location = New System.Drawing.Point(24, 27)
        Me.chkcaritipi.Name = "chkcaritipi"
        Me.chkcaritipi.Size = New System.Drawing.Size(77, 20)
        Me.chkcaritipi.TabIndex = 16
        Me.chkcaritipi.Text = "Cari Tipi"
        Me.chkcaritipi.UseVisualStyleBackColor = True
        '
        'cmbkilitli
        '
        Me.cmbkilitli.Enabled = False
        Me.cmbkilitli.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmbkilitli.FormattingEnabled = True
        Me.cmbkilitli.Items.AddRange(New Object() {"Açık", "Kapalı"})
        Me.cmbkilitli.Location = New System.Drawing.Point(315, 51)
        Me.cmbkilitli.Name = "cmbkilitli"
        Me.cmbkilitli.Size = New System.Drawing.Size(90, 23)
        Me.cmbkilitli.TabIndex = 15
        '
        'cmbilce
        '
        Me.cmbilce.Enabled = False
        Me.cmbilce.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmbilce.FormattingEnabled = True
        Me.cmbilce.Location = New System.Drawing.Point(219, 51)
        Me.cmbilce.Name = "cmbilce"
        Me.cmbilce.Size = New System.Drawing.Size(90, 23)
        Me.cmbilce.TabIndex = 14
        '
        'cmbil
        '
        Me.cmbil.Enabled = False
        Me.cmbil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmbil.FormattingEnabled = True
        Me.cmbil.Location = New System.Drawing.Point(121, 51)
        Me.cmbil.Name = "cmbil"
        Me.cmbil.Size = New System.Drawing.Size(90, 23)
        Me.cmbil.TabIndex = 13
        '
        'cmbcaritipi
        '
        Me.cmbcaritipi.Enabled = False
        Me.cmbcaritipi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmbcaritipi.FormattingEnabled = True
        Me.cmbcaritipi.Location = New System.Drawing.Point(24, 51)
        Me.cmbcaritipi.Name = "cmbcaritipi"
        Me.cmbcaritipi.Size = New System.Drawing.Size(90, 23)
        Me.cmbcaritipi.TabIndex = 12
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkok4)
        Me.GroupBox1.Controls.Add(Me.chkok3)
        Me.GroupBox1.Controls.Add(Me.chkok2)
        Me.GroupBox1.Controls.Add(Me.chkok1)
        Me.GroupBox1.Controls.Add(Me.cmbok4)
        Me.GroupBox1.Controls.Add(Me.cmbok3)
        Me.GroupBox1.Controls.Add(Me.cmbok2)
        Me.GroupBox1.Controls.Add(Me.cmbok1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(158, 229)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(455, 90)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Özel Kod Seçimi"
        '
        'chkok4
        '
        Me.chkok4.AutoSize = True
        Me.chkok4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkok4.Location = New System.Drawing.Point(316, 25)
        Me.chkok4.Name = "chkok4"
        Me.chkok4.Size = New System.Drawing.Size(92, 20)
        Me.chkok4.TabIndex = 23
        Me.chkok4.Text = "Özel Kod-4"
        Me.chkok4.UseVisualStyleBackColor = True
        '
        'chkok3
        '
        Me.chkok3.AutoSize = True
        Me.chkok3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkok3.Location = New System.Drawing.Point(219, 25)
        Me.chkok3.Name = "chkok3"
        Me.chkok3.Size = New System.Drawing.Size(92, 20)
        Me.chkok3.TabIndex = 22
        Me.chkok3.Text = "Özel Kod-3"
        Me.chkok3.UseVisualStyleBackColor = True
        '
        'chkok2
        '
        Me.chkok2.AutoSize = True
        Me.chkok2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkok2.Location = New System.Drawing.Point(121, 25)
        Me.chkok2.Name = "chkok2"
        Me.chkok2.Size = New System.Drawing.Size(92, 20)
        Me.chkok2.TabIndex = 21
        Me.chkok2.Text = "Özel Kod-2"
        Me.chkok2.UseVisualStyleBackColor = True
        '
        'chkok1
        '
        Me.chkok1.AutoSize = True
        Me.chkok1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkok1.Location = New System.Drawing.Point(24, 25)
        Me.chkok1.Name = "chkok1"
        Me.chkok1.Size = New System.Drawing.Size(92, 20)
        Me.chkok1.TabIndex = 20
        Me.chkok1.Text = "Özel Kod-1"
        Me.chkok1.UseVisualStyleBackColor = True
        '
        'cmbok4
        '
        Me.cmbok4.Enabled = False
        Me.cmbok4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmbok4.FormattingEnabled = True
        Me.cmbok4.Location = New System.Drawing.Point(315, 51)
        Me.cmbok4.Name = "cmbok4"
        Me.cmbok4.Size = New System.Drawing.Size(90, 23)
        Me.cmbok4.TabIndex = 15
        '
        'cmbok3
        '
        Me.cmbok3.Enabled = False
        Me.cmbok3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmbok3.FormattingEnabled = True
        Me.cmbok3.Location = New System.Drawing.Point(219, 51)
        Me.cmbok3.Name = "cmbok3"
        Me.cmbok3.Size = New System.Drawing.Size(90, 23)
        Me.cmbok3.TabIndex = 14
        '
        'cmbok2
        '
        Me.cmbok2.Enabled = False
        Me.cmbok2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmbok2.FormattingEnabled = True
        Me.cmbok2.Location = New System.Drawing.Point(121, 51)
        Me.cmbok2.Name = "cmbok2"
        Me.cmbok2.Size = New System.Drawing.Size(90, 23)
        Me.cmbok2.TabIndex = 13
        '
        'cmbok1
        '
        Me.cmbok1.Enabled = False
        Me.cmbok1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmbok1.FormattingEnabled = True
        Me.cmbok1.Location = New System.Drawing.Point(24, 51)
        Me.cmbok1.Name = "cmbok1"
        Me.cmbok1.Size = New System.Drawing.Size(90, 23)
        Me.cmbok1.TabIndex = 12
        '
        'chkcariplasiyer
        '
        Me.chkcariplasiyer.AutoSize = True
        Me.chkcariplasiyer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkcariplasiyer.ForeColor = System.Drawing.Color.Maroon
        Me.chkcariplasiyer.Location = New System.Drawing.Point(158, 108)
        Me.chkcariplasiyer.Name = "chkcariplasiyer"
        Me.chkcariplasiyer.Size = New System.Drawing.Size(374, 19)
        Me.chkcariplasiyer.TabIndex = 12
        Me.chkcariplasiyer.Text = "Rut Dışına Sadece Satıcıya Ait Cari Kartlar Gönderilsin"
        Me.chkcariplasiyer.UseVisualStyleBackColor = True
        '
        'dosyaac
        '
        Me.dosyaac.DefaultExt = "ews"
        Me.dosyaac.FileName = "Dosya Aç"
        Me.dosyaac.Filter = "Şablon Dosyaları|*.ews"
        '
        'Step1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 444)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkcariplasiyer)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Step1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "E.V.A.S. (EntegreSQL Veri Aktarım Sistemi) v2.0"
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btngeri As System.Windows.Forms.Button
    Friend WithEvents btnileri As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtsunucu As System.Windows.Forms.TextBox
    Friend WithEvents txtsirket As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents dtcarihareket As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkkilitli As System.Windows.Forms.CheckBox
    Friend WithEvents chkilce As System.Windows.Forms.CheckBox
    Friend WithEvents chkil As System.Windows.Forms.CheckBox
    Friend WithEvents chkcaritipi As System.Windows.Forms.CheckBox
    Friend WithEvents cmbkilitli As System.Windows.Forms.ComboBox
    Friend WithEvents cmbilce As System.Windows.Forms.ComboBox
    Friend WithEvents cmbil As System.Windows.Forms.ComboBox
    Friend WithEvents cmbcaritipi As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkok4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkok3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkok2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkok1 As System.Windows.Forms.CheckBox
    Friend WithEvents cmbok4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbok3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbok2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbok1 As System.Windows.Forms.ComboBox
    Friend WithEvents chkcariplasiyer As System.Windows.Forms.CheckBox
    Friend WithEvents dosyaac As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
