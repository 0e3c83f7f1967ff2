Option Strict Off
Option Explicit On

Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VIC_EMP_TABLEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event VIC_EMP_TABLERowDeleting As VIC_EMP_TABLERowChangeEventHandler
        
        Public Event VIC_EMP_TABLERowDeleted As VIC_EMP_TABLERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVIC_EMP_TABLERow(ByVal row As VIC_EMP_TABLERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVIC_EMP_TABLERow(ByVal parentCLINIC_EMP_TABLERowByFK_VIC_EMP_TABLE_CLINIC_EMP_TABLE As CLINIC_EMP_TABLERow, ByVal DIGNOSIS As String, ByVal VIC_DATE As Date, ByVal TREATMENT_HAND As String, ByVal DAYS As Integer, ByVal OOFICAIL_DOCTOR As String) As VIC_EMP_TABLERow
            Dim rowVIC_EMP_TABLERow As VIC_EMP_TABLERow = CType(Me.NewRow,VIC_EMP_TABLERow)
            Dim columnValuesArray() As Object = New Object() {parentCLINIC_EMP_TABLERowByFK_VIC_EMP_TABLE_CLINIC_EMP_TABLE(1), DIGNOSIS, VIC_DATE, TREATMENT_HAND, DAYS, OOFICAIL_DOCTOR}
            rowVIC_EMP_TABLERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVIC_EMP_TABLERow)
            Return rowVIC_EMP_TABLERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VIC_EMP_TABLEDataTable = CType(MyBase.Clone,VIC_EMP_TABLEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VIC_EMP_TABLEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnHEALTH_NO = MyBase.Columns("HEALTH_NO")
            Me.columnDIGNOSIS = MyBase.Columns("DIGNOSIS")
            Me.columnVIC_DATE = MyBase.Columns("VIC_DATE")
            Me.columnTREATMENT_HAND = MyBase.Columns("TREATMENT_HAND")
            Me.columnDAYS = MyBase.Columns("DAYS")
            Me.columnOOFICAIL_DOCTOR = MyBase.Columns("OOFICAIL_DOCTOR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnHEALTH_NO = New Global.System.Data.DataColumn("HEALTH_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEALTH_NO)
            Me.columnDIGNOSIS = New Global.System.Data.DataColumn("DIGNOSIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIGNOSIS)
            Me.columnVIC_DATE = New Global.System.Data.DataColumn("VIC_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIC_DATE)
            Me.columnTREATMENT_HAND = New Global.System.Data.DataColumn("TREATMENT_HAND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTREATMENT_HAND)
            Me.columnDAYS = New Global.System.Data.DataColumn("DAYS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAYS)
            Me.columnOOFICAIL_DOCTOR = New Global.System.Data.DataColumn("OOFICAIL_DOCTOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOOFICAIL_DOCTOR)
            Me.columnHEALTH_NO.AllowDBNull = false
            Me.columnHEALTH_NO.MaxLength = 8
            Me.columnDIGNOSIS.AllowDBNull = false
            Me.columnDIGNOSIS.MaxLength = 300
            Me.columnVIC_DATE.AllowDBNull = false
            Me.columnTREATMENT_HAND.AllowDBNull = false
            Me.columnTREATMENT_HAND.MaxLength = 100
            Me.columnDAYS.AllowDBNull = false
            Me.columnOOFICAIL_DOCTOR.AllowDBNull = false
            Me.columnOOFICAIL_DOCTOR.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVIC_EMP_TABLERow() As VIC_EMP_TABLERow
            Return CType(Me.NewRow,VIC_EMP_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VIC_EMP_TABLERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VIC_EMP_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VIC_EMP_TABLERowChanged(Me, New VIC_EMP_TABLERowChangeEvent(CType(e.Row,VIC_EMP_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VIC_EMP_TABLERowChanging(Me, New VIC_EMP_TABLERowChangeEvent(CType(e.Row,VIC_EMP_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VIC_EMP_TABLERowDeleted(Me, New VIC_EMP_TABLERowChangeEvent(CType(e.Row,VIC_EMP_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VIC_EMP_TABLERowDeleting(Me, New VIC_EMP_TABLERowChangeEvent(CType(e.Row,VIC_EMP_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVIC_EMP_TABLERow(ByVal row As VIC_EMP_TABLERow)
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
            attribute2.FixedValue = "VIC_EMP_TABLEDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VIC_ST_TABLEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnHEALTH_NO As Global.System.Data.DataColumn
        
        Private columnDIGNOSIS As Global.System.Data.DataColumn
        
        Private columnVIC_DATE As Global.System.Data.DataColumn
        
        Private columnTREATMENT_HAND As Global.System.Data.DataColumn
        
        Private columnDAYS As Global.System.Data.DataColumn
        
        Private columnOFFICAIL_DOCTOR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VIC_ST_TABLE"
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
        Public ReadOnly Property DIGNOSISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIGNOSIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIC_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIC_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TREATMENT_HANDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTREATMENT_HAND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DAYSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAYS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OFFICAIL_DOCTORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOFFICAIL_DOCTOR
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VIC_ST_TABLERow
            Get
                Return CType(Me.Rows(index),VIC_ST_TABLERow)
            End Get
        End Property
        
        Public Event VIC_ST_TABLERowChanging As VIC_ST_TABLERowChangeEventHandler
        
        Public Event VIC_ST_TABLERowChanged As VIC_ST_TABLERowChangeEventHandler
        
        Public Event VIC_ST_TABLERowDeleting As VIC_ST_TABLERowChangeEventHandler
        
        Public Event VIC_ST_TABLERowDeleted As VIC_ST_TABLERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVIC_ST_TABLERow(ByVal row As VIC_ST_TABLERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVIC_ST_TABLERow(ByVal parentCLINIC_STUDENT_TABLERowByFK_VIC_ST_TABLE_CLINIC_STUDENT_TABLE As CLINIC_STUDENT_TABLERow, ByVal DIGNOSIS As String, ByVal VIC_DATE As Date, ByVal TREATMENT_HAND As String, ByVal DAYS As Integer, ByVal OFFICAIL_DOCTOR As String) As VIC_ST_TABLERow
            Dim rowVIC_ST_TABLERow As VIC_ST_TABLERow = CType(Me.NewRow,VIC_ST_TABLERow)
            Dim columnValuesArray() As Object = New Object() {parentCLINIC_STUDENT_TABLERowByFK_VIC_ST_TABLE_CLINIC_STUDENT_TABLE(1), DIGNOSIS, VIC_DATE, TREATMENT_HAND, DAYS, OFFICAIL_DOCTOR}
            rowVIC_ST_TABLERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVIC_ST_TABLERow)
            Return rowVIC_ST_TABLERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VIC_ST_TABLEDataTable = CType(MyBase.Clone,VIC_ST_TABLEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VIC_ST_TABLEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnHEALTH_NO = MyBase.Columns("HEALTH_NO")
            Me.columnDIGNOSIS = MyBase.Columns("DIGNOSIS")
            Me.columnVIC_DATE = MyBase.Columns("VIC_DATE")
            Me.columnTREATMENT_HAND = MyBase.Columns("TREATMENT_HAND")
            Me.columnDAYS = MyBase.Columns("DAYS")
            Me.columnOFFICAIL_DOCTOR = MyBase.Columns("OFFICAIL_DOCTOR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnHEALTH_NO = New Global.System.Data.DataColumn("HEALTH_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEALTH_NO)
            Me.columnDIGNOSIS = New Global.System.Data.DataColumn("DIGNOSIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIGNOSIS)
            Me.columnVIC_DATE = New Global.System.Data.DataColumn("VIC_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIC_DATE)
            Me.columnTREATMENT_HAND = New Global.System.Data.DataColumn("TREATMENT_HAND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTREATMENT_HAND)
            Me.columnDAYS = New Global.System.Data.DataColumn("DAYS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAYS)
            Me.columnOFFICAIL_DOCTOR = New Global.System.Data.DataColumn("OFFICAIL_DOCTOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOFFICAIL_DOCTOR)
            Me.columnHEALTH_NO.AllowDBNull = false
            Me.columnHEALTH_NO.MaxLength = 8
            Me.columnDIGNOSIS.AllowDBNull = false
            Me.columnDIGNOSIS.MaxLength = 300
            Me.columnVIC_DATE.AllowDBNull = false
            Me.columnTREATMENT_HAND.AllowDBNull = false
            Me.columnTREATMENT_HAND.MaxLength = 100
            Me.columnDAYS.AllowDBNull = false
            Me.columnOFFICAIL_DOCTOR.AllowDBNull = false
            Me.columnOFFICAIL_DOCTOR.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVIC_ST_TABLERow() As VIC_ST_TABLERow
            Return CType(Me.NewRow,VIC_ST_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VIC_ST_TABLERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VIC_ST_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VIC_ST_TABLERowChanged(Me, New VIC_ST_TABLERowChangeEvent(CType(e.Row,VIC_ST_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VIC_ST_TABLERowChanging(Me, New VIC_ST_TABLERowChangeEvent(CType(e.Row,VIC_ST_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VIC_ST_TABLERowDeleted(Me, New VIC_ST_TABLERowChangeEvent(CType(e.Row,VIC_ST_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VIC_ST_TABLERowDeleting(Me, New VIC_ST_TABLERowChangeEvent(CType(e.Row,VIC_ST_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVIC_ST_TABLERow(ByVal row As VIC_ST_TABLERow)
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
            attribute2.FixedValue = "VIC_ST_TABLEDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DataTable1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnتاريخ_ووقت_الزيارة As Global.System.Data.DataColumn
        
        Private columnالمرض As Global.System.Data.DataColumn
        
        Private columnالتشخيص As Global.System.Data.DataColumn
        
        Private columnالطبيب_المشرف As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DataTable1"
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
        Public ReadOnly Property تاريخ_ووقت_الزيارةColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnتاريخ_ووقت_الزيارة
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property المرضColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالمرض
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property التشخيصColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالتشخيص
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property الطبيب_المشرفColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالطبيب_المشرف
            End Get
        End Property
        
    End Class
    
End Class
