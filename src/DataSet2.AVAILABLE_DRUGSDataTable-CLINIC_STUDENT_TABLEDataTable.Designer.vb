Option Strict Off
Option Explicit On

Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AVAILABLE_DRUGSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event AVAILABLE_DRUGSRowChanged As AVAILABLE_DRUGSRowChangeEventHandler
        
        Public Event AVAILABLE_DRUGSRowDeleting As AVAILABLE_DRUGSRowChangeEventHandler
        
        Public Event AVAILABLE_DRUGSRowDeleted As AVAILABLE_DRUGSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAVAILABLE_DRUGSRow(ByVal row As AVAILABLE_DRUGSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAVAILABLE_DRUGSRow(ByVal parentITEM_TABLERowByFK_AVAILABLE_DRUGS_ITEM_TABLE As ITEM_TABLERow, ByVal parentUNIT_TABLERowByFK_AVAILABLE_DRUGS_UNIT_TABLE As UNIT_TABLERow, ByVal QUANTITY As Integer, ByVal EX_DATE As Date, ByVal PRICE As Double, ByVal ENTRY_SN As String) As AVAILABLE_DRUGSRow
            Dim rowAVAILABLE_DRUGSRow As AVAILABLE_DRUGSRow = CType(Me.NewRow,AVAILABLE_DRUGSRow)
            rowAVAILABLE_DRUGSRow.ItemArray = New Object() {parentITEM_TABLERowByFK_AVAILABLE_DRUGS_ITEM_TABLE(0), parentUNIT_TABLERowByFK_AVAILABLE_DRUGS_UNIT_TABLE(0), QUANTITY, EX_DATE, PRICE, ENTRY_SN}
            Me.Rows.Add(rowAVAILABLE_DRUGSRow)
            Return rowAVAILABLE_DRUGSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AVAILABLE_DRUGSDataTable = CType(MyBase.Clone,AVAILABLE_DRUGSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AVAILABLE_DRUGSDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnITEM_NO = MyBase.Columns("ITEM_NO")
            Me.columnUNIT_NO = MyBase.Columns("UNIT_NO")
            Me.columnQUANTITY = MyBase.Columns("QUANTITY")
            Me.columnEX_DATE = MyBase.Columns("EX_DATE")
            Me.columnPRICE = MyBase.Columns("PRICE")
            Me.columnENTRY_SN = MyBase.Columns("ENTRY_SN")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnITEM_NO = New Global.System.Data.DataColumn("ITEM_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_NO)
            Me.columnUNIT_NO = New Global.System.Data.DataColumn("UNIT_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_NO)
            Me.columnQUANTITY = New Global.System.Data.DataColumn("QUANTITY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUANTITY)
            Me.columnEX_DATE = New Global.System.Data.DataColumn("EX_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEX_DATE)
            Me.columnPRICE = New Global.System.Data.DataColumn("PRICE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE)
            Me.columnENTRY_SN = New Global.System.Data.DataColumn("ENTRY_SN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTRY_SN)
            Me.columnITEM_NO.AllowDBNull = false
            Me.columnITEM_NO.MaxLength = 4
            Me.columnUNIT_NO.AllowDBNull = false
            Me.columnUNIT_NO.MaxLength = 3
            Me.columnQUANTITY.AllowDBNull = false
            Me.columnEX_DATE.AllowDBNull = false
            Me.columnPRICE.AllowDBNull = false
            Me.columnENTRY_SN.AllowDBNull = false
            Me.columnENTRY_SN.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAVAILABLE_DRUGSRow() As AVAILABLE_DRUGSRow
            Return CType(Me.NewRow,AVAILABLE_DRUGSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AVAILABLE_DRUGSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AVAILABLE_DRUGSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AVAILABLE_DRUGSRowChanged(Me, New AVAILABLE_DRUGSRowChangeEvent(CType(e.Row,AVAILABLE_DRUGSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AVAILABLE_DRUGSRowChanging(Me, New AVAILABLE_DRUGSRowChangeEvent(CType(e.Row,AVAILABLE_DRUGSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AVAILABLE_DRUGSRowDeleted(Me, New AVAILABLE_DRUGSRowChangeEvent(CType(e.Row,AVAILABLE_DRUGSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AVAILABLE_DRUGSRowDeleting(Me, New AVAILABLE_DRUGSRowChangeEvent(CType(e.Row,AVAILABLE_DRUGSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAVAILABLE_DRUGSRow(ByVal row As AVAILABLE_DRUGSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet2 = New DataSet2
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AVAILABLE_DRUGSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class CLINIC_EMP_TABLEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnEM_NO As Global.System.Data.DataColumn
        
        Private columnHEALTH_NO As Global.System.Data.DataColumn
        
        Private columnBLOOD_GROUB As Global.System.Data.DataColumn
        
        Private columnFAMILY_HISTORY As Global.System.Data.DataColumn
        
        Private columnALLERGIES As Global.System.Data.DataColumn
        
        Private columnPERCENTAGE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CLINIC_EMP_TABLE"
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
        Public ReadOnly Property EM_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEM_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEALTH_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEALTH_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BLOOD_GROUBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBLOOD_GROUB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAMILY_HISTORYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAMILY_HISTORY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ALLERGIESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALLERGIES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PERCENTAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERCENTAGE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CLINIC_EMP_TABLERow
            Get
                Return CType(Me.Rows(index),CLINIC_EMP_TABLERow)
            End Get
        End Property
        
        Public Event CLINIC_EMP_TABLERowChanging As CLINIC_EMP_TABLERowChangeEventHandler
        
        Public Event CLINIC_EMP_TABLERowChanged As CLINIC_EMP_TABLERowChangeEventHandler
        
        Public Event CLINIC_EMP_TABLERowDeleting As CLINIC_EMP_TABLERowChangeEventHandler
        
        Public Event CLINIC_EMP_TABLERowDeleted As CLINIC_EMP_TABLERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCLINIC_EMP_TABLERow(ByVal row As CLINIC_EMP_TABLERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCLINIC_EMP_TABLERow(ByVal EM_NO As String, ByVal HEALTH_NO As String, ByVal BLOOD_GROUB As String, ByVal FAMILY_HISTORY As String, ByVal ALLERGIES As String, ByVal PERCENTAGE As Double) As CLINIC_EMP_TABLERow
            Dim rowCLINIC_EMP_TABLERow As CLINIC_EMP_TABLERow = CType(Me.NewRow,CLINIC_EMP_TABLERow)
            rowCLINIC_EMP_TABLERow.ItemArray = New Object() {EM_NO, HEALTH_NO, BLOOD_GROUB, FAMILY_HISTORY, ALLERGIES, PERCENTAGE}
            Me.Rows.Add(rowCLINIC_EMP_TABLERow)
            Return rowCLINIC_EMP_TABLERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByHEALTH_NO(ByVal HEALTH_NO As String) As CLINIC_EMP_TABLERow
            Return CType(Me.Rows.Find(New Object() {HEALTH_NO}),CLINIC_EMP_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CLINIC_EMP_TABLEDataTable = CType(MyBase.Clone,CLINIC_EMP_TABLEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CLINIC_EMP_TABLEDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEM_NO = MyBase.Columns("EM_NO")
            Me.columnHEALTH_NO = MyBase.Columns("HEALTH_NO")
            Me.columnBLOOD_GROUB = MyBase.Columns("BLOOD_GROUB")
            Me.columnFAMILY_HISTORY = MyBase.Columns("FAMILY_HISTORY")
            Me.columnALLERGIES = MyBase.Columns("ALLERGIES")
            Me.columnPERCENTAGE = MyBase.Columns("PERCENTAGE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEM_NO = New Global.System.Data.DataColumn("EM_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEM_NO)
            Me.columnHEALTH_NO = New Global.System.Data.DataColumn("HEALTH_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEALTH_NO)
            Me.columnBLOOD_GROUB = New Global.System.Data.DataColumn("BLOOD_GROUB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBLOOD_GROUB)
            Me.columnFAMILY_HISTORY = New Global.System.Data.DataColumn("FAMILY_HISTORY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAMILY_HISTORY)
            Me.columnALLERGIES = New Global.System.Data.DataColumn("ALLERGIES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALLERGIES)
            Me.columnPERCENTAGE = New Global.System.Data.DataColumn("PERCENTAGE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERCENTAGE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnHEALTH_NO}, true))
            Me.columnEM_NO.AllowDBNull = false
            Me.columnEM_NO.MaxLength = 11
            Me.columnHEALTH_NO.AllowDBNull = false
            Me.columnHEALTH_NO.Unique = true
            Me.columnHEALTH_NO.MaxLength = 8
            Me.columnBLOOD_GROUB.AllowDBNull = false
            Me.columnBLOOD_GROUB.MaxLength = 3
            Me.columnFAMILY_HISTORY.MaxLength = 200
            Me.columnALLERGIES.MaxLength = 200
            Me.columnPERCENTAGE.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCLINIC_EMP_TABLERow() As CLINIC_EMP_TABLERow
            Return CType(Me.NewRow,CLINIC_EMP_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CLINIC_EMP_TABLERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CLINIC_EMP_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CLINIC_EMP_TABLERowChanged(Me, New CLINIC_EMP_TABLERowChangeEvent(CType(e.Row,CLINIC_EMP_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CLINIC_EMP_TABLERowChanging(Me, New CLINIC_EMP_TABLERowChangeEvent(CType(e.Row,CLINIC_EMP_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CLINIC_EMP_TABLERowDeleted(Me, New CLINIC_EMP_TABLERowChangeEvent(CType(e.Row,CLINIC_EMP_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CLINIC_EMP_TABLERowDeleting(Me, New CLINIC_EMP_TABLERowChangeEvent(CType(e.Row,CLINIC_EMP_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCLINIC_EMP_TABLERow(ByVal row As CLINIC_EMP_TABLERow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet2 = New DataSet2
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CLINIC_EMP_TABLEDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CLINIC_STUDENT_TABLEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnST_NO As Global.System.Data.DataColumn
        
        Private columnHEALTH_NO As Global.System.Data.DataColumn
        
        Private columnBLOOD_GROUP As Global.System.Data.DataColumn
        
        Private columnFAMILY_HISTORY As Global.System.Data.DataColumn
        
        Private columnALLERGIES As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CLINIC_STUDENT_TABLE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
