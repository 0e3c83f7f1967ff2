'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet2"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet2.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAVAILABLE_DRUGS = New AVAILABLE_DRUGSDataTable
        MyBase.Tables.Add(Me.tableAVAILABLE_DRUGS)
        Me.tableCLINIC_EMP_TABLE = New CLINIC_EMP_TABLEDataTable
        MyBase.Tables.Add(Me.tableCLINIC_EMP_TABLE)
        Me.tableCLINIC_STUDENT_TABLE = New CLINIC_STUDENT_TABLEDataTable
        MyBase.Tables.Add(Me.tableCLINIC_STUDENT_TABLE)
        Me.tableCLINIC_STUFF_TABLE = New CLINIC_STUFF_TABLEDataTable
        MyBase.Tables.Add(Me.tableCLINIC_STUFF_TABLE)
        Me.tableCOLLEGE_EMP_TABLE = New COLLEGE_EMP_TABLEDataTable
        MyBase.Tables.Add(Me.tableCOLLEGE_EMP_TABLE)
        Me.tableCOLLEGE_ST_TABLE = New COLLEGE_ST_TABLEDataTable
        MyBase.Tables.Add(Me.tableCOLLEGE_ST_TABLE)
        Me.tableDISTRUCT_PH_TABLE = New DISTRUCT_PH_TABLEDataTable
        MyBase.Tables.Add(Me.tableDISTRUCT_PH_TABLE)
        Me.tableENTRY_PH_TABLE = New ENTRY_PH_TABLEDataTable
        MyBase.Tables.Add(Me.tableENTRY_PH_TABLE)
        Me.tableFORM_TABLE = New FORM_TABLEDataTable
        MyBase.Tables.Add(Me.tableFORM_TABLE)
        Me.tableHEALTH_EM_TABLE = New HEALTH_EM_TABLEDataTable
        MyBase.Tables.Add(Me.tableHEALTH_EM_TABLE)
        Me.tableHEALTH_TABLE = New HEALTH_TABLEDataTable
        MyBase.Tables.Add(Me.tableHEALTH_TABLE)
        Me.tableILLNESS_TABLE = New ILLNESS_TABLEDataTable
        MyBase.Tables.Add(Me.tableILLNESS_TABLE)
        Me.tableITEM_TABLE = New ITEM_TABLEDataTable
        MyBase.Tables.Add(Me.tableITEM_TABLE)
        Me.tableOUTGOING_EMP_PH_TABLE = New OUTGOING_EMP_PH_TABLEDataTable
        MyBase.Tables.Add(Me.tableOUTGOING_EMP_PH_TABLE)
        Me.tableOUTGOING_ST_PH_TABLE = New OUTGOING_ST_PH_TABLEDataTable
        MyBase.Tables.Add(Me.tableOUTGOING_ST_PH_TABLE)
        Me.tableTREATMENT_TABLE = New TREATMENT_TABLEDataTable
        MyBase.Tables.Add(Me.tableTREATMENT_TABLE)
        Me.tableUNIT_TABLE = New UNIT_TABLEDataTable
        MyBase.Tables.Add(Me.tableUNIT_TABLE)
        Me.tableVIC_EMP_TABLE = New VIC_EMP_TABLEDataTable
        MyBase.Tables.Add(Me.tableVIC_EMP_TABLE)
        Me.tableVIC_ST_TABLE = New VIC_ST_TABLEDataTable
        MyBase.Tables.Add(Me.tableVIC_ST_TABLE)
        Me.tableDataTable1 = New DataTable1DataTable
        MyBase.Tables.Add(Me.tableDataTable1)
        Me.tableDataTable2 = New DataTable2DataTable
        MyBase.Tables.Add(Me.tableDataTable2)
        Me.tableDataTable3 = New DataTable3DataTable
        MyBase.Tables.Add(Me.tableDataTable3)
        Me.tableDataTable4 = New DataTable4DataTable
        MyBase.Tables.Add(Me.tableDataTable4)
        Me.tableVIC_EMP_TABLE1 = New VIC_EMP_TABLE1DataTable
        MyBase.Tables.Add(Me.tableVIC_EMP_TABLE1)
        Me.tableVIC_ST_TABLE1 = New VIC_ST_TABLE1DataTable
        MyBase.Tables.Add(Me.tableVIC_ST_TABLE1)
        Me.tablePhInputItemUnitTable = New PhInputItemUnitTableDataTable
        MyBase.Tables.Add(Me.tablePhInputItemUnitTable)
        Me.relationFK_VIC_ST_TABLE_CLINIC_STUDENT_TABLE = New Global.System.Data.DataRelation("FK_VIC_ST_TABLE_CLINIC_STUDENT_TABLE", New Global.System.Data.DataColumn() {Me.tableCLINIC_STUDENT_TABLE.HEALTH_NOColumn}, New Global.System.Data.DataColumn() {Me.tableVIC_ST_TABLE.HEALTH_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_VIC_ST_TABLE_CLINIC_STUDENT_TABLE)
        Me.relationFK_VIC_EMP_TABLE_CLINIC_EMP_TABLE = New Global.System.Data.DataRelation("FK_VIC_EMP_TABLE_CLINIC_EMP_TABLE", New Global.System.Data.DataColumn() {Me.tableCLINIC_EMP_TABLE.HEALTH_NOColumn}, New Global.System.Data.DataColumn() {Me.tableVIC_EMP_TABLE.HEALTH_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_VIC_EMP_TABLE_CLINIC_EMP_TABLE)
        Me.relationFK_OUTGOING_ST_PH_TABLE_UNIT_TABLE = New Global.System.Data.DataRelation("FK_OUTGOING_ST_PH_TABLE_UNIT_TABLE", New Global.System.Data.DataColumn() {Me.tableUNIT_TABLE.UNIT_NOColumn}, New Global.System.Data.DataColumn() {Me.tableOUTGOING_ST_PH_TABLE.UNIT_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_OUTGOING_ST_PH_TABLE_UNIT_TABLE)
        Me.relationFK_OUTGOING_ST_PH_TABLE_ITEM_TABLE = New Global.System.Data.DataRelation("FK_OUTGOING_ST_PH_TABLE_ITEM_TABLE", New Global.System.Data.DataColumn() {Me.tableITEM_TABLE.ITEM_NOColumn}, New Global.System.Data.DataColumn() {Me.tableOUTGOING_ST_PH_TABLE.ITEM_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_OUTGOING_ST_PH_TABLE_ITEM_TABLE)
        Me.relationFK_OUTGOING_ST_PH_TABLE_CLINIC_STUFF_TABLE = New Global.System.Data.DataRelation("FK_OUTGOING_ST_PH_TABLE_CLINIC_STUFF_TABLE", New Global.System.Data.DataColumn() {Me.tableCLINIC_STUFF_TABLE.EM_NOColumn}, New Global.System.Data.DataColumn() {Me.tableOUTGOING_ST_PH_TABLE.EM_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_OUTGOING_ST_PH_TABLE_CLINIC_STUFF_TABLE)
        Me.relationFK_OUTGOING_ST_PH_TABLE_CLINIC_STUDENT_TABLE = New Global.System.Data.DataRelation("FK_OUTGOING_ST_PH_TABLE_CLINIC_STUDENT_TABLE", New Global.System.Data.DataColumn() {Me.tableCLINIC_STUDENT_TABLE.HEALTH_NOColumn}, New Global.System.Data.DataColumn() {Me.tableOUTGOING_ST_PH_TABLE.HEALTH_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_OUTGOING_ST_PH_TABLE_CLINIC_STUDENT_TABLE)
        Me.relationFK_OUTGOING_EMP_PH_TABLE_UNIT_TABLE = New Global.System.Data.DataRelation("FK_OUTGOING_EMP_PH_TABLE_UNIT_TABLE", New Global.System.Data.DataColumn() {Me.tableUNIT_TABLE.UNIT_NOColumn}, New Global.System.Data.DataColumn() {Me.tableOUTGOING_EMP_PH_TABLE.UNIT_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_OUTGOING_EMP_PH_TABLE_UNIT_TABLE)
        Me.relationFK_OUTGOING_EMP_PH_TABLE_ITEM_TABLE = New Global.System.Data.DataRelation("FK_OUTGOING_EMP_PH_TABLE_ITEM_TABLE", New Global.System.Data.DataColumn() {Me.tableITEM_TABLE.ITEM_NOColumn}, New Global.System.Data.DataColumn() {Me.tableOUTGOING_EMP_PH_TABLE.ITEM_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_OUTGOING_EMP_PH_TABLE_ITEM_TABLE)
        Me.relationFK_OUTGOING_EMP_PH_TABLE_CLINIC_STUFF_TABLE = New Global.System.Data.DataRelation("FK_OUTGOING_EMP_PH_TABLE_CLINIC_STUFF_TABLE", New Global.System.Data.DataColumn() {Me.tableCLINIC_STUFF_TABLE.EM_NOColumn}, New Global.System.Data.DataColumn() {Me.tableOUTGOING_EMP_PH_TABLE.EM_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_OUTGOING_EMP_PH_TABLE_CLINIC_STUFF_TABLE)
        Me.relationFK_OUTGOING_EMP_PH_TABLE_CLINIC_EMP_TABLE = New Global.System.Data.DataRelation("FK_OUTGOING_EMP_PH_TABLE_CLINIC_EMP_TABLE", New Global.System.Data.DataColumn() {Me.tableCLINIC_EMP_TABLE.HEALTH_NOColumn}, New Global.System.Data.DataColumn() {Me.tableOUTGOING_EMP_PH_TABLE.HEALTH_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_OUTGOING_EMP_PH_TABLE_CLINIC_EMP_TABLE)
        Me.relationFK_HEALTH_TABLE_TREATMENT_TABLE = New Global.System.Data.DataRelation("FK_HEALTH_TABLE_TREATMENT_TABLE", New Global.System.Data.DataColumn() {Me.tableTREATMENT_TABLE.T_NOColumn}, New Global.System.Data.DataColumn() {Me.tableHEALTH_TABLE.T_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_HEALTH_TABLE_TREATMENT_TABLE)
        Me.relationFK_HEALTH_TABLE_ILLNESS_TABLE = New Global.System.Data.DataRelation("FK_HEALTH_TABLE_ILLNESS_TABLE", New Global.System.Data.DataColumn() {Me.tableILLNESS_TABLE.ILL_NOColumn}, New Global.System.Data.DataColumn() {Me.tableHEALTH_TABLE.ILL_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_HEALTH_TABLE_ILLNESS_TABLE)
        Me.relationFK_HEALTH_TABLE_CLINIC_STUFF_TABLE = New Global.System.Data.DataRelation("FK_HEALTH_TABLE_CLINIC_STUFF_TABLE", New Global.System.Data.DataColumn() {Me.tableCLINIC_STUFF_TABLE.EM_NOColumn}, New Global.System.Data.DataColumn() {Me.tableHEALTH_TABLE.EM_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_HEALTH_TABLE_CLINIC_STUFF_TABLE)
        Me.relationFK_HEALTH_TABLE_CLINIC_STUDENT_TABLE = New Global.System.Data.DataRelation("FK_HEALTH_TABLE_CLINIC_STUDENT_TABLE", New Global.System.Data.DataColumn() {Me.tableCLINIC_STUDENT_TABLE.HEALTH_NOColumn}, New Global.System.Data.DataColumn() {Me.tableHEALTH_TABLE.HEALTH_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_HEALTH_TABLE_CLINIC_STUDENT_TABLE)
        Me.relationFK_HEALTH_EM_TABLE_TREATMENT_TABLE = New Global.System.Data.DataRelation("FK_HEALTH_EM_TABLE_TREATMENT_TABLE", New Global.System.Data.DataColumn() {Me.tableTREATMENT_TABLE.T_NOColumn}, New Global.System.Data.DataColumn() {Me.tableHEALTH_EM_TABLE.T_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_HEALTH_EM_TABLE_TREATMENT_TABLE)
        Me.relationFK_HEALTH_EM_TABLE_ILLNESS_TABLE = New Global.System.Data.DataRelation("FK_HEALTH_EM_TABLE_ILLNESS_TABLE", New Global.System.Data.DataColumn() {Me.tableILLNESS_TABLE.ILL_NOColumn}, New Global.System.Data.DataColumn() {Me.tableHEALTH_EM_TABLE.ILL_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_HEALTH_EM_TABLE_ILLNESS_TABLE)
        Me.relationFK_HEALTH_EM_TABLE_CLINIC_STUFF_TABLE = New Global.System.Data.DataRelation("FK_HEALTH_EM_TABLE_CLINIC_STUFF_TABLE", New Global.System.Data.DataColumn() {Me.tableCLINIC_STUFF_TABLE.EM_NOColumn}, New Global.System.Data.DataColumn() {Me.tableHEALTH_EM_TABLE.E_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_HEALTH_EM_TABLE_CLINIC_STUFF_TABLE)
        Me.relationFK_FORM_TABLE_CLINIC_STUDENT_TABLE = New Global.System.Data.DataRelation("FK_FORM_TABLE_CLINIC_STUDENT_TABLE", New Global.System.Data.DataColumn() {Me.tableCLINIC_STUDENT_TABLE.HEALTH_NOColumn}, New Global.System.Data.DataColumn() {Me.tableFORM_TABLE.HEALTH_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_FORM_TABLE_CLINIC_STUDENT_TABLE)
        Me.relationFK_ENTRY_PH_TABLE_UNIT_TABLE = New Global.System.Data.DataRelation("FK_ENTRY_PH_TABLE_UNIT_TABLE", New Global.System.Data.DataColumn() {Me.tableUNIT_TABLE.UNIT_NOColumn}, New Global.System.Data.DataColumn() {Me.tableENTRY_PH_TABLE.UNIT_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_ENTRY_PH_TABLE_UNIT_TABLE)
        Me.relationFK_ENTRY_PH_TABLE_ITEM_TABLE = New Global.System.Data.DataRelation("FK_ENTRY_PH_TABLE_ITEM_TABLE", New Global.System.Data.DataColumn() {Me.tableITEM_TABLE.ITEM_NOColumn}, New Global.System.Data.DataColumn() {Me.tableENTRY_PH_TABLE.ITEM_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_ENTRY_PH_TABLE_ITEM_TABLE)
        Me.relationFK_DISTRUCT_PH_TABLE_UNIT_TABLE = New Global.System.Data.DataRelation("FK_DISTRUCT_PH_TABLE_UNIT_TABLE", New Global.System.Data.DataColumn() {Me.tableUNIT_TABLE.UNIT_NOColumn}, New Global.System.Data.DataColumn() {Me.tableDISTRUCT_PH_TABLE.UNIT_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_DISTRUCT_PH_TABLE_UNIT_TABLE)
        Me.relationFK_DISTRUCT_PH_TABLE_ITEM_TABLE = New Global.System.Data.DataRelation("FK_DISTRUCT_PH_TABLE_ITEM_TABLE", New Global.System.Data.DataColumn() {Me.tableITEM_TABLE.ITEM_NOColumn}, New Global.System.Data.DataColumn() {Me.tableDISTRUCT_PH_TABLE.ITEM_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_DISTRUCT_PH_TABLE_ITEM_TABLE)
        Me.relationFK_DISTRUCT_PH_TABLE_CLINIC_STUFF_TABLE = New Global.System.Data.DataRelation("FK_DISTRUCT_PH_TABLE_CLINIC_STUFF_TABLE", New Global.System.Data.DataColumn() {Me.tableCLINIC_STUFF_TABLE.EM_NOColumn}, New Global.System.Data.DataColumn() {Me.tableDISTRUCT_PH_TABLE.EM_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_DISTRUCT_PH_TABLE_CLINIC_STUFF_TABLE)
        Me.relationFK_AVAILABLE_DRUGS_UNIT_TABLE = New Global.System.Data.DataRelation("FK_AVAILABLE_DRUGS_UNIT_TABLE", New Global.System.Data.DataColumn() {Me.tableUNIT_TABLE.UNIT_NOColumn}, New Global.System.Data.DataColumn() {Me.tableAVAILABLE_DRUGS.UNIT_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_AVAILABLE_DRUGS_UNIT_TABLE)
        Me.relationFK_AVAILABLE_DRUGS_ITEM_TABLE = New Global.System.Data.DataRelation("FK_AVAILABLE_DRUGS_ITEM_TABLE", New Global.System.Data.DataColumn() {Me.tableITEM_TABLE.ITEM_NOColumn}, New Global.System.Data.DataColumn() {Me.tableAVAILABLE_DRUGS.ITEM_NOColumn}, false)
        Me.Relations.Add(Me.relationFK_AVAILABLE_DRUGS_ITEM_TABLE)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAVAILABLE_DRUGS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCLINIC_EMP_TABLE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCLINIC_STUDENT_TABLE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCLINIC_STUFF_TABLE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCOLLEGE_EMP_TABLE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCOLLEGE_ST_TABLE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDISTRUCT_PH_TABLE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeENTRY_PH_TABLE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFORM_TABLE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeHEALTH_EM_TABLE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeHEALTH_TABLE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeILLNESS_TABLE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeITEM_TABLE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOUTGOING_EMP_PH_TABLE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOUTGOING_ST_PH_TABLE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTREATMENT_TABLE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUNIT_TABLE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVIC_EMP_TABLE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVIC_ST_TABLE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDataTable1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDataTable2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDataTable3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDataTable4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVIC_EMP_TABLE1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVIC_ST_TABLE1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePhInputItemUnitTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet2 = New DataSet2
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AVAILABLE_DRUGSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnITEM_NO As Global.System.Data.DataColumn
        
        Private columnUNIT_NO As Global.System.Data.DataColumn
        
        Private columnQUANTITY As Global.System.Data.DataColumn
        
        Private columnEX_DATE As Global.System.Data.DataColumn
        
        Private columnPRICE As Global.System.Data.DataColumn
        
        Private columnENTRY_SN As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AVAILABLE_DRUGS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITEM_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UNIT_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNIT_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QUANTITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUANTITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EX_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEX_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ENTRY_SNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnENTRY_SN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AVAILABLE_DRUGSRow
            Get
                Return CType(Me.Rows(index),AVAILABLE_DRUGSRow)
            End Get
        End Property
        
        Public Event AVAILABLE_DRUGSRowChanging As AVAILABLE_DRUGSRowChangeEventHandler
        
    End Class
    
End Class
