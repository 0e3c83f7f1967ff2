Option Strict Off
Option Explicit On

Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VIC_EMP_TABLE1DataTable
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
        Public ReadOnly Property تاريخ_الاجازةColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnتاريخ_الاجازة
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property التشخيصColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالتشخيص
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property الجهة_الموفدةColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالجهة_الموفدة
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property عدد_الايامColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnعدد_الايام
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property الطبيب_المعتمدColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالطبيب_المعتمد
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VIC_EMP_TABLE1Row
            Get
                Return CType(Me.Rows(index),VIC_EMP_TABLE1Row)
            End Get
        End Property
        
        Public Event VIC_EMP_TABLE1RowChanging As VIC_EMP_TABLE1RowChangeEventHandler
        
        Public Event VIC_EMP_TABLE1RowChanged As VIC_EMP_TABLE1RowChangeEventHandler
        
        Public Event VIC_EMP_TABLE1RowDeleting As VIC_EMP_TABLE1RowChangeEventHandler
        
        Public Event VIC_EMP_TABLE1RowDeleted As VIC_EMP_TABLE1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVIC_EMP_TABLE1Row(ByVal row As VIC_EMP_TABLE1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVIC_EMP_TABLE1Row(ByVal تاريخ_الاجازة As Date, ByVal التشخيص As String, ByVal الجهة_الموفدة As String, ByVal عدد_الايام As Integer, ByVal الطبيب_المعتمد As String) As VIC_EMP_TABLE1Row
            Dim rowVIC_EMP_TABLE1Row As VIC_EMP_TABLE1Row = CType(Me.NewRow,VIC_EMP_TABLE1Row)
            Dim columnValuesArray() As Object = New Object() {تاريخ_الاجازة, التشخيص, الجهة_الموفدة, عدد_الايام, الطبيب_المعتمد}
            rowVIC_EMP_TABLE1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowVIC_EMP_TABLE1Row)
            Return rowVIC_EMP_TABLE1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VIC_EMP_TABLE1DataTable = CType(MyBase.Clone,VIC_EMP_TABLE1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VIC_EMP_TABLE1DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnتاريخ_الاجازة = MyBase.Columns("تاريخ الاجازة")
            Me.columnالتشخيص = MyBase.Columns("التشخيص")
            Me.columnالجهة_الموفدة = MyBase.Columns("الجهة الموفدة")
            Me.columnعدد_الايام = MyBase.Columns("عدد الايام")
            Me.columnالطبيب_المعتمد = MyBase.Columns("الطبيب المعتمد")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnتاريخ_الاجازة = New Global.System.Data.DataColumn("تاريخ الاجازة", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnتاريخ_الاجازة.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "تاريخ_الاجازة")
            Me.columnتاريخ_الاجازة.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "تاريخ_الاجازةColumn")
            Me.columnتاريخ_الاجازة.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnتاريخ_الاجازة")
            Me.columnتاريخ_الاجازة.ExtendedProperties.Add("Generator_UserColumnName", "تاريخ الاجازة")
            MyBase.Columns.Add(Me.columnتاريخ_الاجازة)
            Me.columnالتشخيص = New Global.System.Data.DataColumn("التشخيص", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالتشخيص)
            Me.columnالجهة_الموفدة = New Global.System.Data.DataColumn("الجهة الموفدة", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnالجهة_الموفدة.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "الجهة_الموفدة")
            Me.columnالجهة_الموفدة.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "الجهة_الموفدةColumn")
            Me.columnالجهة_الموفدة.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnالجهة_الموفدة")
            Me.columnالجهة_الموفدة.ExtendedProperties.Add("Generator_UserColumnName", "الجهة الموفدة")
            MyBase.Columns.Add(Me.columnالجهة_الموفدة)
            Me.columnعدد_الايام = New Global.System.Data.DataColumn("عدد الايام", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnعدد_الايام.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "عدد_الايام")
            Me.columnعدد_الايام.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "عدد_الايامColumn")
            Me.columnعدد_الايام.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnعدد_الايام")
            Me.columnعدد_الايام.ExtendedProperties.Add("Generator_UserColumnName", "عدد الايام")
            MyBase.Columns.Add(Me.columnعدد_الايام)
            Me.columnالطبيب_المعتمد = New Global.System.Data.DataColumn("الطبيب المعتمد", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnالطبيب_المعتمد.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "الطبيب_المعتمد")
            Me.columnالطبيب_المعتمد.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "الطبيب_المعتمدColumn")
            Me.columnالطبيب_المعتمد.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnالطبيب_المعتمد")
            Me.columnالطبيب_المعتمد.ExtendedProperties.Add("Generator_UserColumnName", "الطبيب المعتمد")
            MyBase.Columns.Add(Me.columnالطبيب_المعتمد)
            Me.columnتاريخ_الاجازة.AllowDBNull = false
            Me.columnالتشخيص.AllowDBNull = false
            Me.columnالتشخيص.MaxLength = 300
            Me.columnالجهة_الموفدة.AllowDBNull = false
            Me.columnالجهة_الموفدة.MaxLength = 100
            Me.columnعدد_الايام.AllowDBNull = false
            Me.columnالطبيب_المعتمد.AllowDBNull = false
            Me.columnالطبيب_المعتمد.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVIC_EMP_TABLE1Row() As VIC_EMP_TABLE1Row
            Return CType(Me.NewRow,VIC_EMP_TABLE1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VIC_EMP_TABLE1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VIC_EMP_TABLE1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VIC_EMP_TABLE1RowChangedEvent) Is Nothing) Then
                RaiseEvent VIC_EMP_TABLE1RowChanged(Me, New VIC_EMP_TABLE1RowChangeEvent(CType(e.Row,VIC_EMP_TABLE1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VIC_EMP_TABLE1RowChangingEvent) Is Nothing) Then
                RaiseEvent VIC_EMP_TABLE1RowChanging(Me, New VIC_EMP_TABLE1RowChangeEvent(CType(e.Row,VIC_EMP_TABLE1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VIC_EMP_TABLE1RowDeletedEvent) Is Nothing) Then
                RaiseEvent VIC_EMP_TABLE1RowDeleted(Me, New VIC_EMP_TABLE1RowChangeEvent(CType(e.Row,VIC_EMP_TABLE1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VIC_EMP_TABLE1RowDeletingEvent) Is Nothing) Then
                RaiseEvent VIC_EMP_TABLE1RowDeleting(Me, New VIC_EMP_TABLE1RowChangeEvent(CType(e.Row,VIC_EMP_TABLE1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVIC_EMP_TABLE1Row(ByVal row As VIC_EMP_TABLE1Row)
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
            attribute2.FixedValue = "VIC_EMP_TABLE1DataTable"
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
    Partial Public Class VIC_ST_TABLE1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnالتشخيص As Global.System.Data.DataColumn
        
        Private columnتاريخ_الاجازة As Global.System.Data.DataColumn
        
        Private columnالجهة_الموفدة As Global.System.Data.DataColumn
        
        Private columnعدد_الايام As Global.System.Data.DataColumn
        
        Private columnالدكتور_المعتمد As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VIC_ST_TABLE1"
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
        Public ReadOnly Property التشخيصColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالتشخيص
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property تاريخ_الاجازةColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnتاريخ_الاجازة
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property الجهة_الموفدةColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالجهة_الموفدة
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property عدد_الايامColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnعدد_الايام
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property الدكتور_المعتمدColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالدكتور_المعتمد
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VIC_ST_TABLE1Row
            Get
                Return CType(Me.Rows(index),VIC_ST_TABLE1Row)
            End Get
        End Property
        
        Public Event VIC_ST_TABLE1RowChanging As VIC_ST_TABLE1RowChangeEventHandler
        
        Public Event VIC_ST_TABLE1RowChanged As VIC_ST_TABLE1RowChangeEventHandler
        
        Public Event VIC_ST_TABLE1RowDeleting As VIC_ST_TABLE1RowChangeEventHandler
        
        Public Event VIC_ST_TABLE1RowDeleted As VIC_ST_TABLE1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVIC_ST_TABLE1Row(ByVal row As VIC_ST_TABLE1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVIC_ST_TABLE1Row(ByVal التشخيص As String, ByVal تاريخ_الاجازة As Date, ByVal الجهة_الموفدة As String, ByVal عدد_الايام As Integer, ByVal الدكتور_المعتمد As String) As VIC_ST_TABLE1Row
            Dim rowVIC_ST_TABLE1Row As VIC_ST_TABLE1Row = CType(Me.NewRow,VIC_ST_TABLE1Row)
            Dim columnValuesArray() As Object = New Object() {التشخيص, تاريخ_الاجازة, الجهة_الموفدة, عدد_الايام, الدكتور_المعتمد}
            rowVIC_ST_TABLE1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowVIC_ST_TABLE1Row)
            Return rowVIC_ST_TABLE1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VIC_ST_TABLE1DataTable = CType(MyBase.Clone,VIC_ST_TABLE1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VIC_ST_TABLE1DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnالتشخيص = MyBase.Columns("التشخيص")
            Me.columnتاريخ_الاجازة = MyBase.Columns("تاريخ الاجازة")
            Me.columnالجهة_الموفدة = MyBase.Columns("الجهة الموفدة")
            Me.columnعدد_الايام = MyBase.Columns("عدد الايام")
            Me.columnالدكتور_المعتمد = MyBase.Columns("الدكتور المعتمد")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnالتشخيص = New Global.System.Data.DataColumn("التشخيص", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالتشخيص)
            Me.columnتاريخ_الاجازة = New Global.System.Data.DataColumn("تاريخ الاجازة", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnتاريخ_الاجازة.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "تاريخ_الاجازة")
            Me.columnتاريخ_الاجازة.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "تاريخ_الاجازةColumn")
            Me.columnتاريخ_الاجازة.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnتاريخ_الاجازة")
            Me.columnتاريخ_الاجازة.ExtendedProperties.Add("Generator_UserColumnName", "تاريخ الاجازة")
            MyBase.Columns.Add(Me.columnتاريخ_الاجازة)
            Me.columnالجهة_الموفدة = New Global.System.Data.DataColumn("الجهة الموفدة", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnالجهة_الموفدة.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "الجهة_الموفدة")
            Me.columnالجهة_الموفدة.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "الجهة_الموفدةColumn")
            Me.columnالجهة_الموفدة.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnالجهة_الموفدة")
            Me.columnالجهة_الموفدة.ExtendedProperties.Add("Generator_UserColumnName", "الجهة الموفدة")
            MyBase.Columns.Add(Me.columnالجهة_الموفدة)
            Me.columnعدد_الايام = New Global.System.Data.DataColumn("عدد الايام", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnعدد_الايام.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "عدد_الايام")
            Me.columnعدد_الايام.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "عدد_الايامColumn")
            Me.columnعدد_الايام.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnعدد_الايام")
            Me.columnعدد_الايام.ExtendedProperties.Add("Generator_UserColumnName", "عدد الايام")
            MyBase.Columns.Add(Me.columnعدد_الايام)
            Me.columnالدكتور_المعتمد = New Global.System.Data.DataColumn("الدكتور المعتمد", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnالدكتور_المعتمد.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "الدكتور_المعتمد")
            Me.columnالدكتور_المعتمد.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "الدكتور_المعتمدColumn")
            Me.columnالدكتور_المعتمد.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnالدكتور_المعتمد")
            Me.columnالدكتور_المعتمد.ExtendedProperties.Add("Generator_UserColumnName", "الدكتور المعتمد")
            MyBase.Columns.Add(Me.columnالدكتور_المعتمد)
            Me.columnالتشخيص.AllowDBNull = false
            Me.columnالتشخيص.MaxLength = 300
            Me.columnتاريخ_الاجازة.AllowDBNull = false
            Me.columnالجهة_الموفدة.AllowDBNull = false
            Me.columnالجهة_الموفدة.MaxLength = 100
            Me.columnعدد_الايام.AllowDBNull = false
            Me.columnالدكتور_المعتمد.AllowDBNull = false
            Me.columnالدكتور_المعتمد.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVIC_ST_TABLE1Row() As VIC_ST_TABLE1Row
            Return CType(Me.NewRow,VIC_ST_TABLE1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VIC_ST_TABLE1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VIC_ST_TABLE1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VIC_ST_TABLE1RowChangedEvent) Is Nothing) Then
                RaiseEvent VIC_ST_TABLE1RowChanged(Me, New VIC_ST_TABLE1RowChangeEvent(CType(e.Row,VIC_ST_TABLE1Row), e.Action))
            End If
        End Sub
    End Class
    
End Class
