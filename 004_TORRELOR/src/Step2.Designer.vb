<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Step2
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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkuretici = New System.Windows.Forms.CheckBox
        Me.chkgrup = New System.Windows.Forms.CheckBox
        Me.cmburetici = New System.Windows.Forms.ComboBox
        Me.cmbgrup = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkok2 = New System.Windows.Forms.CheckBox
        Me.chkok1 = New System.Windows.Forms.CheckBox
        Me.cmbstok2 = New System.Windows.Forms.ComboBox
        Me.cmbstok1 = New System.Windows.Forms.ComboBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btngeri = New System.Windows.Forms.Button
        Me.btnileri = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtsunucu = New System.Windows.Forms.TextBox
        Me.txtsirket = New System.Windows.Forms.TextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.chkdepolar = New System.Windows.Forms.CheckedListBox
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkuretici)
        Me.GroupBox2.Controls.Add(Me.chkgrup)
        Me.GroupBox2.Controls.Add(Me.cmburetici)
        Me.GroupBox2.Controls.Add(Me.cmbgrup)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(158, 106)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(455, 78)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Filitre Seçimi"
        '
        'chkuretici
        '
        Me.chkuretici.AutoSize = True
        Me.chkuretici.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkuretici.Location = New System.Drawing.Point(224, 18)
        Me.chkuretici.Name = "chkuretici"
        Me.chkuretici.Size = New System.Drawing.Size(102, 20)
        Me.chkuretici.TabIndex = 17
        Me.chkuretici.Text = "Üretici Firma"
        Me.chkuretici.UseVisualStyleBackColor = True
        '
        'chkgrup
        '
        Me.chkgrup.AutoSize = True
        Me.chkgrup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkgrup.Location = New System.Drawing.Point(24, 18)
        Me.chkgrup.Name = "chkgrup"
        Me.chkgrup.Size = New System.Drawing.Size(93, 20)
        Me.chkgrup.TabIndex = 16
        Me.chkgrup.Text = "Stok Grubu"
        Me.chkgrup.UseVisualStyleBackColor = True
        '
        'cmburetici
        '
        Me.cmburetici.Enabled = False
        Me.cmburetici.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmburetici.FormattingEnabled = True
        Me.cmburetici.Location = New System.Drawing.Point(224, 38)
        Me.cmburetici.Name = "cmburetici"
        Me.cmburetici.Size = New System.Drawing.Size(168, 23)
        Me.cmburetici.TabIndex = 13
        '
        'cmbgrup
        '
        Me.cmbgrup.Enabled = False
        Me.cmbgrup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmbgrup.FormattingEnabled = True
        Me.cmbgrup.Location = New System.Drawing.Point(24, 38)
        Me.cmbgrup.Name = "cmbgrup"
        Me.cmbgrup.Size = New System.Drawing.Size(153, 23)
        Me.cmbgrup.TabIndex = 12
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkok2)
        Me.GroupBox1.Controls.Add(Me.chkok1)
        Me.GroupBox1.Controls.Add(Me.cmbstok2)
        Me.GroupBox1.Controls.Add(Me.cmbstok1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(158, 190)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(456, 80)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Özel Kod Seçimi"
        '
        'chkok2
        '
        Me.chkok2.AutoSize = True
        Me.chkok2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkok2.Location = New System.Drawing.Point(223, 25)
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
        'cmbstok2
        '
        Me.cmbstok2.Enabled = False
        Me.cmbstok2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmbstok2.FormattingEnabled = True
        Me.cmbstok2.Location = New System.Drawing.Point(223, 45)
        Me.cmbstok2.Name = "cmbstok2"
        Me.cmbstok2.Size = New System.Drawing.Size(168, 23)
        Me.cmbstok2.TabIndex = 13
        '
        'cmbstok1
        '
        Me.cmbstok1.Enabled = False
        Me.cmbstok1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmbstok1.FormattingEnabled = True
        Me.cmbstok1.Location = New System.Drawing.Point(24, 45)
        Me.cmbstok1.Name = "cmbstok1"
        Me.cmbstok1.Size = New System.Drawing.Size(152, 23)
        Me.cmbstok1.TabIndex = 12
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.btngeri)
        Me.Panel2.Controls.Add(Me.btnileri)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(144, 406)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(480, 38)
        Me.Panel2.TabIndex = 13
        '
        'btngeri
        '
        Me.btngeri.BackColor = System.Drawing.Color.White
        Me.btngeri.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btngeri.Location = New System.Drawing.Point(252, 3)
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
        Me.btnileri.Location = New System.Drawing.Point(367, 3)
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
        Me.Panel3.Size = New System.Drawing.Size(480, 100)
        Me.Panel3.TabIndex = 12
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.info
        Me.PictureBox1.Location = New System.Drawing.Point(12, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(49, 48)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(67, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(337, 41)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "El Terminali üzerine gönderilecek olan stok kartlarınızı seçiniz. Stokta bulunmay" & _
            "an ürünlerin terminale gönderilip gönderilmeyeceğini bu adımda seçebilirsiniz."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(67, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(178, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Stok Kartları Aktarımı"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(144, 444)
        Me.Panel1.TabIndex = 11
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
        Me.Panel4.TabIndex = 14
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
        Me.txtsunucu.Text = "server01.example"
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
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.go
        Me.PictureBox2.Location = New System.Drawing.Point(17, 179)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(23, 24)
        Me.PictureBox2.TabIndex = 13
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Image = My.Resources.Resources.sep900_icon_bluetooth_pda
        Me.PictureBox3.Location = New System.Drawing.Point(17, 24)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(106, 108)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 11
        Me.PictureBox3.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gold
        Me.Label4.Location = New System.Drawing.Point(42, 183)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 16)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Stok Kartları"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkdepolar)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(158, 277)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(455, 127)
        Me.GroupBox3.TabIndex = 17
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Sayım Yapılacak Depolar"
        '
        'chkdepolar
        '
        Me.chkdepolar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkdepolar.FormattingEnabled = True
        Me.chkdepolar.Location = New System.Drawing.Point(3, 18)
        Me.chkdepolar.Name = "chkdepolar"
        Me.chkdepolar.Size = New System.Drawing.Size(449, 106)
        Me.chkdepolar.TabIndex = 15
        '
        'Step2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 444)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Step2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "E.V.A.S. (EntegreSQL Veri Aktarım Sistemi) v2.0"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkuretici As System.Windows.Forms.CheckBox
    Friend WithEvents chkgrup As System.Windows.Forms.CheckBox
    Friend WithEvents cmburetici As System.Windows.Forms.ComboBox
    Friend WithEvents cmbgrup As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkok2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkok1 As System.Windows.Forms.CheckBox
    Friend WithEvents cmbstok2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbstok1 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btngeri As System.Windows.Forms.Button
    Friend WithEvents btnileri As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtsunucu As System.Windows.Forms.TextBox
    Friend WithEvents txtsirket As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkdepolar As System.Windows.Forms.CheckedListBox
End Class
