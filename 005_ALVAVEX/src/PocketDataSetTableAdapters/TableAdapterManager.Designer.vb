Option Strict Off
Option Explicit On

Namespace PocketDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _tBLBORDROTableAdapter As TBLBORDROTableAdapter
        
        Private _tBLCARICLUBKARTTableAdapter As TBLCARICLUBKARTTableAdapter
        
        Private _tBLCARIISLEMLERTableAdapter As TBLCARIISLEMLERTableAdapter
        
        Private _tBLCARIKARTLARTableAdapter As TBLCARIKARTLARTableAdapter
        
        Private _tBLCEKSENETTableAdapter As TBLCEKSENETTableAdapter
        
        Private _tBLDEPOHARDETBAGTableAdapter As TBLDEPOHARDETBAGTableAdapter
        
        Private _tBLFIYATGRUPTableAdapter As TBLFIYATGRUPTableAdapter
        
        Private _tBLGELIRGIDERTableAdapter As TBLGELIRGIDERTableAdapter
        
        Private _tBLGELIRGIDERTANIMTableAdapter As TBLGELIRGIDERTANIMTableAdapter
        
        Private _tBLGRUPTableAdapter As TBLGRUPTableAdapter
        
        Private _tBLISTASYONLARTableAdapter As TBLISTASYONLARTableAdapter
        
        Private _tBLKAMPANYATableAdapter As TBLKAMPANYATableAdapter
        
        Private _tBLKASAHAREKETLERITableAdapter As TBLKASAHAREKETLERITableAdapter
        
        Private _tBLKASATableAdapter As TBLKASATableAdapter
        
        Private _tBLKONTROLTableAdapter As TBLKONTROLTableAdapter
        
        Private _tBLKULLANICILARTableAdapter As TBLKULLANICILARTableAdapter
        
        Private _tBLSABITLERTableAdapter As TBLSABITLERTableAdapter
        
        Private _tBLSONSATISFIYATTableAdapter As TBLSONSATISFIYATTableAdapter
        
        Private _tBLSTOKHARDETBAGTableAdapter As TBLSTOKHARDETBAGTableAdapter
        
        Private _tBLSTOKHARTableAdapter As TBLSTOKHARTableAdapter
        
        Private _tBLSTOKKARTLARITableAdapter As TBLSTOKKARTLARITableAdapter
        
        Private _tBLTAHSILATRAPORUTableAdapter As TBLTAHSILATRAPORUTableAdapter
        
        Private _tBLYAZICIALTTASARIMTableAdapter As TBLYAZICIALTTASARIMTableAdapter
        
        Private _tBLYAZICIDETAYTASARIMTableAdapter As TBLYAZICIDETAYTASARIMTableAdapter
        
        Private _tBLYAZICIUSTTASARIMTableAdapter As TBLYAZICIUSTTASARIMTableAdapter
        
        Private _tBLYETKILERTableAdapter As TBLYETKILERTableAdapter
        
        Private _tBLZIYARETTableAdapter As TBLZIYARETTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLBORDROTableAdapter() As TBLBORDROTableAdapter
            Get
                Return Me._tBLBORDROTableAdapter
            End Get
            Set
                Me._tBLBORDROTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLCARICLUBKARTTableAdapter() As TBLCARICLUBKARTTableAdapter
            Get
                Return Me._tBLCARICLUBKARTTableAdapter
            End Get
            Set
                Me._tBLCARICLUBKARTTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLCARIISLEMLERTableAdapter() As TBLCARIISLEMLERTableAdapter
            Get
                Return Me._tBLCARIISLEMLERTableAdapter
            End Get
            Set
                Me._tBLCARIISLEMLERTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLCARIKARTLARTableAdapter() As TBLCARIKARTLARTableAdapter
            Get
                Return Me._tBLCARIKARTLARTableAdapter
            End Get
            Set
                Me._tBLCARIKARTLARTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLCEKSENETTableAdapter() As TBLCEKSENETTableAdapter
            Get
                Return Me._tBLCEKSENETTableAdapter
            End Get
            Set
                Me._tBLCEKSENETTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLDEPOHARDETBAGTableAdapter() As TBLDEPOHARDETBAGTableAdapter
            Get
                Return Me._tBLDEPOHARDETBAGTableAdapter
            End Get
            Set
                Me._tBLDEPOHARDETBAGTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLFIYATGRUPTableAdapter() As TBLFIYATGRUPTableAdapter
            Get
                Return Me._tBLFIYATGRUPTableAdapter
            End Get
            Set
                Me._tBLFIYATGRUPTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLGELIRGIDERTableAdapter() As TBLGELIRGIDERTableAdapter
            Get
                Return Me._tBLGELIRGIDERTableAdapter
            End Get
            Set
                Me._tBLGELIRGIDERTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLGELIRGIDERTANIMTableAdapter() As TBLGELIRGIDERTANIMTableAdapter
            Get
                Return Me._tBLGELIRGIDERTANIMTableAdapter
            End Get
            Set
                Me._tBLGELIRGIDERTANIMTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLGRUPTableAdapter() As TBLGRUPTableAdapter
            Get
                Return Me._tBLGRUPTableAdapter
            End Get
            Set
                Me._tBLGRUPTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLISTASYONLARTableAdapter() As TBLISTASYONLARTableAdapter
            Get
                Return Me._tBLISTASYONLARTableAdapter
            End Get
            Set
                Me._tBLISTASYONLARTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLKAMPANYATableAdapter() As TBLKAMPANYATableAdapter
            Get
                Return Me._tBLKAMPANYATableAdapter
            End Get
            Set
                Me._tBLKAMPANYATableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLKASAHAREKETLERITableAdapter() As TBLKASAHAREKETLERITableAdapter
            Get
                Return Me._tBLKASAHAREKETLERITableAdapter
            End Get
            Set
                Me._tBLKASAHAREKETLERITableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLKASATableAdapter() As TBLKASATableAdapter
            Get
                Return Me._tBLKASATableAdapter
            End Get
            Set
                Me._tBLKASATableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLKONTROLTableAdapter() As TBLKONTROLTableAdapter
            Get
                Return Me._tBLKONTROLTableAdapter
            End Get
            Set
                Me._tBLKONTROLTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLKULLANICILARTableAdapter() As TBLKULLANICILARTableAdapter
            Get
                Return Me._tBLKULLANICILARTableAdapter
            End Get
            Set
                Me._tBLKULLANICILARTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLSABITLERTableAdapter() As TBLSABITLERTableAdapter
            Get
                Return Me._tBLSABITLERTableAdapter
            End Get
            Set
                Me._tBLSABITLERTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLSONSATISFIYATTableAdapter() As TBLSONSATISFIYATTableAdapter
            Get
                Return Me._tBLSONSATISFIYATTableAdapter
            End Get
            Set
                Me._tBLSONSATISFIYATTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLSTOKHARDETBAGTableAdapter() As TBLSTOKHARDETBAGTableAdapter
            Get
                Return Me._tBLSTOKHARDETBAGTableAdapter
            End Get
            Set
                Me._tBLSTOKHARDETBAGTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLSTOKHARTableAdapter() As TBLSTOKHARTableAdapter
            Get
                Return Me._tBLSTOKHARTableAdapter
            End Get
            Set
                Me._tBLSTOKHARTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLSTOKKARTLARITableAdapter() As TBLSTOKKARTLARITableAdapter
            Get
                Return Me._tBLSTOKKARTLARITableAdapter
            End Get
            Set
                Me._tBLSTOKKARTLARITableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLTAHSILATRAPORUTableAdapter() As TBLTAHSILATRAPORUTableAdapter
            Get
                Return Me._tBLTAHSILATRAPORUTableAdapter
            End Get
            Set
                Me._tBLTAHSILATRAPORUTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLYAZICIALTTASARIMTableAdapter() As TBLYAZICIALTTASARIMTableAdapter
            Get
                Return Me._tBLYAZICIALTTASARIMTableAdapter
            End Get
            Set
                Me._tBLYAZICIALTTASARIMTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLYAZICIDETAYTASARIMTableAdapter() As TBLYAZICIDETAYTASARIMTableAdapter
            Get
                Return Me._tBLYAZICIDETAYTASARIMTableAdapter
            End Get
            Set
                Me._tBLYAZICIDETAYTASARIMTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLYAZICIUSTTASARIMTableAdapter() As TBLYAZICIUSTTASARIMTableAdapter
            Get
                Return Me._tBLYAZICIUSTTASARIMTableAdapter
            End Get
            Set
                Me._tBLYAZICIUSTTASARIMTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLYETKILERTableAdapter() As TBLYETKILERTableAdapter
            Get
                Return Me._tBLYETKILERTableAdapter
            End Get
            Set
                Me._tBLYETKILERTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLZIYARETTableAdapter() As TBLZIYARETTableAdapter
            Get
                Return Me._tBLZIYARETTableAdapter
            End Get
            Set
                Me._tBLZIYARETTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._tBLBORDROTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLBORDROTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLBORDROTableAdapter.Connection
                End If
                If ((Not (Me._tBLCARICLUBKARTTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLCARICLUBKARTTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLCARICLUBKARTTableAdapter.Connection
                End If
                If ((Not (Me._tBLCARIISLEMLERTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLCARIISLEMLERTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLCARIISLEMLERTableAdapter.Connection
                End If
                If ((Not (Me._tBLCARIKARTLARTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLCARIKARTLARTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLCARIKARTLARTableAdapter.Connection
                End If
                If ((Not (Me._tBLCEKSENETTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLCEKSENETTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLCEKSENETTableAdapter.Connection
                End If
                If ((Not (Me._tBLDEPOHARDETBAGTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLDEPOHARDETBAGTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLDEPOHARDETBAGTableAdapter.Connection
                End If
                If ((Not (Me._tBLFIYATGRUPTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLFIYATGRUPTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLFIYATGRUPTableAdapter.Connection
                End If
                If ((Not (Me._tBLGELIRGIDERTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLGELIRGIDERTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLGELIRGIDERTableAdapter.Connection
                End If
                If ((Not (Me._tBLGELIRGIDERTANIMTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLGELIRGIDERTANIMTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLGELIRGIDERTANIMTableAdapter.Connection
                End If
                If ((Not (Me._tBLGRUPTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLGRUPTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLGRUPTableAdapter.Connection
                End If
                If ((Not (Me._tBLISTASYONLARTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLISTASYONLARTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLISTASYONLARTableAdapter.Connection
                End If
                If ((Not (Me._tBLKAMPANYATableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLKAMPANYATableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLKAMPANYATableAdapter.Connection
                End If
                If ((Not (Me._tBLKASAHAREKETLERITableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLKASAHAREKETLERITableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLKASAHAREKETLERITableAdapter.Connection
                End If
                If ((Not (Me._tBLKASATableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLKASATableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLKASATableAdapter.Connection
                End If
                If ((Not (Me._tBLKONTROLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLKONTROLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLKONTROLTableAdapter.Connection
                End If
                If ((Not (Me._tBLKULLANICILARTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLKULLANICILARTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLKULLANICILARTableAdapter.Connection
                End If
                If ((Not (Me._tBLSABITLERTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLSABITLERTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLSABITLERTableAdapter.Connection
                End If
                If ((Not (Me._tBLSONSATISFIYATTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLSONSATISFIYATTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLSONSATISFIYATTableAdapter.Connection
                End If
                If ((Not (Me._tBLSTOKHARDETBAGTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLSTOKHARDETBAGTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLSTOKHARDETBAGTableAdapter.Connection
                End If
                If ((Not (Me._tBLSTOKHARTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLSTOKHARTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLSTOKHARTableAdapter.Connection
                End If
                If ((Not (Me._tBLSTOKKARTLARITableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLSTOKKARTLARITableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLSTOKKARTLARITableAdapter.Connection
                End If
                If ((Not (Me._tBLTAHSILATRAPORUTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLTAHSILATRAPORUTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLTAHSILATRAPORUTableAdapter.Connection
                End If
                If ((Not (Me._tBLYAZICIALTTASARIMTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLYAZICIALTTASARIMTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLYAZICIALTTASARIMTableAdapter.Connection
                End If
                If ((Not (Me._tBLYAZICIDETAYTASARIMTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLYAZICIDETAYTASARIMTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLYAZICIDETAYTASARIMTableAdapter.Connection
                End If
                If ((Not (Me._tBLYAZICIUSTTASARIMTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLYAZICIUSTTASARIMTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLYAZICIUSTTASARIMTableAdapter.Connection
                End If
                If ((Not (Me._tBLYETKILERTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLYETKILERTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLYETKILERTableAdapter.Connection
                End If
                If ((Not (Me._tBLZIYARETTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLZIYARETTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLZIYARETTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        '''<summary>
        '''Update rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As PocketDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._tBLBORDROTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLBORDRO.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLBORDROTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLCARICLUBKARTTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLCARICLUBKART.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLCARICLUBKARTTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLCARIISLEMLERTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLCARIISLEMLER.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLCARIISLEMLERTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLCARIKARTLARTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLCARIKARTLAR.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLCARIKARTLARTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLCEKSENETTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLCEKSENET.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLCEKSENETTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLDEPOHARDETBAGTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLDEPOHARDETBAG.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLDEPOHARDETBAGTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLFIYATGRUPTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLFIYATGRUP.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLFIYATGRUPTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLGELIRGIDERTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLGELIRGIDER.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLGELIRGIDERTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLGELIRGIDERTANIMTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLGELIRGIDERTANIM.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLGELIRGIDERTANIMTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLGRUPTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLGRUP.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLGRUPTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLISTASYONLARTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLISTASYONLAR.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLISTASYONLARTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLKAMPANYATableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLKAMPANYA.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLKAMPANYATableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLKASAHAREKETLERITableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLKASAHAREKETLERI.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLKASAHAREKETLERITableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLKASATableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLKASA.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLKASATableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLKONTROLTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLKONTROL.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLKONTROLTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLKULLANICILARTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLKULLANICILAR.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLKULLANICILARTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLSABITLERTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLSABITLER.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLSABITLERTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLSONSATISFIYATTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLSONSATISFIYAT.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLSONSATISFIYATTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLSTOKHARDETBAGTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLSTOKHARDETBAG.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLSTOKHARDETBAGTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLSTOKHARTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLSTOKHAR.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLSTOKHARTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLSTOKKARTLARITableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLSTOKKARTLARI.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLSTOKKARTLARITableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLTAHSILATRAPORUTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLTAHSILATRAPORU.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLTAHSILATRAPORUTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLYAZICIALTTASARIMTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLYAZICIALTTASARIM.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLYAZICIALTTASARIMTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLYAZICIDETAYTASARIMTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLYAZICIDETAYTASARIM.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLYAZICIDETAYTASARIMTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLYAZICIUSTTASARIMTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLYAZICIUSTTASARIM.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLYAZICIUSTTASARIMTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLYETKILERTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLYETKILER.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLYETKILERTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tBLZIYARETTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TBLZIYARET.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tBLZIYARETTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Insert rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As PocketDataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._tBLBORDROTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLBORDRO.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLBORDROTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLCARICLUBKARTTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLCARICLUBKART.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLCARICLUBKARTTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLCARIISLEMLERTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLCARIISLEMLER.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLCARIISLEMLERTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLCARIKARTLARTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLCARIKARTLAR.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLCARIKARTLARTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLCEKSENETTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLCEKSENET.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLCEKSENETTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLDEPOHARDETBAGTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLDEPOHARDETBAG.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLDEPOHARDETBAGTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLFIYATGRUPTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLFIYATGRUP.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLFIYATGRUPTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLGELIRGIDERTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLGELIRGIDER.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLGELIRGIDERTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLGELIRGIDERTANIMTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLGELIRGIDERTANIM.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLGELIRGIDERTANIMTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLGRUPTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLGRUP.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLGRUPTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLISTASYONLARTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLISTASYONLAR.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLISTASYONLARTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLKAMPANYATableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLKAMPANYA.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLKAMPANYATableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLKASAHAREKETLERITableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLKASAHAREKETLERI.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLKASAHAREKETLERITableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLKASATableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLKASA.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLKASATableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLKONTROLTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLKONTROL.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLKONTROLTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLKULLANICILARTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLKULLANICILAR.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLKULLANICILARTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLSABITLERTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLSABITLER.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLSABITLERTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLSONSATISFIYATTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLSONSATISFIYAT.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLSONSATISFIYATTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLSTOKHARDETBAGTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLSTOKHARDETBAG.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLSTOKHARDETBAGTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLSTOKHARTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLSTOKHAR.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLSTOKHARTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLSTOKKARTLARITableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLSTOKKARTLARI.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLSTOKKARTLARITableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLTAHSILATRAPORUTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLTAHSILATRAPORU.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLTAHSILATRAPORUTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLYAZICIALTTASARIMTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLYAZICIALTTASARIM.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLYAZICIALTTASARIMTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLYAZICIDETAYTASARIMTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLYAZICIDETAYTASARIM.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLYAZICIDETAYTASARIMTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLYAZICIUSTTASARIMTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLYAZICIUSTTASARIM.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLYAZICIUSTTASARIMTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLYETKILERTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLYETKILER.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLYETKILERTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tBLZIYARETTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TBLZIYARET.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tBLZIYARETTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Delete rows in bottom-up order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As PocketDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._tBLZIYARETTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLZIYARET.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLZIYARETTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLYETKILERTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLYETKILER.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLYETKILERTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLYAZICIUSTTASARIMTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLYAZICIUSTTASARIM.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLYAZICIUSTTASARIMTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLYAZICIDETAYTASARIMTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLYAZICIDETAYTASARIM.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLYAZICIDETAYTASARIMTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLYAZICIALTTASARIMTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLYAZICIALTTASARIM.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLYAZICIALTTASARIMTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLTAHSILATRAPORUTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLTAHSILATRAPORU.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLTAHSILATRAPORUTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLSTOKKARTLARITableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLSTOKKARTLARI.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLSTOKKARTLARITableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLSTOKHARTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLSTOKHAR.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLSTOKHARTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLSTOKHARDETBAGTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLSTOKHARDETBAG.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLSTOKHARDETBAGTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLSONSATISFIYATTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLSONSATISFIYAT.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLSONSATISFIYATTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLSABITLERTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLSABITLER.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLSABITLERTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLKULLANICILARTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLKULLANICILAR.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLKULLANICILARTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLKONTROLTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLKONTROL.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLKONTROLTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLKASATableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLKASA.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLKASATableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLKASAHAREKETLERITableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLKASAHAREKETLERI.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLKASAHAREKETLERITableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLKAMPANYATableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLKAMPANYA.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLKAMPANYATableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLISTASYONLARTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLISTASYONLAR.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLISTASYONLARTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLGRUPTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLGRUP.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLGRUPTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLGELIRGIDERTANIMTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLGELIRGIDERTANIM.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLGELIRGIDERTANIMTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLGELIRGIDERTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLGELIRGIDER.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLGELIRGIDERTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLFIYATGRUPTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLFIYATGRUP.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLFIYATGRUPTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLDEPOHARDETBAGTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLDEPOHARDETBAG.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLDEPOHARDETBAGTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLCEKSENETTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLCEKSENET.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLCEKSENETTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLCARIKARTLARTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLCARIKARTLAR.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLCARIKARTLARTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLCARIISLEMLERTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLCARIISLEMLER.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLCARIISLEMLERTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLCARICLUBKARTTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLCARICLUBKART.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLCARICLUBKARTTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tBLBORDROTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TBLBORDRO.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tBLBORDROTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Remove inserted rows that become updated rows after calling TableAdapter.Update(inserted rows) first
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            If ((updatedRows Is Nothing)  _
                        OrElse (updatedRows.Length < 1)) Then
                Return updatedRows
            End If
            If ((allAddedRows Is Nothing)  _
                        OrElse (allAddedRows.Count < 1)) Then
                Return updatedRows
            End If
            Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As Global.System.Data.DataRow = updatedRows(i)
                If (allAddedRows.Contains(row) = false) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            Return realUpdatedRows.ToArray
        End Function
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As PocketDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._tBLBORDROTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLBORDROTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLCARICLUBKARTTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLCARICLUBKARTTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLCARIISLEMLERTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLCARIISLEMLERTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLCARIKARTLARTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLCARIKARTLARTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLCEKSENETTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLCEKSENETTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLDEPOHARDETBAGTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLDEPOHARDETBAGTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLFIYATGRUPTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLFIYATGRUPTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLGELIRGIDERTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLGELIRGIDERTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLGELIRGIDERTANIMTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLGELIRGIDERTANIMTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLGRUPTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLGRUPTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLISTASYONLARTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLISTASYONLARTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLKAMPANYATableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLKAMPANYATableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLKASAHAREKETLERITableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLKASAHAREKETLERITableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLKASATableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLKASATableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLKONTROLTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLKONTROLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLKULLANICILARTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLKULLANICILARTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLSABITLERTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLSABITLERTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLSONSATISFIYATTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLSONSATISFIYATTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLSTOKHARDETBAGTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLSTOKHARDETBAGTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLSTOKHARTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLSTOKHARTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLSTOKKARTLARITableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLSTOKKARTLARITableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLTAHSILATRAPORUTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLTAHSILATRAPORUTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLYAZICIALTTASARIMTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLYAZICIALTTASARIMTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLYAZICIDETAYTASARIMTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLYAZICIDETAYTASARIMTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLYAZICIUSTTASARIMTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLYAZICIUSTTASARIMTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLYETKILERTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLYETKILERTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLZIYARETTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLZIYARETTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMa"& _ 
                        "nager TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transa"& _ 
                        "ctions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._tBLBORDROTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLBORDROTableAdapter, Me._tBLBORDROTableAdapter.Connection)
                    Me._tBLBORDROTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLBORDROTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLBORDROTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLBORDROTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLBORDROTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLCARICLUBKARTTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLCARICLUBKARTTableAdapter, Me._tBLCARICLUBKARTTableAdapter.Connection)
                    Me._tBLCARICLUBKARTTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLCARICLUBKARTTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLCARICLUBKARTTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLCARICLUBKARTTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLCARICLUBKARTTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLCARIISLEMLERTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLCARIISLEMLERTableAdapter, Me._tBLCARIISLEMLERTableAdapter.Connection)
                    Me._tBLCARIISLEMLERTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLCARIISLEMLERTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLCARIISLEMLERTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLCARIISLEMLERTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLCARIISLEMLERTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLCARIKARTLARTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLCARIKARTLARTableAdapter, Me._tBLCARIKARTLARTableAdapter.Connection)
                    Me._tBLCARIKARTLARTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLCARIKARTLARTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLCARIKARTLARTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLCARIKARTLARTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLCARIKARTLARTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLCEKSENETTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLCEKSENETTableAdapter, Me._tBLCEKSENETTableAdapter.Connection)
                    Me._tBLCEKSENETTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLCEKSENETTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLCEKSENETTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLCEKSENETTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLCEKSENETTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLDEPOHARDETBAGTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLDEPOHARDETBAGTableAdapter, Me._tBLDEPOHARDETBAGTableAdapter.Connection)
                    Me._tBLDEPOHARDETBAGTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLDEPOHARDETBAGTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLDEPOHARDETBAGTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLDEPOHARDETBAGTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLDEPOHARDETBAGTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLFIYATGRUPTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLFIYATGRUPTableAdapter, Me._tBLFIYATGRUPTableAdapter.Connection)
                    Me._tBLFIYATGRUPTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLFIYATGRUPTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLFIYATGRUPTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLFIYATGRUPTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLFIYATGRUPTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLGELIRGIDERTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLGELIRGIDERTableAdapter, Me._tBLGELIRGIDERTableAdapter.Connection)
                    Me._tBLGELIRGIDERTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLGELIRGIDERTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLGELIRGIDERTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLGELIRGIDERTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLGELIRGIDERTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLGELIRGIDERTANIMTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLGELIRGIDERTANIMTableAdapter, Me._tBLGELIRGIDERTANIMTableAdapter.Connection)
                    Me._tBLGELIRGIDERTANIMTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLGELIRGIDERTANIMTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLGELIRGIDERTANIMTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLGELIRGIDERTANIMTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLGELIRGIDERTANIMTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLGRUPTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLGRUPTableAdapter, Me._tBLGRUPTableAdapter.Connection)
                    Me._tBLGRUPTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLGRUPTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLGRUPTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLGRUPTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLGRUPTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLISTASYONLARTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLISTASYONLARTableAdapter, Me._tBLISTASYONLARTableAdapter.Connection)
                    Me._tBLISTASYONLARTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLISTASYONLARTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLISTASYONLARTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLISTASYONLARTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLISTASYONLARTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLKAMPANYATableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLKAMPANYATableAdapter, Me._tBLKAMPANYATableAdapter.Connection)
                    Me._tBLKAMPANYATableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLKAMPANYATableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLKAMPANYATableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLKAMPANYATableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLKAMPANYATableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLKASAHAREKETLERITableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLKASAHAREKETLERITableAdapter, Me._tBLKASAHAREKETLERITableAdapter.Connection)
                    Me._tBLKASAHAREKETLERITableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLKASAHAREKETLERITableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLKASAHAREKETLERITableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLKASAHAREKETLERITableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLKASAHAREKETLERITableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLKASATableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLKASATableAdapter, Me._tBLKASATableAdapter.Connection)
                    Me._tBLKASATableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLKASATableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLKASATableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLKASATableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLKASATableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLKONTROLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLKONTROLTableAdapter, Me._tBLKONTROLTableAdapter.Connection)
                    Me._tBLKONTROLTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLKONTROLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLKONTROLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLKONTROLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLKONTROLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLKULLANICILARTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLKULLANICILARTableAdapter, Me._tBLKULLANICILARTableAdapter.Connection)
                    Me._tBLKULLANICILARTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLKULLANICILARTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLKULLANICILARTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLKULLANICILARTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLKULLANICILARTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLSABITLERTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLSABITLERTableAdapter, Me._tBLSABITLERTableAdapter.Connection)
                    Me._tBLSABITLERTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLSABITLERTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLSABITLERTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLSABITLERTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLSABITLERTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLSONSATISFIYATTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLSONSATISFIYATTableAdapter, Me._tBLSONSATISFIYATTableAdapter.Connection)
                    Me._tBLSONSATISFIYATTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLSONSATISFIYATTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLSONSATISFIYATTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLSONSATISFIYATTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLSONSATISFIYATTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLSTOKHARDETBAGTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLSTOKHARDETBAGTableAdapter, Me._tBLSTOKHARDETBAGTableAdapter.Connection)
                    Me._tBLSTOKHARDETBAGTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLSTOKHARDETBAGTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLSTOKHARDETBAGTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLSTOKHARDETBAGTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLSTOKHARDETBAGTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLSTOKHARTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLSTOKHARTableAdapter, Me._tBLSTOKHARTableAdapter.Connection)
                    Me._tBLSTOKHARTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLSTOKHARTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLSTOKHARTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLSTOKHARTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLSTOKHARTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLSTOKKARTLARITableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLSTOKKARTLARITableAdapter, Me._tBLSTOKKARTLARITableAdapter.Connection)
                    Me._tBLSTOKKARTLARITableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLSTOKKARTLARITableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLSTOKKARTLARITableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLSTOKKARTLARITableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLSTOKKARTLARITableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLTAHSILATRAPORUTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLTAHSILATRAPORUTableAdapter, Me._tBLTAHSILATRAPORUTableAdapter.Connection)
                    Me._tBLTAHSILATRAPORUTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLTAHSILATRAPORUTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLTAHSILATRAPORUTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLTAHSILATRAPORUTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLTAHSILATRAPORUTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLYAZICIALTTASARIMTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLYAZICIALTTASARIMTableAdapter, Me._tBLYAZICIALTTASARIMTableAdapter.Connection)
                    Me._tBLYAZICIALTTASARIMTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLYAZICIALTTASARIMTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLYAZICIALTTASARIMTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLYAZICIALTTASARIMTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLYAZICIALTTASARIMTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLYAZICIDETAYTASARIMTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLYAZICIDETAYTASARIMTableAdapter, Me._tBLYAZICIDETAYTASARIMTableAdapter.Connection)
                    Me._tBLYAZICIDETAYTASARIMTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLYAZICIDETAYTASARIMTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLYAZICIDETAYTASARIMTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLYAZICIDETAYTASARIMTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLYAZICIDETAYTASARIMTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLYAZICIUSTTASARIMTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLYAZICIUSTTASARIMTableAdapter, Me._tBLYAZICIUSTTASARIMTableAdapter.Connection)
                    Me._tBLYAZICIUSTTASARIMTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLYAZICIUSTTASARIMTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLYAZICIUSTTASARIMTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLYAZICIUSTTASARIMTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLYAZICIUSTTASARIMTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLYETKILERTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLYETKILERTableAdapter, Me._tBLYETKILERTableAdapter.Connection)
                    Me._tBLYETKILERTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLYETKILERTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLYETKILERTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLYETKILERTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLYETKILERTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLZIYARETTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLZIYARETTableAdapter, Me._tBLZIYARETTableAdapter.Connection)
                    Me._tBLZIYARETTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLZIYARETTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._tBLZIYARETTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLZIYARETTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLZIYARETTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._tBLBORDROTableAdapter) Is Nothing) Then
                    Me._tBLBORDROTableAdapter.Connection = CType(revertConnections(Me._tBLBORDROTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLBORDROTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLCARICLUBKARTTableAdapter) Is Nothing) Then
                    Me._tBLCARICLUBKARTTableAdapter.Connection = CType(revertConnections(Me._tBLCARICLUBKARTTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLCARICLUBKARTTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLCARIISLEMLERTableAdapter) Is Nothing) Then
                    Me._tBLCARIISLEMLERTableAdapter.Connection = CType(revertConnections(Me._tBLCARIISLEMLERTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLCARIISLEMLERTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLCARIKARTLARTableAdapter) Is Nothing) Then
                    Me._tBLCARIKARTLARTableAdapter.Connection = CType(revertConnections(Me._tBLCARIKARTLARTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLCARIKARTLARTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLCEKSENETTableAdapter) Is Nothing) Then
                    Me._tBLCEKSENETTableAdapter.Connection = CType(revertConnections(Me._tBLCEKSENETTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLCEKSENETTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLDEPOHARDETBAGTableAdapter) Is Nothing) Then
                    Me._tBLDEPOHARDETBAGTableAdapter.Connection = CType(revertConnections(Me._tBLDEPOHARDETBAGTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLDEPOHARDETBAGTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLFIYATGRUPTableAdapter) Is Nothing) Then
                    Me._tBLFIYATGRUPTableAdapter.Connection = CType(revertConnections(Me._tBLFIYATGRUPTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLFIYATGRUPTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLGELIRGIDERTableAdapter) Is Nothing) Then
                    Me._tBLGELIRGIDERTableAdapter.Connection = CType(revertConnections(Me._tBLGELIRGIDERTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLGELIRGIDERTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLGELIRGIDERTANIMTableAdapter) Is Nothing) Then
                    Me._tBLGELIRGIDERTANIMTableAdapter.Connection = CType(revertConnections(Me._tBLGELIRGIDERTANIMTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLGELIRGIDERTANIMTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLGRUPTableAdapter) Is Nothing) Then
                    Me._tBLGRUPTableAdapter.Connection = CType(revertConnections(Me._tBLGRUPTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLGRUPTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLISTASYONLARTableAdapter) Is Nothing) Then
                    Me._tBLISTASYONLARTableAdapter.Connection = CType(revertConnections(Me._tBLISTASYONLARTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLISTASYONLARTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLKAMPANYATableAdapter) Is Nothing) Then
                    Me._tBLKAMPANYATableAdapter.Connection = CType(revertConnections(Me._tBLKAMPANYATableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLKAMPANYATableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLKASAHAREKETLERITableAdapter) Is Nothing) Then
                    Me._tBLKASAHAREKETLERITableAdapter.Connection = CType(revertConnections(Me._tBLKASAHAREKETLERITableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLKASAHAREKETLERITableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLKASATableAdapter) Is Nothing) Then
                    Me._tBLKASATableAdapter.Connection = CType(revertConnections(Me._tBLKASATableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLKASATableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLKONTROLTableAdapter) Is Nothing) Then
                    Me._tBLKONTROLTableAdapter.Connection = CType(revertConnections(Me._tBLKONTROLTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLKONTROLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLKULLANICILARTableAdapter) Is Nothing) Then
                    Me._tBLKULLANICILARTableAdapter.Connection = CType(revertConnections(Me._tBLKULLANICILARTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLKULLANICILARTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLSABITLERTableAdapter) Is Nothing) Then
                    Me._tBLSABITLERTableAdapter.Connection = CType(revertConnections(Me._tBLSABITLERTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLSABITLERTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLSONSATISFIYATTableAdapter) Is Nothing) Then
                    Me._tBLSONSATISFIYATTableAdapter.Connection = CType(revertConnections(Me._tBLSONSATISFIYATTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLSONSATISFIYATTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLSTOKHARDETBAGTableAdapter) Is Nothing) Then
                    Me._tBLSTOKHARDETBAGTableAdapter.Connection = CType(revertConnections(Me._tBLSTOKHARDETBAGTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLSTOKHARDETBAGTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLSTOKHARTableAdapter) Is Nothing) Then
                    Me._tBLSTOKHARTableAdapter.Connection = CType(revertConnections(Me._tBLSTOKHARTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLSTOKHARTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLSTOKKARTLARITableAdapter) Is Nothing) Then
                    Me._tBLSTOKKARTLARITableAdapter.Connection = CType(revertConnections(Me._tBLSTOKKARTLARITableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLSTOKKARTLARITableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLTAHSILATRAPORUTableAdapter) Is Nothing) Then
                    Me._tBLTAHSILATRAPORUTableAdapter.Connection = CType(revertConnections(Me._tBLTAHSILATRAPORUTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLTAHSILATRAPORUTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLYAZICIALTTASARIMTableAdapter) Is Nothing) Then
                    Me._tBLYAZICIALTTASARIMTableAdapter.Connection = CType(revertConnections(Me._tBLYAZICIALTTASARIMTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLYAZICIALTTASARIMTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLYAZICIDETAYTASARIMTableAdapter) Is Nothing) Then
                    Me._tBLYAZICIDETAYTASARIMTableAdapter.Connection = CType(revertConnections(Me._tBLYAZICIDETAYTASARIMTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLYAZICIDETAYTASARIMTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLYAZICIUSTTASARIMTableAdapter) Is Nothing) Then
                    Me._tBLYAZICIUSTTASARIMTableAdapter.Connection = CType(revertConnections(Me._tBLYAZICIUSTTASARIMTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLYAZICIUSTTASARIMTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLYETKILERTableAdapter) Is Nothing) Then
                    Me._tBLYETKILERTableAdapter.Connection = CType(revertConnections(Me._tBLYETKILERTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLYETKILERTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLZIYARETTableAdapter) Is Nothing) Then
                    Me._tBLZIYARETTableAdapter.Connection = CType(revertConnections(Me._tBLZIYARETTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._tBLZIYARETTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As Global.System.Data.IDbConnection) As Boolean
            If (Not (Me._connection) Is Nothing) Then
                Return true
            End If
            If ((Me.Connection Is Nothing)  _
                        OrElse (inputConnection Is Nothing)) Then
                Return true
            End If
            If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, Global.System.StringComparison.Ordinal) Then
                Return true
            End If
            Return false
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
