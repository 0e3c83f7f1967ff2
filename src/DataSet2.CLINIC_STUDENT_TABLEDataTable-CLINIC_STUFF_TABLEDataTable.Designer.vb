Option Strict Off
Option Explicit On

Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CLINIC_STUDENT_TABLEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property ST_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnST_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HEALTH_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEALTH_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BLOOD_GROUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBLOOD_GROUP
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
        
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CLINIC_STUDENT_TABLERow
            Get
                Return CType(Me.Rows(index),CLINIC_STUDENT_TABLERow)
            End Get
        End Property
        
        Public Event CLINIC_STUDENT_TABLERowChanging As CLINIC_STUDENT_TABLERowChangeEventHandler
        
        Public Event CLINIC_STUDENT_TABLERowChanged As CLINIC_STUDENT_TABLERowChangeEventHandler
        
        Public Event CLINIC_STUDENT_TABLERowDeleting As CLINIC_STUDENT_TABLERowChangeEventHandler
        
        Public Event CLINIC_STUDENT_TABLERowDeleted As CLINIC_STUDENT_TABLERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCLINIC_STUDENT_TABLERow(ByVal row As CLINIC_STUDENT_TABLERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCLINIC_STUDENT_TABLERow(ByVal ST_NO As String, ByVal HEALTH_NO As String, ByVal BLOOD_GROUP As String, ByVal FAMILY_HISTORY As String, ByVal ALLERGIES As String) As CLINIC_STUDENT_TABLERow
            Dim rowCLINIC_STUDENT_TABLERow As CLINIC_STUDENT_TABLERow = CType(Me.NewRow,CLINIC_STUDENT_TABLERow)
            Dim columnValuesArray() As Object = New Object() {ST_NO, HEALTH_NO, BLOOD_GROUP, FAMILY_HISTORY, ALLERGIES}
            rowCLINIC_STUDENT_TABLERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCLINIC_STUDENT_TABLERow)
            Return rowCLINIC_STUDENT_TABLERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByHEALTH_NO(ByVal HEALTH_NO As String) As CLINIC_STUDENT_TABLERow
            Return CType(Me.Rows.Find(New Object() {HEALTH_NO}),CLINIC_STUDENT_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CLINIC_STUDENT_TABLEDataTable = CType(MyBase.Clone,CLINIC_STUDENT_TABLEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CLINIC_STUDENT_TABLEDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnST_NO = MyBase.Columns("ST_NO")
            Me.columnHEALTH_NO = MyBase.Columns("HEALTH_NO")
            Me.columnBLOOD_GROUP = MyBase.Columns("BLOOD_GROUP")
            Me.columnFAMILY_HISTORY = MyBase.Columns("FAMILY_HISTORY")
            Me.columnALLERGIES = MyBase.Columns("ALLERGIES")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnST_NO = New Global.System.Data.DataColumn("ST_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_NO)
            Me.columnHEALTH_NO = New Global.System.Data.DataColumn("HEALTH_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEALTH_NO)
            Me.columnBLOOD_GROUP = New Global.System.Data.DataColumn("BLOOD_GROUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBLOOD_GROUP)
            Me.columnFAMILY_HISTORY = New Global.System.Data.DataColumn("FAMILY_HISTORY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAMILY_HISTORY)
            Me.columnALLERGIES = New Global.System.Data.DataColumn("ALLERGIES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALLERGIES)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnHEALTH_NO}, true))
            Me.columnST_NO.AllowDBNull = false
            Me.columnST_NO.MaxLength = 11
            Me.columnHEALTH_NO.AllowDBNull = false
            Me.columnHEALTH_NO.Unique = true
            Me.columnHEALTH_NO.MaxLength = 8
            Me.columnBLOOD_GROUP.AllowDBNull = false
            Me.columnBLOOD_GROUP.MaxLength = 3
            Me.columnFAMILY_HISTORY.MaxLength = 200
            Me.columnALLERGIES.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCLINIC_STUDENT_TABLERow() As CLINIC_STUDENT_TABLERow
            Return CType(Me.NewRow,CLINIC_STUDENT_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CLINIC_STUDENT_TABLERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CLINIC_STUDENT_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CLINIC_STUDENT_TABLERowChanged(Me, New CLINIC_STUDENT_TABLERowChangeEvent(CType(e.Row,CLINIC_STUDENT_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CLINIC_STUDENT_TABLERowChanging(Me, New CLINIC_STUDENT_TABLERowChangeEvent(CType(e.Row,CLINIC_STUDENT_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CLINIC_STUDENT_TABLERowDeleted(Me, New CLINIC_STUDENT_TABLERowChangeEvent(CType(e.Row,CLINIC_STUDENT_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CLINIC_STUDENT_TABLERowDeleting(Me, New CLINIC_STUDENT_TABLERowChangeEvent(CType(e.Row,CLINIC_STUDENT_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCLINIC_STUDENT_TABLERow(ByVal row As CLINIC_STUDENT_TABLERow)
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
            attribute2.FixedValue = "CLINIC_STUDENT_TABLEDataTable"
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
    Partial Public Class CLINIC_STUFF_TABLEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnEM_NO As Global.System.Data.DataColumn
        
        Private columnEM_NAME As Global.System.Data.DataColumn
        
        Private columnJOB_TITLE As Global.System.Data.DataColumn
        
        Private columnEM_POWER As Global.System.Data.DataColumn
        
        Private columnEM_PASS As Global.System.Data.DataColumn
        
        Private columnEM_ID As Global.System.Data.DataColumn
        
        Private columnACTIVE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CLINIC_STUFF_TABLE"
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
        Public ReadOnly Property EM_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEM_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JOB_TITLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_TITLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EM_POWERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEM_POWER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EM_PASSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEM_PASS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EM_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEM_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACTIVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACTIVE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CLINIC_STUFF_TABLERow
            Get
                Return CType(Me.Rows(index),CLINIC_STUFF_TABLERow)
            End Get
        End Property
        
        Public Event CLINIC_STUFF_TABLERowChanging As CLINIC_STUFF_TABLERowChangeEventHandler
        
        Public Event CLINIC_STUFF_TABLERowChanged As CLINIC_STUFF_TABLERowChangeEventHandler
        
        Public Event CLINIC_STUFF_TABLERowDeleting As CLINIC_STUFF_TABLERowChangeEventHandler
        
        Public Event CLINIC_STUFF_TABLERowDeleted As CLINIC_STUFF_TABLERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCLINIC_STUFF_TABLERow(ByVal row As CLINIC_STUFF_TABLERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCLINIC_STUFF_TABLERow(ByVal EM_NO As String, ByVal EM_NAME As String, ByVal JOB_TITLE As String, ByVal EM_POWER As Byte, ByVal EM_PASS As String, ByVal EM_ID As String, ByVal ACTIVE As Byte) As CLINIC_STUFF_TABLERow
            Dim rowCLINIC_STUFF_TABLERow As CLINIC_STUFF_TABLERow = CType(Me.NewRow,CLINIC_STUFF_TABLERow)
            Dim columnValuesArray() As Object = New Object() {EM_NO, EM_NAME, JOB_TITLE, EM_POWER, EM_PASS, EM_ID, ACTIVE}
            rowCLINIC_STUFF_TABLERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCLINIC_STUFF_TABLERow)
            Return rowCLINIC_STUFF_TABLERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByEM_NO(ByVal EM_NO As String) As CLINIC_STUFF_TABLERow
            Return CType(Me.Rows.Find(New Object() {EM_NO}),CLINIC_STUFF_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CLINIC_STUFF_TABLEDataTable = CType(MyBase.Clone,CLINIC_STUFF_TABLEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CLINIC_STUFF_TABLEDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEM_NO = MyBase.Columns("EM_NO")
            Me.columnEM_NAME = MyBase.Columns("EM_NAME")
            Me.columnJOB_TITLE = MyBase.Columns("JOB_TITLE")
            Me.columnEM_POWER = MyBase.Columns("EM_POWER")
            Me.columnEM_PASS = MyBase.Columns("EM_PASS")
            Me.columnEM_ID = MyBase.Columns("EM_ID")
            Me.columnACTIVE = MyBase.Columns("ACTIVE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEM_NO = New Global.System.Data.DataColumn("EM_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEM_NO)
            Me.columnEM_NAME = New Global.System.Data.DataColumn("EM_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEM_NAME)
            Me.columnJOB_TITLE = New Global.System.Data.DataColumn("JOB_TITLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_TITLE)
            Me.columnEM_POWER = New Global.System.Data.DataColumn("EM_POWER", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEM_POWER)
            Me.columnEM_PASS = New Global.System.Data.DataColumn("EM_PASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEM_PASS)
            Me.columnEM_ID = New Global.System.Data.DataColumn("EM_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEM_ID)
            Me.columnACTIVE = New Global.System.Data.DataColumn("ACTIVE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACTIVE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEM_NO}, true))
            Me.columnEM_NO.AllowDBNull = false
            Me.columnEM_NO.Unique = true
            Me.columnEM_NO.MaxLength = 4
            Me.columnEM_NAME.AllowDBNull = false
            Me.columnEM_NAME.MaxLength = 50
            Me.columnJOB_TITLE.AllowDBNull = false
            Me.columnJOB_TITLE.MaxLength = 50
            Me.columnEM_POWER.AllowDBNull = false
            Me.columnEM_PASS.AllowDBNull = false
            Me.columnEM_PASS.MaxLength = 7
            Me.columnEM_ID.AllowDBNull = false
            Me.columnEM_ID.MaxLength = 10
            Me.columnACTIVE.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCLINIC_STUFF_TABLERow() As CLINIC_STUFF_TABLERow
            Return CType(Me.NewRow,CLINIC_STUFF_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CLINIC_STUFF_TABLERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CLINIC_STUFF_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CLINIC_STUFF_TABLERowChanged(Me, New CLINIC_STUFF_TABLERowChangeEvent(CType(e.Row,CLINIC_STUFF_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CLINIC_STUFF_TABLERowChanging(Me, New CLINIC_STUFF_TABLERowChangeEvent(CType(e.Row,CLINIC_STUFF_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CLINIC_STUFF_TABLERowDeleted(Me, New CLINIC_STUFF_TABLERowChangeEvent(CType(e.Row,CLINIC_STUFF_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CLINIC_STUFF_TABLERowDeleting(Me, New CLINIC_STUFF_TABLERowChangeEvent(CType(e.Row,CLINIC_STUFF_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCLINIC_STUFF_TABLERow(ByVal row As CLINIC_STUFF_TABLERow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
