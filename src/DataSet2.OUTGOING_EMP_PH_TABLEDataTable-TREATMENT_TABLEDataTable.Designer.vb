Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OUTGOING_EMP_PH_TABLEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Shadows Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OUTGOING_EMP_PH_TABLEDataTable = CType(MyBase.Clone,OUTGOING_EMP_PH_TABLEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OUTGOING_EMP_PH_TABLEDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnHEALTH_NO = MyBase.Columns("HEALTH_NO")
            Me.columnOUT_DATE = MyBase.Columns("OUT_DATE")
            Me.columnUNIT_NO = MyBase.Columns("UNIT_NO")
            Me.columnITEM_NO = MyBase.Columns("ITEM_NO")
            Me.columnQUANTITY = MyBase.Columns("QUANTITY")
            Me.columnEM_NO = MyBase.Columns("EM_NO")
            Me.columnENTRY_SN = MyBase.Columns("ENTRY_SN")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnHEALTH_NO = New Global.System.Data.DataColumn("HEALTH_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEALTH_NO)
            Me.columnOUT_DATE = New Global.System.Data.DataColumn("OUT_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOUT_DATE)
            Me.columnUNIT_NO = New Global.System.Data.DataColumn("UNIT_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_NO)
            Me.columnITEM_NO = New Global.System.Data.DataColumn("ITEM_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_NO)
            Me.columnQUANTITY = New Global.System.Data.DataColumn("QUANTITY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUANTITY)
            Me.columnEM_NO = New Global.System.Data.DataColumn("EM_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEM_NO)
            Me.columnENTRY_SN = New Global.System.Data.DataColumn("ENTRY_SN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTRY_SN)
            Me.columnHEALTH_NO.AllowDBNull = false
            Me.columnHEALTH_NO.MaxLength = 8
            Me.columnOUT_DATE.AllowDBNull = false
            Me.columnUNIT_NO.AllowDBNull = false
            Me.columnUNIT_NO.MaxLength = 3
            Me.columnITEM_NO.AllowDBNull = false
            Me.columnITEM_NO.MaxLength = 4
            Me.columnQUANTITY.AllowDBNull = false
            Me.columnEM_NO.AllowDBNull = false
            Me.columnEM_NO.MaxLength = 4
            Me.columnENTRY_SN.AllowDBNull = false
            Me.columnENTRY_SN.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOUTGOING_EMP_PH_TABLERow() As OUTGOING_EMP_PH_TABLERow
            Return CType(Me.NewRow,OUTGOING_EMP_PH_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OUTGOING_EMP_PH_TABLERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OUTGOING_EMP_PH_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent OUTGOING_EMP_PH_TABLERowChanged(Me, New OUTGOING_EMP_PH_TABLERowChangeEvent(CType(e.Row,OUTGOING_EMP_PH_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent OUTGOING_EMP_PH_TABLERowChanging(Me, New OUTGOING_EMP_PH_TABLERowChangeEvent(CType(e.Row,OUTGOING_EMP_PH_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent OUTGOING_EMP_PH_TABLERowDeleted(Me, New OUTGOING_EMP_PH_TABLERowChangeEvent(CType(e.Row,OUTGOING_EMP_PH_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent OUTGOING_EMP_PH_TABLERowDeleting(Me, New OUTGOING_EMP_PH_TABLERowChangeEvent(CType(e.Row,OUTGOING_EMP_PH_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOUTGOING_EMP_PH_TABLERow(ByVal row As OUTGOING_EMP_PH_TABLERow)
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
            attribute2.FixedValue = "OUTGOING_EMP_PH_TABLEDataTable"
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
    Partial Public Class OUTGOING_ST_PH_TABLEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnOUT_DATE As Global.System.Data.DataColumn
        
        Private columnUNIT_NO As Global.System.Data.DataColumn
        
        Private columnQUANTITY As Global.System.Data.DataColumn
        
        Private columnHEALTH_NO As Global.System.Data.DataColumn
        
        Private columnEM_NO As Global.System.Data.DataColumn
        
        Private columnITEM_NO As Global.System.Data.DataColumn
        
        Private columnEBTRY_SN As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OUTGOING_ST_PH_TABLE"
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
        Public ReadOnly Property OUT_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOUT_DATE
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
        Public ReadOnly Property HEALTH_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEALTH_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EM_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEM_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITEM_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EBTRY_SNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEBTRY_SN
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As OUTGOING_ST_PH_TABLERow
            Get
                Return CType(Me.Rows(index),OUTGOING_ST_PH_TABLERow)
            End Get
        End Property
        
        Public Event OUTGOING_ST_PH_TABLERowChanging As OUTGOING_ST_PH_TABLERowChangeEventHandler
        
        Public Event OUTGOING_ST_PH_TABLERowChanged As OUTGOING_ST_PH_TABLERowChangeEventHandler
        
        Public Event OUTGOING_ST_PH_TABLERowDeleting As OUTGOING_ST_PH_TABLERowChangeEventHandler
        
        Public Event OUTGOING_ST_PH_TABLERowDeleted As OUTGOING_ST_PH_TABLERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOUTGOING_ST_PH_TABLERow(ByVal row As OUTGOING_ST_PH_TABLERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOUTGOING_ST_PH_TABLERow(ByVal OUT_DATE As Date, ByVal parentUNIT_TABLERowByFK_OUTGOING_ST_PH_TABLE_UNIT_TABLE As UNIT_TABLERow, ByVal QUANTITY As Integer, ByVal parentCLINIC_STUDENT_TABLERowByFK_OUTGOING_ST_PH_TABLE_CLINIC_STUDENT_TABLE As CLINIC_STUDENT_TABLERow, ByVal parentCLINIC_STUFF_TABLERowByFK_OUTGOING_ST_PH_TABLE_CLINIC_STUFF_TABLE As CLINIC_STUFF_TABLERow, ByVal parentITEM_TABLERowByFK_OUTGOING_ST_PH_TABLE_ITEM_TABLE As ITEM_TABLERow, ByVal EBTRY_SN As String) As OUTGOING_ST_PH_TABLERow
            Dim rowOUTGOING_ST_PH_TABLERow As OUTGOING_ST_PH_TABLERow = CType(Me.NewRow,OUTGOING_ST_PH_TABLERow)
            Dim columnValuesArray() As Object = New Object() {OUT_DATE, parentUNIT_TABLERowByFK_OUTGOING_ST_PH_TABLE_UNIT_TABLE(0), QUANTITY, parentCLINIC_STUDENT_TABLERowByFK_OUTGOING_ST_PH_TABLE_CLINIC_STUDENT_TABLE(1), parentCLINIC_STUFF_TABLERowByFK_OUTGOING_ST_PH_TABLE_CLINIC_STUFF_TABLE(0), parentITEM_TABLERowByFK_OUTGOING_ST_PH_TABLE_ITEM_TABLE(0), EBTRY_SN}
            rowOUTGOING_ST_PH_TABLERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOUTGOING_ST_PH_TABLERow)
            Return rowOUTGOING_ST_PH_TABLERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OUTGOING_ST_PH_TABLEDataTable = CType(MyBase.Clone,OUTGOING_ST_PH_TABLEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OUTGOING_ST_PH_TABLEDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnOUT_DATE = MyBase.Columns("OUT_DATE")
            Me.columnUNIT_NO = MyBase.Columns("UNIT_NO")
            Me.columnQUANTITY = MyBase.Columns("QUANTITY")
            Me.columnHEALTH_NO = MyBase.Columns("HEALTH_NO")
            Me.columnEM_NO = MyBase.Columns("EM_NO")
            Me.columnITEM_NO = MyBase.Columns("ITEM_NO")
            Me.columnEBTRY_SN = MyBase.Columns("EBTRY_SN")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnOUT_DATE = New Global.System.Data.DataColumn("OUT_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOUT_DATE)
            Me.columnUNIT_NO = New Global.System.Data.DataColumn("UNIT_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_NO)
            Me.columnQUANTITY = New Global.System.Data.DataColumn("QUANTITY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUANTITY)
            Me.columnHEALTH_NO = New Global.System.Data.DataColumn("HEALTH_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEALTH_NO)
            Me.columnEM_NO = New Global.System.Data.DataColumn("EM_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEM_NO)
            Me.columnITEM_NO = New Global.System.Data.DataColumn("ITEM_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_NO)
            Me.columnEBTRY_SN = New Global.System.Data.DataColumn("EBTRY_SN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEBTRY_SN)
            Me.columnOUT_DATE.AllowDBNull = false
            Me.columnUNIT_NO.AllowDBNull = false
            Me.columnUNIT_NO.MaxLength = 3
            Me.columnQUANTITY.AllowDBNull = false
            Me.columnHEALTH_NO.AllowDBNull = false
            Me.columnHEALTH_NO.MaxLength = 8
            Me.columnEM_NO.AllowDBNull = false
            Me.columnEM_NO.MaxLength = 4
            Me.columnITEM_NO.AllowDBNull = false
            Me.columnITEM_NO.MaxLength = 4
            Me.columnEBTRY_SN.AllowDBNull = false
            Me.columnEBTRY_SN.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOUTGOING_ST_PH_TABLERow() As OUTGOING_ST_PH_TABLERow
            Return CType(Me.NewRow,OUTGOING_ST_PH_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OUTGOING_ST_PH_TABLERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OUTGOING_ST_PH_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent OUTGOING_ST_PH_TABLERowChanged(Me, New OUTGOING_ST_PH_TABLERowChangeEvent(CType(e.Row,OUTGOING_ST_PH_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent OUTGOING_ST_PH_TABLERowChanging(Me, New OUTGOING_ST_PH_TABLERowChangeEvent(CType(e.Row,OUTGOING_ST_PH_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent OUTGOING_ST_PH_TABLERowDeleted(Me, New OUTGOING_ST_PH_TABLERowChangeEvent(CType(e.Row,OUTGOING_ST_PH_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent OUTGOING_ST_PH_TABLERowDeleting(Me, New OUTGOING_ST_PH_TABLERowChangeEvent(CType(e.Row,OUTGOING_ST_PH_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOUTGOING_ST_PH_TABLERow(ByVal row As OUTGOING_ST_PH_TABLERow)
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
            attribute2.FixedValue = "OUTGOING_ST_PH_TABLEDataTable"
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
    Partial Public Class TREATMENT_TABLEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnT_NO As Global.System.Data.DataColumn
        
        Private columnT_NAME As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TREATMENT_TABLE"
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
        Public ReadOnly Property T_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
    End Class
    
End Class
