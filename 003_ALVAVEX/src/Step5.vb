' Declares the Step5 form's controls, data components and working fields. The constructor calls
' InitializeComponent, which creates and lays out these controls. The form holds a typed
' PocketDataSet with many table adapter and binding source pairs, one pair per table. It also has
' progress bars, navigation and save buttons, and a SaveFileDialog. The plain fields at the end
' hold per-form state as strings and integers.
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Step5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before anything else, because every WithEvents field below
    ''' stays Nothing until it assigns them. Touching a control earlier would throw a
    ''' NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form still releases its window handle and child
        ' controls, even if disposing the component container throws.
        Try
            ' Components are released only on an explicit Dispose, where disposing is True. During
            ' finalization other managed objects may already be gone. The container stays Nothing
            ' when no component was ever added to it, hence the check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Always reached, so the base Form's cleanup runs whatever happened in the Try block.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with a Handles clause bind to these controls. If a field is
    ''' reassigned, those handlers move to the new instance and leave the old one.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents drgenel As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents durum As System.Windows.Forms.ProgressBar
    Friend WithEvents lblbilgi As System.Windows.Forms.Label
    Friend WithEvents lbladim As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btngeri As System.Windows.Forms.Button
    Friend WithEvents btnileri As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' The typed dataset is the in-memory store shared by every table adapter and binding source
    ''' declared after it.
    ''' </summary>
    Friend WithEvents PocketDataSet As ALVAVEX.PocketDataSet
    ''' <summary>
    ''' Each binding source/table adapter pair serves one table of the dataset. The adapter moves
    ''' rows between the database and that table, and the binding source exposes the table's rows to
    ''' bound controls and tracks a current position.
    ''' </summary>
    Friend WithEvents TBLCARIKARTLARBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLCARIKARTLARTableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLCARIKARTLARTableAdapter
    ''' <summary>
    ''' TableAdapterManager can save changes across several adapters in one call, ordering inserts,
    ''' updates and deletes so related tables stay consistent.
    ''' </summary>
    Friend WithEvents TableAdapterManager As ALVAVEX.PocketDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TBLCARIISLEMLERTableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLCARIISLEMLERTableAdapter
    Friend WithEvents TBLCARIISLEMLERBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLSONSATISFIYATTableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLSONSATISFIYATTableAdapter
    Friend WithEvents TBLSONSATISFIYATBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLSTOKKARTLARITableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLSTOKKARTLARITableAdapter
    Friend WithEvents TBLSTOKKARTLARIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLSTOKHARTableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLSTOKHARTableAdapter
    Friend WithEvents TBLSTOKHARBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLFIYATGRUPTableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLFIYATGRUPTableAdapter
    Friend WithEvents TBLFIYATGRUPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLGRUPTableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLGRUPTableAdapter
    Friend WithEvents TBLGRUPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLSABITLERTableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLSABITLERTableAdapter
    Friend WithEvents TBLSABITLERBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLYETKILERBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLYETKILERTableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLYETKILERTableAdapter
    Friend WithEvents TBLKASABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLKASATableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLKASATableAdapter
    Friend WithEvents TBLCEKSENETBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLCEKSENETTableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLCEKSENETTableAdapter
    Friend WithEvents TBLYAZICIALTTASARIMBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLYAZICIALTTASARIMTableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLYAZICIALTTASARIMTableAdapter
    Friend WithEvents TBLYAZICIDETAYTASARIMBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLYAZICIDETAYTASARIMTableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLYAZICIDETAYTASARIMTableAdapter
    Friend WithEvents TBLYAZICIUSTTASARIMBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLYAZICIUSTTASARIMTableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLYAZICIUSTTASARIMTableAdapter
    Friend WithEvents TBLGELIRGIDERTANIMBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLGELIRGIDERTANIMTableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLGELIRGIDERTANIMTableAdapter
    Friend WithEvents TBLKAMPANYABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLKAMPANYATableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLKAMPANYATableAdapter
    Friend WithEvents btnkaydet As System.Windows.Forms.Button
    ''' <summary>
    ''' The save dialog returns the chosen path only when the user confirms. A cancelled dialog
    ''' leaves its FileName unchanged.
    ''' </summary>
    Friend WithEvents dosyakaydet As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TBLKULLANICILARBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLKULLANICILARTableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLKULLANICILARTableAdapter
    Friend WithEvents TBLCARICLUBKARTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLCARICLUBKARTTableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLCARICLUBKARTTableAdapter
    Friend WithEvents TBLISTASYONLARBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLISTASYONLARTableAdapter As ALVAVEX.PocketDataSetTableAdapters.TBLISTASYONLARTableAdapter

    ''' <summary>
    ''' Fields declared with Dim at class level are Private to this form. Strings start as Nothing
    ''' and Integers start at 0 until code assigns them.
    ''' </summary>
    Dim sorgu, carikodu, secilirutadi As String
    Dim deger, carino, anaislemno As Integer

    ''' <summary>
    ''' These strings also start as Nothing, so string members called on them before assignment
    ''' would throw.
    ''' </summary>
    Dim rutcarikodu, rutcariadi, rutadres1, rutadres2, rutil, rutilce, ruttel1, ruttel2, rutaciklama As String
    Dim aktarilacakrutadi As String
    Dim rutsirasi, rutadresno As Integer
    Dim dosyaadi As String

    ''' <summary>
    ''' This field starts as an empty string rather than Nothing, so it can be appended to or
    ''' measured right away without a null check.
    ''' </summary>
    Dim RutCariKodlari As String = ""

    ''' <summary>
    ''' These three strings start as Nothing, just like the fields above.
    ''' </summary>
    Dim DepartmanAdi, DepartmanKodu, DepartmanDuzeyi As String
End Class
