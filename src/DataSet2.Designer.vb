'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet2"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Private tableAVAILABLE_DRUGS As AVAILABLE_DRUGSDataTable
    
    Private tableCLINIC_EMP_TABLE As CLINIC_EMP_TABLEDataTable
    
    Private tableCLINIC_STUDENT_TABLE As CLINIC_STUDENT_TABLEDataTable
    
    Private tableCLINIC_STUFF_TABLE As CLINIC_STUFF_TABLEDataTable
    
    Private tableCOLLEGE_EMP_TABLE As COLLEGE_EMP_TABLEDataTable
    
    Private tableCOLLEGE_ST_TABLE As COLLEGE_ST_TABLEDataTable
    
    Private tableDISTRUCT_PH_TABLE As DISTRUCT_PH_TABLEDataTable
    
    Private tableENTRY_PH_TABLE As ENTRY_PH_TABLEDataTable
    
    Private tableFORM_TABLE As FORM_TABLEDataTable
    
    Private tableHEALTH_EM_TABLE As HEALTH_EM_TABLEDataTable
    
    Private tableHEALTH_TABLE As HEALTH_TABLEDataTable
    
    Private tableILLNESS_TABLE As ILLNESS_TABLEDataTable
    
    Private tableITEM_TABLE As ITEM_TABLEDataTable
    
    Private tableOUTGOING_EMP_PH_TABLE As OUTGOING_EMP_PH_TABLEDataTable
    
    Private tableOUTGOING_ST_PH_TABLE As OUTGOING_ST_PH_TABLEDataTable
    
    Private tableTREATMENT_TABLE As TREATMENT_TABLEDataTable
    
    Private tableUNIT_TABLE As UNIT_TABLEDataTable
    
    Private tableVIC_EMP_TABLE As VIC_EMP_TABLEDataTable
    
    Private tableVIC_ST_TABLE As VIC_ST_TABLEDataTable
    
    Private tableDataTable1 As DataTable1DataTable
    
    Private tableDataTable2 As DataTable2DataTable
    
    Private tableDataTable3 As DataTable3DataTable
    
    Private tableDataTable4 As DataTable4DataTable
    
    Private tableVIC_EMP_TABLE1 As VIC_EMP_TABLE1DataTable
    
    Private tableVIC_ST_TABLE1 As VIC_ST_TABLE1DataTable
    
    Private tablePhInputItemUnitTable As PhInputItemUnitTableDataTable
    
    Private relationFK_VIC_ST_TABLE_CLINIC_STUDENT_TABLE As Global.System.Data.DataRelation
    
    Private relationFK_VIC_EMP_TABLE_CLINIC_EMP_TABLE As Global.System.Data.DataRelation
    
    Private relationFK_OUTGOING_ST_PH_TABLE_UNIT_TABLE As Global.System.Data.DataRelation
    
    Private relationFK_OUTGOING_ST_PH_TABLE_ITEM_TABLE As Global.System.Data.DataRelation
    
    Private relationFK_OUTGOING_ST_PH_TABLE_CLINIC_STUFF_TABLE As Global.System.Data.DataRelation
    
    Private relationFK_OUTGOING_ST_PH_TABLE_CLINIC_STUDENT_TABLE As Global.System.Data.DataRelation
    
    Private relationFK_OUTGOING_EMP_PH_TABLE_UNIT_TABLE As Global.System.Data.DataRelation
    
    Private relationFK_OUTGOING_EMP_PH_TABLE_ITEM_TABLE As Global.System.Data.DataRelation
    
    Private relationFK_OUTGOING_EMP_PH_TABLE_CLINIC_STUFF_TABLE As Global.System.Data.DataRelation
    
    Private relationFK_OUTGOING_EMP_PH_TABLE_CLINIC_EMP_TABLE As Global.System.Data.DataRelation
    
    Private relationFK_HEALTH_TABLE_TREATMENT_TABLE As Global.System.Data.DataRelation
    
    Private relationFK_HEALTH_TABLE_ILLNESS_TABLE As Global.System.Data.DataRelation
    
    Private relationFK_HEALTH_TABLE_CLINIC_STUFF_TABLE As Global.System.Data.DataRelation
    
    Private relationFK_HEALTH_TABLE_CLINIC_STUDENT_TABLE As Global.System.Data.DataRelation
    
    Private relationFK_HEALTH_EM_TABLE_TREATMENT_TABLE As Global.System.Data.DataRelation
    
    Private relationFK_HEALTH_EM_TABLE_ILLNESS_TABLE As Global.System.Data.DataRelation
    
    Private relationFK_HEALTH_EM_TABLE_CLINIC_STUFF_TABLE As Global.System.Data.DataRelation
    
    Private relationFK_FORM_TABLE_CLINIC_STUDENT_TABLE As Global.System.Data.DataRelation
    
    Private relationFK_ENTRY_PH_TABLE_UNIT_TABLE As Global.System.Data.DataRelation
    
    Private relationFK_ENTRY_PH_TABLE_ITEM_TABLE As Global.System.Data.DataRelation
    
    Private relationFK_DISTRUCT_PH_TABLE_UNIT_TABLE As Global.System.Data.DataRelation
    
    Private relationFK_DISTRUCT_PH_TABLE_ITEM_TABLE As Global.System.Data.DataRelation
    
    Private relationFK_DISTRUCT_PH_TABLE_CLINIC_STUFF_TABLE As Global.System.Data.DataRelation
    
    Private relationFK_AVAILABLE_DRUGS_UNIT_TABLE As Global.System.Data.DataRelation
    
    Private relationFK_AVAILABLE_DRUGS_ITEM_TABLE As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("AVAILABLE_DRUGS")) Is Nothing) Then
                MyBase.Tables.Add(New AVAILABLE_DRUGSDataTable(ds.Tables("AVAILABLE_DRUGS")))
            End If
            If (Not (ds.Tables("CLINIC_EMP_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New CLINIC_EMP_TABLEDataTable(ds.Tables("CLINIC_EMP_TABLE")))
            End If
            If (Not (ds.Tables("CLINIC_STUDENT_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New CLINIC_STUDENT_TABLEDataTable(ds.Tables("CLINIC_STUDENT_TABLE")))
            End If
            If (Not (ds.Tables("CLINIC_STUFF_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New CLINIC_STUFF_TABLEDataTable(ds.Tables("CLINIC_STUFF_TABLE")))
            End If
            If (Not (ds.Tables("COLLEGE_EMP_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New COLLEGE_EMP_TABLEDataTable(ds.Tables("COLLEGE_EMP_TABLE")))
            End If
            If (Not (ds.Tables("COLLEGE_ST_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New COLLEGE_ST_TABLEDataTable(ds.Tables("COLLEGE_ST_TABLE")))
            End If
            If (Not (ds.Tables("DISTRUCT_PH_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New DISTRUCT_PH_TABLEDataTable(ds.Tables("DISTRUCT_PH_TABLE")))
            End If
            If (Not (ds.Tables("ENTRY_PH_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New ENTRY_PH_TABLEDataTable(ds.Tables("ENTRY_PH_TABLE")))
            End If
            If (Not (ds.Tables("FORM_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New FORM_TABLEDataTable(ds.Tables("FORM_TABLE")))
            End If
            If (Not (ds.Tables("HEALTH_EM_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New HEALTH_EM_TABLEDataTable(ds.Tables("HEALTH_EM_TABLE")))
            End If
            If (Not (ds.Tables("HEALTH_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New HEALTH_TABLEDataTable(ds.Tables("HEALTH_TABLE")))
            End If
            If (Not (ds.Tables("ILLNESS_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New ILLNESS_TABLEDataTable(ds.Tables("ILLNESS_TABLE")))
            End If
            If (Not (ds.Tables("ITEM_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New ITEM_TABLEDataTable(ds.Tables("ITEM_TABLE")))
            End If
            If (Not (ds.Tables("OUTGOING_EMP_PH_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New OUTGOING_EMP_PH_TABLEDataTable(ds.Tables("OUTGOING_EMP_PH_TABLE")))
            End If
            If (Not (ds.Tables("OUTGOING_ST_PH_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New OUTGOING_ST_PH_TABLEDataTable(ds.Tables("OUTGOING_ST_PH_TABLE")))
            End If
            If (Not (ds.Tables("TREATMENT_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New TREATMENT_TABLEDataTable(ds.Tables("TREATMENT_TABLE")))
            End If
            If (Not (ds.Tables("UNIT_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New UNIT_TABLEDataTable(ds.Tables("UNIT_TABLE")))
            End If
            If (Not (ds.Tables("VIC_EMP_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New VIC_EMP_TABLEDataTable(ds.Tables("VIC_EMP_TABLE")))
            End If
            If (Not (ds.Tables("VIC_ST_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New VIC_ST_TABLEDataTable(ds.Tables("VIC_ST_TABLE")))
            End If
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            If (Not (ds.Tables("DataTable2")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable2DataTable(ds.Tables("DataTable2")))
            End If
            If (Not (ds.Tables("DataTable3")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable3DataTable(ds.Tables("DataTable3")))
            End If
            If (Not (ds.Tables("DataTable4")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable4DataTable(ds.Tables("DataTable4")))
            End If
            If (Not (ds.Tables("VIC_EMP_TABLE1")) Is Nothing) Then
                MyBase.Tables.Add(New VIC_EMP_TABLE1DataTable(ds.Tables("VIC_EMP_TABLE1")))
            End If
            If (Not (ds.Tables("VIC_ST_TABLE1")) Is Nothing) Then
                MyBase.Tables.Add(New VIC_ST_TABLE1DataTable(ds.Tables("VIC_ST_TABLE1")))
            End If
            If (Not (ds.Tables("PhInputItemUnitTable")) Is Nothing) Then
                MyBase.Tables.Add(New PhInputItemUnitTableDataTable(ds.Tables("PhInputItemUnitTable")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AVAILABLE_DRUGS() As AVAILABLE_DRUGSDataTable
        Get
            Return Me.tableAVAILABLE_DRUGS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CLINIC_EMP_TABLE() As CLINIC_EMP_TABLEDataTable
        Get
            Return Me.tableCLINIC_EMP_TABLE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CLINIC_STUDENT_TABLE() As CLINIC_STUDENT_TABLEDataTable
        Get
            Return Me.tableCLINIC_STUDENT_TABLE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CLINIC_STUFF_TABLE() As CLINIC_STUFF_TABLEDataTable
        Get
            Return Me.tableCLINIC_STUFF_TABLE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property COLLEGE_EMP_TABLE() As COLLEGE_EMP_TABLEDataTable
        Get
            Return Me.tableCOLLEGE_EMP_TABLE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property COLLEGE_ST_TABLE() As COLLEGE_ST_TABLEDataTable
        Get
            Return Me.tableCOLLEGE_ST_TABLE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DISTRUCT_PH_TABLE() As DISTRUCT_PH_TABLEDataTable
        Get
            Return Me.tableDISTRUCT_PH_TABLE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ENTRY_PH_TABLE() As ENTRY_PH_TABLEDataTable
        Get
            Return Me.tableENTRY_PH_TABLE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FORM_TABLE() As FORM_TABLEDataTable
        Get
            Return Me.tableFORM_TABLE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HEALTH_EM_TABLE() As HEALTH_EM_TABLEDataTable
        Get
            Return Me.tableHEALTH_EM_TABLE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HEALTH_TABLE() As HEALTH_TABLEDataTable
        Get
            Return Me.tableHEALTH_TABLE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ILLNESS_TABLE() As ILLNESS_TABLEDataTable
        Get
            Return Me.tableILLNESS_TABLE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ITEM_TABLE() As ITEM_TABLEDataTable
        Get
            Return Me.tableITEM_TABLE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OUTGOING_EMP_PH_TABLE() As OUTGOING_EMP_PH_TABLEDataTable
        Get
            Return Me.tableOUTGOING_EMP_PH_TABLE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OUTGOING_ST_PH_TABLE() As OUTGOING_ST_PH_TABLEDataTable
        Get
            Return Me.tableOUTGOING_ST_PH_TABLE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TREATMENT_TABLE() As TREATMENT_TABLEDataTable
        Get
            Return Me.tableTREATMENT_TABLE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UNIT_TABLE() As UNIT_TABLEDataTable
        Get
            Return Me.tableUNIT_TABLE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VIC_EMP_TABLE() As VIC_EMP_TABLEDataTable
        Get
            Return Me.tableVIC_EMP_TABLE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VIC_ST_TABLE() As VIC_ST_TABLEDataTable
        Get
            Return Me.tableVIC_ST_TABLE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataTable1() As DataTable1DataTable
        Get
            Return Me.tableDataTable1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataTable2() As DataTable2DataTable
        Get
            Return Me.tableDataTable2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataTable3() As DataTable3DataTable
        Get
            Return Me.tableDataTable3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataTable4() As DataTable4DataTable
        Get
            Return Me.tableDataTable4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VIC_EMP_TABLE1() As VIC_EMP_TABLE1DataTable
        Get
            Return Me.tableVIC_EMP_TABLE1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VIC_ST_TABLE1() As VIC_ST_TABLE1DataTable
        Get
            Return Me.tableVIC_ST_TABLE1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PhInputItemUnitTable() As PhInputItemUnitTableDataTable
        Get
            Return Me.tablePhInputItemUnitTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet2 = CType(MyBase.Clone,DataSet2)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
End Class
