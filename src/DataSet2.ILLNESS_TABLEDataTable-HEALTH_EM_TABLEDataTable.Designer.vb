Option Strict Off
Option Explicit On

Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ILLNESS_TABLEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnILL_NO As Global.System.Data.DataColumn
        
        Private columnILL_NAME As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ILLNESS_TABLE"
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
        Public ReadOnly Property ILL_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnILL_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ILL_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnILL_NAME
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ILLNESS_TABLERow
            Get
                Return CType(Me.Rows(index),ILLNESS_TABLERow)
            End Get
        End Property
        
        Public Event ILLNESS_TABLERowChanging As ILLNESS_TABLERowChangeEventHandler
        
        Public Event ILLNESS_TABLERowChanged As ILLNESS_TABLERowChangeEventHandler
        
        Public Event ILLNESS_TABLERowDeleting As ILLNESS_TABLERowChangeEventHandler
        
        Public Event ILLNESS_TABLERowDeleted As ILLNESS_TABLERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddILLNESS_TABLERow(ByVal row As ILLNESS_TABLERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddILLNESS_TABLERow(ByVal ILL_NO As String, ByVal ILL_NAME As String) As ILLNESS_TABLERow
            Dim rowILLNESS_TABLERow As ILLNESS_TABLERow = CType(Me.NewRow,ILLNESS_TABLERow)
            Dim columnValuesArray() As Object = New Object() {ILL_NO, ILL_NAME}
            rowILLNESS_TABLERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowILLNESS_TABLERow)
            Return rowILLNESS_TABLERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByILL_NO(ByVal ILL_NO As String) As ILLNESS_TABLERow
            Return CType(Me.Rows.Find(New Object() {ILL_NO}),ILLNESS_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class HEALTH_TABLEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnHEALTH_NO As Global.System.Data.DataColumn
        
        Private columnILL_NO As Global.System.Data.DataColumn
        
        Private columnT_NO As Global.System.Data.DataColumn
        
        Private columnVISTE_DATE As Global.System.Data.DataColumn
        
        Private columnEM_NO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "HEALTH_TABLE"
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
        Public ReadOnly Property HEALTH_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEALTH_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ILL_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnILL_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VISTE_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVISTE_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EM_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEM_NO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As HEALTH_TABLERow
            Get
                Return CType(Me.Rows(index),HEALTH_TABLERow)
            End Get
        End Property
        
        Public Event HEALTH_TABLERowChanging As HEALTH_TABLERowChangeEventHandler
        
        Public Event HEALTH_TABLERowChanged As HEALTH_TABLERowChangeEventHandler
        
        Public Event HEALTH_TABLERowDeleting As HEALTH_TABLERowChangeEventHandler
        
        Public Event HEALTH_TABLERowDeleted As HEALTH_TABLERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddHEALTH_TABLERow(ByVal row As HEALTH_TABLERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddHEALTH_TABLERow(ByVal parentCLINIC_STUDENT_TABLERowByFK_HEALTH_TABLE_CLINIC_STUDENT_TABLE As CLINIC_STUDENT_TABLERow, ByVal parentILLNESS_TABLERowByFK_HEALTH_TABLE_ILLNESS_TABLE As ILLNESS_TABLERow, ByVal parentTREATMENT_TABLERowByFK_HEALTH_TABLE_TREATMENT_TABLE As TREATMENT_TABLERow, ByVal VISTE_DATE As Date, ByVal parentCLINIC_STUFF_TABLERowByFK_HEALTH_TABLE_CLINIC_STUFF_TABLE As CLINIC_STUFF_TABLERow) As HEALTH_TABLERow
            Dim rowHEALTH_TABLERow As HEALTH_TABLERow = CType(Me.NewRow,HEALTH_TABLERow)
            Dim columnValuesArray() As Object = New Object() {parentCLINIC_STUDENT_TABLERowByFK_HEALTH_TABLE_CLINIC_STUDENT_TABLE(1), parentILLNESS_TABLERowByFK_HEALTH_TABLE_ILLNESS_TABLE(0), parentTREATMENT_TABLERowByFK_HEALTH_TABLE_TREATMENT_TABLE(0), VISTE_DATE, parentCLINIC_STUFF_TABLERowByFK_HEALTH_TABLE_CLINIC_STUFF_TABLE(0)}
            rowHEALTH_TABLERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowHEALTH_TABLERow)
            Return rowHEALTH_TABLERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As HEALTH_TABLEDataTable = CType(MyBase.Clone,HEALTH_TABLEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New HEALTH_TABLEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnHEALTH_NO = MyBase.Columns("HEALTH_NO")
            Me.columnILL_NO = MyBase.Columns("ILL_NO")
            Me.columnT_NO = MyBase.Columns("T_NO")
            Me.columnVISTE_DATE = MyBase.Columns("VISTE_DATE")
            Me.columnEM_NO = MyBase.Columns("EM_NO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnHEALTH_NO = New Global.System.Data.DataColumn("HEALTH_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEALTH_NO)
            Me.columnILL_NO = New Global.System.Data.DataColumn("ILL_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnILL_NO)
            Me.columnT_NO = New Global.System.Data.DataColumn("T_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_NO)
            Me.columnVISTE_DATE = New Global.System.Data.DataColumn("VISTE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVISTE_DATE)
            Me.columnEM_NO = New Global.System.Data.DataColumn("EM_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEM_NO)
            Me.columnHEALTH_NO.AllowDBNull = false
            Me.columnHEALTH_NO.MaxLength = 8
            Me.columnILL_NO.AllowDBNull = false
            Me.columnILL_NO.MaxLength = 4
            Me.columnT_NO.AllowDBNull = false
            Me.columnT_NO.MaxLength = 3
            Me.columnVISTE_DATE.AllowDBNull = false
            Me.columnEM_NO.AllowDBNull = false
            Me.columnEM_NO.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewHEALTH_TABLERow() As HEALTH_TABLERow
            Return CType(Me.NewRow,HEALTH_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New HEALTH_TABLERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HEALTH_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent HEALTH_TABLERowChanged(Me, New HEALTH_TABLERowChangeEvent(CType(e.Row,HEALTH_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent HEALTH_TABLERowChanging(Me, New HEALTH_TABLERowChangeEvent(CType(e.Row,HEALTH_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent HEALTH_TABLERowDeleted(Me, New HEALTH_TABLERowChangeEvent(CType(e.Row,HEALTH_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent HEALTH_TABLERowDeleting(Me, New HEALTH_TABLERowChangeEvent(CType(e.Row,HEALTH_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveHEALTH_TABLERow(ByVal row As HEALTH_TABLERow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet2 = New DataSet2()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "HEALTH_TABLEDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    Partial Public Class HEALTH_EM_TABLEDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New HEALTH_EM_TABLEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnHEALTH_NO = MyBase.Columns("HEALTH_NO")
            Me.columnILL_NO = MyBase.Columns("ILL_NO")
            Me.columnT_NO = MyBase.Columns("T_NO")
            Me.columnVISTE_DATE = MyBase.Columns("VISTE_DATE")
            Me.columnE_NO = MyBase.Columns("E_NO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnHEALTH_NO = New Global.System.Data.DataColumn("HEALTH_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEALTH_NO)
            Me.columnILL_NO = New Global.System.Data.DataColumn("ILL_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnILL_NO)
            Me.columnT_NO = New Global.System.Data.DataColumn("T_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_NO)
            Me.columnVISTE_DATE = New Global.System.Data.DataColumn("VISTE_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVISTE_DATE)
            Me.columnE_NO = New Global.System.Data.DataColumn("E_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_NO)
            Me.columnHEALTH_NO.AllowDBNull = false
            Me.columnHEALTH_NO.MaxLength = 8
            Me.columnILL_NO.AllowDBNull = false
            Me.columnILL_NO.MaxLength = 4
            Me.columnT_NO.AllowDBNull = false
            Me.columnT_NO.MaxLength = 3
            Me.columnVISTE_DATE.AllowDBNull = false
            Me.columnE_NO.AllowDBNull = false
            Me.columnE_NO.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewHEALTH_EM_TABLERow() As HEALTH_EM_TABLERow
            Return CType(Me.NewRow,HEALTH_EM_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New HEALTH_EM_TABLERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HEALTH_EM_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent HEALTH_EM_TABLERowChanged(Me, New HEALTH_EM_TABLERowChangeEvent(CType(e.Row,HEALTH_EM_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent HEALTH_EM_TABLERowChanging(Me, New HEALTH_EM_TABLERowChangeEvent(CType(e.Row,HEALTH_EM_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent HEALTH_EM_TABLERowDeleted(Me, New HEALTH_EM_TABLERowChangeEvent(CType(e.Row,HEALTH_EM_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent HEALTH_EM_TABLERowDeleting(Me, New HEALTH_EM_TABLERowChangeEvent(CType(e.Row,HEALTH_EM_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveHEALTH_EM_TABLERow(ByVal row As HEALTH_EM_TABLERow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet2 = New DataSet2()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "HEALTH_EM_TABLEDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
End Class
