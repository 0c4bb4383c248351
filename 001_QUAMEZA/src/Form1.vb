' Declares the controls, data components and private state of a Windows Forms window. The layout
' is built from a tab control with tab pages, split containers and DataGridView grids, plus two
' progress bars, a date picker and two check boxes. Most tables pair a BindingSource with a typed
' table adapter. The adapters come from both QUAMEZA.PocketDataSetTableAdapters and
' ALVAVEX.PocketDataSetTableAdapters, while both dataset fields use the ALVAVEX.PocketDataSet
' type. Every control field is WithEvents, so methods of the class can handle its events with
' Handles clauses. The private fields at the end are instance state that any method of the class
' can read and change.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Reassigning any WithEvents field to a new object detaches its Handles-bound handlers from
    ''' the old object and attaches them to the new one, so swapping a control keeps its event
    ''' wiring.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Declaring a TabPage field does not put that page on this control; which pages it shows, and
    ''' their order, comes from its TabPages collection at run time.
    ''' </summary>
    Friend WithEvents tabaktarim As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A SplitContainer has its own two SplitterPanel children, reached as SplitContainer1.Panel1
    ''' and Panel2; these are not the form's Panel1 and Panel2 fields.
    ''' </summary>
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A DataGridView shows table rows only once its DataSource is set, for example to one of the
    ''' BindingSource fields, and it then follows that source's current row.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' PocketDataSet and the PocketDataDataSet field further down are two instances of the one typed
    ''' dataset class ALVAVEX.PocketDataSet. An adapter fills the table it is given, in either instance.
    ''' </summary>
    Friend WithEvents PocketDataSet As ALVAVEX.PocketDataSet
    ''' <summary>
    ''' A BindingSource sits between a grid and a dataset table. Setting its Filter or Sort changes
    ''' which rows the bound grid shows, and in what order, without changing the rows held in the
    ''' table.
    ''' </summary>
    Friend WithEvents TBLSTOKHARDETBAGBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Typed table adapters have a ClearBeforeFill property; when it is True, Fill empties the
    ''' target table first, so repeated fills replace the rows instead of adding to them.
    ''' </summary>
    Friend WithEvents TBLSTOKHARDETBAGTableAdapter As QUAMEZA.PocketDataSetTableAdapters.TBLSTOKHARDETBAGTableAdapter
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TBLCARIKARTLARBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLCARIKARTLARTableAdapter As QUAMEZA.PocketDataSetTableAdapters.TBLCARIKARTLARTableAdapter
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents TBLCARIISLEMLERBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLCARIISLEMLERTableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLCARIISLEMLERTableAdapter
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView5 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Each BindingSource keeps its own Position, Filter and Sort. Two grids bound to two such
    ''' sources can therefore show different current rows or orders, even if both sources read one
    ''' table.
    ''' </summary>
    Friend WithEvents TBLSTOKHARDETBAGBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridView6 As System.Windows.Forms.DataGridView
    Friend WithEvents TBLSTOKHARBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView7 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView8 As System.Windows.Forms.DataGridView
    Friend WithEvents TBLBORDROBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLBORDROTableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLBORDROTableAdapter
    ''' <summary>
    ''' A DataGridViewTextBoxColumn's DataPropertyName, not its field name, decides which data
    ''' column it shows, so renaming a field leaves the binding unchanged.
    ''' </summary>
    Friend WithEvents NoidDataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BordroNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TarihDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CariKoduDataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CariAdiDataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EvrakTuruDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TutarDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IslemNoDataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PocketIslemNoDataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TBLCEKSENETBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLCEKSENETTableAdapter As QUAMEZA.PocketDataSetTableAdapters.TBLCEKSENETTableAdapter
    Friend WithEvents NoidDataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BordroNoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EvrakNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PortfoyNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EvrakTuruDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EvrakDurumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TarihDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CariKoduDataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CariAdiDataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VadeTarihiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TutarDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CiroDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BorcluDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OdemeYeriDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VergiDairesiDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VergiNoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HesapNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BankaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SubeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DurumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ParcaliDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VergiDairesiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VergiNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Aciklama1DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Aciklama2DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Aciklama3DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Iskonto1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Iskonto2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Iskonto3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VadeGunDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GunAyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A text box column displays whatever the bound value formats to, so numeric columns show
    ''' unformatted values unless the column's DefaultCellStyle.Format is set.
    ''' </summary>
    Friend WithEvents BorcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AlacakDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BakiyeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TBLSABITLERBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLSABITLERTableAdapter As QUAMEZA.PocketDataSetTableAdapters.TBLSABITLERTableAdapter
    Friend WithEvents TBLKASABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLKASATableAdapter As QUAMEZA.PocketDataSetTableAdapters.TBLKASATableAdapter
    Friend WithEvents TBLKASAHAREKETLERIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLKASAHAREKETLERITableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLKASAHAREKETLERITableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ProgressBar's Value must stay between Minimum and Maximum, or setting it throws
    ''' ArgumentOutOfRangeException. With Minimum 0 and Maximum 100, setting Value to 101 throws.
    ''' </summary>
    Friend WithEvents pbaktif As System.Windows.Forms.ProgressBar
    Friend WithEvents pbgenel As System.Windows.Forms.ProgressBar
    Friend WithEvents TBLYETKILERBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLYETKILERTableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLYETKILERTableAdapter
    ''' <summary>
    ''' DateTimePicker.Value carries a time of day as well as a date, so comparing it with date-only
    ''' values needs its Date property. Setting Value outside MinDate and MaxDate throws.
    ''' </summary>
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TBLSTOKKARTLARIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLSTOKKARTLARITableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLSTOKKARTLARITableAdapter
    Friend WithEvents tabdepovirman As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView11 As System.Windows.Forms.DataGridView
    Friend WithEvents TBLDEPOHARDETBAGBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLDEPOHARDETBAGTableAdapter As QUAMEZA.PocketDataSetTableAdapters.TBLDEPOHARDETBAGTableAdapter
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents TarihDataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FisNoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CikisDepoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GirisDepoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PocketIslemNoDataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView12 As System.Windows.Forms.DataGridView
    Friend WithEvents FisNoDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StokKoduDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StokAdiDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MiktarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FaturaMiktariDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BirimDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DepoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PocketIslemNoDataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TBLSTOKHARBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Checked returns True for both the Checked and the Indeterminate state, so code that must
    ''' tell these apart reads CheckState instead.
    ''' </summary>
    Friend WithEvents chkgps As System.Windows.Forms.CheckBox
    Friend WithEvents TBLCARICLUBKARTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLCARICLUBKARTTableAdapter As QUAMEZA.PocketDataSetTableAdapters.TBLCARICLUBKARTTableAdapter
    Friend WithEvents chksil As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' This adapter is in QUAMEZA.PocketDataSetTableAdapters; it fills and updates the TBLSTOKHAR table
    ''' of the PocketDataSet instance that the form passes to it.
    ''' </summary>
    Friend WithEvents TBLSTOKHARTableAdapter As QUAMEZA.PocketDataSetTableAdapters.TBLSTOKHARTableAdapter
    ''' <summary>
    ''' The two dataset instances keep separate rows and RowState values. Edits, AcceptChanges or
    ''' RejectChanges on one instance's tables leave the other instance's tables as they were.
    ''' </summary>
    Friend WithEvents PocketDataDataSet As ALVAVEX.PocketDataSet
    Friend WithEvents TBLCARIBARKODLARIBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' This adapter comes from ALVAVEX.PocketDataSetTableAdapters and fills the TBLCARIBARKODLARI
    ''' table of the PocketDataDataSet instance. A DataRow belongs to exactly one table, so adding a
    ''' row from one dataset instance to a table of the other with Rows.Add throws ArgumentException.
    ''' Copying a row across needs ImportRow or new values.
    ''' </summary>
    Friend WithEvents TBLCARIBARKODLARITableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLCARIBARKODLARITableAdapter

    'Değişken Tanımlamaları
    Private sunucu, sirket As String
    ''' <summary>
    ''' Strings declared here are Nothing until a method assigns them, so calling a member such as
    ''' Trim or Length on them before that throws NullReferenceException.
    ''' </summary>
    Private KULADI As String
    ''' <summary>
    ''' Integer fields start at 0 and hold at most 2,147,483,647. With Visual Basic's default
    ''' overflow checking, adding 1 to that maximum throws OverflowException instead of wrapping.
    ''' </summary>
    Private MUSNO, ISLEMNO, TAHSILATISLEMNO As Integer
    ''' <summary>
    ''' BORDRONO and PORTFOYNO are class-wide fields, so a value set by one method is still there
    ''' when another method reads it, until it is reassigned.
    ''' </summary>
    Private BORDRONO, PORTFOYNO As Integer
    Private KULNO, DEPOCIKISISLEMNO, DEPOGIRISISLEMNO As Integer
    ''' <summary>
    ''' VardiyaNo is a String, unlike the Integer fields around it. Arithmetic on it goes through
    ''' Visual Basic conversion and throws InvalidCastException when its text is not numeric.
    ''' </summary>
    Private VardiyaNo As String
    ''' <summary>
    ''' Double is binary floating point, so sums and products with this value can carry small
    ''' rounding errors; for example, 0.1 + 0.2 gives 0.30000000000000004.
    ''' </summary>
    Private DovizKuru As Double
    Private MUSKOD, HataIslem As String
    ''' <summary>
    ''' These three strings, like the others above, hold no value until a method of the class
    ''' assigns them.
    ''' </summary>
    Private DepartmanAdi, DepartmanDuzeyi, DepartmanKodu As String

End Class
