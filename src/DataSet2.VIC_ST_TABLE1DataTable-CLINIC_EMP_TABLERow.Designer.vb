Option Strict Off
Option Explicit On

Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VIC_ST_TABLE1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VIC_ST_TABLE1RowChanging(Me, New VIC_ST_TABLE1RowChangeEvent(CType(e.Row,VIC_ST_TABLE1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VIC_ST_TABLE1RowDeleted(Me, New VIC_ST_TABLE1RowChangeEvent(CType(e.Row,VIC_ST_TABLE1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VIC_ST_TABLE1RowDeleting(Me, New VIC_ST_TABLE1RowChangeEvent(CType(e.Row,VIC_ST_TABLE1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVIC_ST_TABLE1Row(ByVal row As VIC_ST_TABLE1Row)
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
            attribute2.FixedValue = "VIC_ST_TABLE1DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PhInputItemUnitTableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnتاريخ_الادخال As Global.System.Data.DataColumn
        
        Private columnالوحدة As Global.System.Data.DataColumn
        
        Private columnالمادة As Global.System.Data.DataColumn
        
        Private columnالكمية As Global.System.Data.DataColumn
        
        Private columnتاريخ_الانتهاء As Global.System.Data.DataColumn
        
        Private columnالمصدر As Global.System.Data.DataColumn
        
        Private columnالسعر As Global.System.Data.DataColumn
        
        Private columnالتسلسلي As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PhInputItemUnitTable"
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
        Public ReadOnly Property تاريخ_الادخالColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnتاريخ_الادخال
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property الوحدةColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالوحدة
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property المادةColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالمادة
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property الكميةColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالكمية
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property تاريخ_الانتهاءColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnتاريخ_الانتهاء
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property المصدرColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالمصدر
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property السعرColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالسعر
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property التسلسليColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnالتسلسلي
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PhInputItemUnitTableRow
            Get
                Return CType(Me.Rows(index),PhInputItemUnitTableRow)
            End Get
        End Property
        
        Public Event PhInputItemUnitTableRowChanging As PhInputItemUnitTableRowChangeEventHandler
        
        Public Event PhInputItemUnitTableRowChanged As PhInputItemUnitTableRowChangeEventHandler
        
        Public Event PhInputItemUnitTableRowDeleting As PhInputItemUnitTableRowChangeEventHandler
        
        Public Event PhInputItemUnitTableRowDeleted As PhInputItemUnitTableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPhInputItemUnitTableRow(ByVal row As PhInputItemUnitTableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPhInputItemUnitTableRow(ByVal تاريخ_الادخال As Date, ByVal الوحدة As String, ByVal المادة As String, ByVal الكمية As Integer, ByVal تاريخ_الانتهاء As Date, ByVal المصدر As String, ByVal السعر As Double, ByVal التسلسلي As String) As PhInputItemUnitTableRow
            Dim rowPhInputItemUnitTableRow As PhInputItemUnitTableRow = CType(Me.NewRow,PhInputItemUnitTableRow)
            rowPhInputItemUnitTableRow.ItemArray = New Object() {تاريخ_الادخال, الوحدة, المادة, الكمية, تاريخ_الانتهاء, المصدر, السعر, التسلسلي}
            Me.Rows.Add(rowPhInputItemUnitTableRow)
            Return rowPhInputItemUnitTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PhInputItemUnitTableDataTable = CType(MyBase.Clone,PhInputItemUnitTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PhInputItemUnitTableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnتاريخ_الادخال = MyBase.Columns("تاريخ الادخال")
            Me.columnالوحدة = MyBase.Columns("الوحدة")
            Me.columnالمادة = MyBase.Columns("المادة")
            Me.columnالكمية = MyBase.Columns("الكمية")
            Me.columnتاريخ_الانتهاء = MyBase.Columns("تاريخ الانتهاء")
            Me.columnالمصدر = MyBase.Columns("المصدر")
            Me.columnالسعر = MyBase.Columns("السعر")
            Me.columnالتسلسلي = MyBase.Columns("التسلسلي")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnتاريخ_الادخال = New Global.System.Data.DataColumn("تاريخ الادخال", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnتاريخ_الادخال.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "تاريخ_الادخال")
            Me.columnتاريخ_الادخال.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "تاريخ_الادخالColumn")
            Me.columnتاريخ_الادخال.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnتاريخ_الادخال")
            Me.columnتاريخ_الادخال.ExtendedProperties.Add("Generator_UserColumnName", "تاريخ الادخال")
            MyBase.Columns.Add(Me.columnتاريخ_الادخال)
            Me.columnالوحدة = New Global.System.Data.DataColumn("الوحدة", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالوحدة)
            Me.columnالمادة = New Global.System.Data.DataColumn("المادة", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالمادة)
            Me.columnالكمية = New Global.System.Data.DataColumn("الكمية", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالكمية)
            Me.columnتاريخ_الانتهاء = New Global.System.Data.DataColumn("تاريخ الانتهاء", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnتاريخ_الانتهاء.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "تاريخ_الانتهاء")
            Me.columnتاريخ_الانتهاء.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "تاريخ_الانتهاءColumn")
            Me.columnتاريخ_الانتهاء.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnتاريخ_الانتهاء")
            Me.columnتاريخ_الانتهاء.ExtendedProperties.Add("Generator_UserColumnName", "تاريخ الانتهاء")
            MyBase.Columns.Add(Me.columnتاريخ_الانتهاء)
            Me.columnالمصدر = New Global.System.Data.DataColumn("المصدر", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالمصدر)
            Me.columnالسعر = New Global.System.Data.DataColumn("السعر", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالسعر)
            Me.columnالتسلسلي = New Global.System.Data.DataColumn("التسلسلي", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالتسلسلي)
            Me.columnالوحدة.AllowDBNull = false
            Me.columnالوحدة.MaxLength = 90
            Me.columnالمادة.AllowDBNull = false
            Me.columnالمادة.MaxLength = 90
            Me.columnالمصدر.MaxLength = 60
            Me.columnالتسلسلي.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPhInputItemUnitTableRow() As PhInputItemUnitTableRow
            Return CType(Me.NewRow,PhInputItemUnitTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PhInputItemUnitTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PhInputItemUnitTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PhInputItemUnitTableRowChanged(Me, New PhInputItemUnitTableRowChangeEvent(CType(e.Row,PhInputItemUnitTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PhInputItemUnitTableRowChanging(Me, New PhInputItemUnitTableRowChangeEvent(CType(e.Row,PhInputItemUnitTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PhInputItemUnitTableRowDeleted(Me, New PhInputItemUnitTableRowChangeEvent(CType(e.Row,PhInputItemUnitTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PhInputItemUnitTableRowDeleting(Me, New PhInputItemUnitTableRowChangeEvent(CType(e.Row,PhInputItemUnitTableRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePhInputItemUnitTableRow(ByVal row As PhInputItemUnitTableRow)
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
            attribute2.FixedValue = "PhInputItemUnitTableDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AVAILABLE_DRUGSRow
        Inherits Global.System.Data.DataRow
        
        Private tableAVAILABLE_DRUGS As AVAILABLE_DRUGSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAVAILABLE_DRUGS = CType(Me.Table,AVAILABLE_DRUGSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_NO() As String
            Get
                Return CType(Me(Me.tableAVAILABLE_DRUGS.ITEM_NOColumn),String)
            End Get
            Set
                Me(Me.tableAVAILABLE_DRUGS.ITEM_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNIT_NO() As String
            Get
                Return CType(Me(Me.tableAVAILABLE_DRUGS.UNIT_NOColumn),String)
            End Get
            Set
                Me(Me.tableAVAILABLE_DRUGS.UNIT_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITY() As Integer
            Get
                Return CType(Me(Me.tableAVAILABLE_DRUGS.QUANTITYColumn),Integer)
            End Get
            Set
                Me(Me.tableAVAILABLE_DRUGS.QUANTITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EX_DATE() As Date
            Get
                Return CType(Me(Me.tableAVAILABLE_DRUGS.EX_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableAVAILABLE_DRUGS.EX_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRICE() As Double
            Get
                Return CType(Me(Me.tableAVAILABLE_DRUGS.PRICEColumn),Double)
            End Get
            Set
                Me(Me.tableAVAILABLE_DRUGS.PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_SN() As String
            Get
                Return CType(Me(Me.tableAVAILABLE_DRUGS.ENTRY_SNColumn),String)
            End Get
            Set
                Me(Me.tableAVAILABLE_DRUGS.ENTRY_SNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNIT_TABLERow() As UNIT_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AVAILABLE_DRUGS_UNIT_TABLE")),UNIT_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AVAILABLE_DRUGS_UNIT_TABLE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_TABLERow() As ITEM_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_AVAILABLE_DRUGS_ITEM_TABLE")),ITEM_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_AVAILABLE_DRUGS_ITEM_TABLE"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CLINIC_EMP_TABLERow
        Inherits Global.System.Data.DataRow
        
        Private tableCLINIC_EMP_TABLE As CLINIC_EMP_TABLEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCLINIC_EMP_TABLE = CType(Me.Table,CLINIC_EMP_TABLEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EM_NO() As String
            Get
                Return CType(Me(Me.tableCLINIC_EMP_TABLE.EM_NOColumn),String)
            End Get
            Set
                Me(Me.tableCLINIC_EMP_TABLE.EM_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEALTH_NO() As String
            Get
                Return CType(Me(Me.tableCLINIC_EMP_TABLE.HEALTH_NOColumn),String)
            End Get
            Set
                Me(Me.tableCLINIC_EMP_TABLE.HEALTH_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BLOOD_GROUB() As String
            Get
                Return CType(Me(Me.tableCLINIC_EMP_TABLE.BLOOD_GROUBColumn),String)
            End Get
            Set
                Me(Me.tableCLINIC_EMP_TABLE.BLOOD_GROUBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAMILY_HISTORY() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLINIC_EMP_TABLE.FAMILY_HISTORYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAMILY_HISTORY' in table 'CLINIC_EMP_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLINIC_EMP_TABLE.FAMILY_HISTORYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ALLERGIES() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLINIC_EMP_TABLE.ALLERGIESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALLERGIES' in table 'CLINIC_EMP_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLINIC_EMP_TABLE.ALLERGIESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PERCENTAGE() As Double
            Get
                Return CType(Me(Me.tableCLINIC_EMP_TABLE.PERCENTAGEColumn),Double)
            End Get
            Set
                Me(Me.tableCLINIC_EMP_TABLE.PERCENTAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAMILY_HISTORYNull() As Boolean
            Return Me.IsNull(Me.tableCLINIC_EMP_TABLE.FAMILY_HISTORYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAMILY_HISTORYNull()
            Me(Me.tableCLINIC_EMP_TABLE.FAMILY_HISTORYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsALLERGIESNull() As Boolean
            Return Me.IsNull(Me.tableCLINIC_EMP_TABLE.ALLERGIESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetALLERGIESNull()
            Me(Me.tableCLINIC_EMP_TABLE.ALLERGIESColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
