Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CLINIC_STUFF_TABLEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "CLINIC_STUFF_TABLEDataTable"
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
    Partial Public Class COLLEGE_EMP_TABLEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnEM_NO As Global.System.Data.DataColumn
        
        Private columnEM_NAME As Global.System.Data.DataColumn
        
        Private columnWORKING As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "COLLEGE_EMP_TABLE"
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
        Public ReadOnly Property WORKINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWORKING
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As COLLEGE_EMP_TABLERow
            Get
                Return CType(Me.Rows(index),COLLEGE_EMP_TABLERow)
            End Get
        End Property
        
        Public Event COLLEGE_EMP_TABLERowChanging As COLLEGE_EMP_TABLERowChangeEventHandler
        
        Public Event COLLEGE_EMP_TABLERowChanged As COLLEGE_EMP_TABLERowChangeEventHandler
        
        Public Event COLLEGE_EMP_TABLERowDeleting As COLLEGE_EMP_TABLERowChangeEventHandler
        
        Public Event COLLEGE_EMP_TABLERowDeleted As COLLEGE_EMP_TABLERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCOLLEGE_EMP_TABLERow(ByVal row As COLLEGE_EMP_TABLERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCOLLEGE_EMP_TABLERow(ByVal EM_NO As String, ByVal EM_NAME As String, ByVal WORKING As Integer) As COLLEGE_EMP_TABLERow
            Dim rowCOLLEGE_EMP_TABLERow As COLLEGE_EMP_TABLERow = CType(Me.NewRow,COLLEGE_EMP_TABLERow)
            Dim columnValuesArray() As Object = New Object() {EM_NO, EM_NAME, WORKING}
            rowCOLLEGE_EMP_TABLERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCOLLEGE_EMP_TABLERow)
            Return rowCOLLEGE_EMP_TABLERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As COLLEGE_EMP_TABLEDataTable = CType(MyBase.Clone,COLLEGE_EMP_TABLEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New COLLEGE_EMP_TABLEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEM_NO = MyBase.Columns("EM_NO")
            Me.columnEM_NAME = MyBase.Columns("EM_NAME")
            Me.columnWORKING = MyBase.Columns("WORKING")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEM_NO = New Global.System.Data.DataColumn("EM_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEM_NO)
            Me.columnEM_NAME = New Global.System.Data.DataColumn("EM_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEM_NAME)
            Me.columnWORKING = New Global.System.Data.DataColumn("WORKING", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWORKING)
            Me.columnEM_NO.AllowDBNull = false
            Me.columnEM_NO.MaxLength = 11
            Me.columnEM_NAME.AllowDBNull = false
            Me.columnEM_NAME.MaxLength = 60
            Me.columnWORKING.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCOLLEGE_EMP_TABLERow() As COLLEGE_EMP_TABLERow
            Return CType(Me.NewRow,COLLEGE_EMP_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New COLLEGE_EMP_TABLERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(COLLEGE_EMP_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent COLLEGE_EMP_TABLERowChanged(Me, New COLLEGE_EMP_TABLERowChangeEvent(CType(e.Row,COLLEGE_EMP_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent COLLEGE_EMP_TABLERowChanging(Me, New COLLEGE_EMP_TABLERowChangeEvent(CType(e.Row,COLLEGE_EMP_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent COLLEGE_EMP_TABLERowDeleted(Me, New COLLEGE_EMP_TABLERowChangeEvent(CType(e.Row,COLLEGE_EMP_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent COLLEGE_EMP_TABLERowDeleting(Me, New COLLEGE_EMP_TABLERowChangeEvent(CType(e.Row,COLLEGE_EMP_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCOLLEGE_EMP_TABLERow(ByVal row As COLLEGE_EMP_TABLERow)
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
            attribute2.FixedValue = "COLLEGE_EMP_TABLEDataTable"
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
    Partial Public Class COLLEGE_ST_TABLEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnST_NO As Global.System.Data.DataColumn
        
        Private columnLOACL_PHONE As Global.System.Data.DataColumn
        
        Private columnCELL_PHONE As Global.System.Data.DataColumn
        
        Private columnSEX As Global.System.Data.DataColumn
        
        Private columnPROGRAM As Global.System.Data.DataColumn
        
        Private columnST_NAME As Global.System.Data.DataColumn
        
        Private columnISPAID As Global.System.Data.DataColumn
        
        Private columnSPEC As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "COLLEGE_ST_TABLE"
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
        Public ReadOnly Property ST_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnST_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOACL_PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOACL_PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CELL_PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCELL_PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PROGRAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROGRAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ST_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnST_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ISPAIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISPAID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SPECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPEC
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As COLLEGE_ST_TABLERow
            Get
                Return CType(Me.Rows(index),COLLEGE_ST_TABLERow)
            End Get
        End Property
        
        Public Event COLLEGE_ST_TABLERowChanging As COLLEGE_ST_TABLERowChangeEventHandler
        
        Public Event COLLEGE_ST_TABLERowChanged As COLLEGE_ST_TABLERowChangeEventHandler
        
        Public Event COLLEGE_ST_TABLERowDeleting As COLLEGE_ST_TABLERowChangeEventHandler
        
        Public Event COLLEGE_ST_TABLERowDeleted As COLLEGE_ST_TABLERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCOLLEGE_ST_TABLERow(ByVal row As COLLEGE_ST_TABLERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCOLLEGE_ST_TABLERow(ByVal ST_NO As String, ByVal LOACL_PHONE As String, ByVal CELL_PHONE As String, ByVal SEX As String, ByVal PROGRAM As String, ByVal ST_NAME As String, ByVal ISPAID As Integer, ByVal SPEC As String) As COLLEGE_ST_TABLERow
            Dim rowCOLLEGE_ST_TABLERow As COLLEGE_ST_TABLERow = CType(Me.NewRow,COLLEGE_ST_TABLERow)
            Dim columnValuesArray() As Object = New Object() {ST_NO, LOACL_PHONE, CELL_PHONE, SEX, PROGRAM, ST_NAME, ISPAID, SPEC}
            rowCOLLEGE_ST_TABLERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCOLLEGE_ST_TABLERow)
            Return rowCOLLEGE_ST_TABLERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As COLLEGE_ST_TABLEDataTable = CType(MyBase.Clone,COLLEGE_ST_TABLEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New COLLEGE_ST_TABLEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnST_NO = MyBase.Columns("ST_NO")
            Me.columnLOACL_PHONE = MyBase.Columns("LOACL_PHONE")
            Me.columnCELL_PHONE = MyBase.Columns("CELL_PHONE")
            Me.columnSEX = MyBase.Columns("SEX")
            Me.columnPROGRAM = MyBase.Columns("PROGRAM")
            Me.columnST_NAME = MyBase.Columns("ST_NAME")
            Me.columnISPAID = MyBase.Columns("ISPAID")
            Me.columnSPEC = MyBase.Columns("SPEC")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnST_NO = New Global.System.Data.DataColumn("ST_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_NO)
            Me.columnLOACL_PHONE = New Global.System.Data.DataColumn("LOACL_PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOACL_PHONE)
            Me.columnCELL_PHONE = New Global.System.Data.DataColumn("CELL_PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCELL_PHONE)
            Me.columnSEX = New Global.System.Data.DataColumn("SEX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEX)
            Me.columnPROGRAM = New Global.System.Data.DataColumn("PROGRAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROGRAM)
            Me.columnST_NAME = New Global.System.Data.DataColumn("ST_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnST_NAME)
            Me.columnISPAID = New Global.System.Data.DataColumn("ISPAID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISPAID)
            Me.columnSPEC = New Global.System.Data.DataColumn("SPEC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPEC)
            Me.columnST_NO.MaxLength = 11
            Me.columnLOACL_PHONE.MaxLength = 20
            Me.columnCELL_PHONE.MaxLength = 20
            Me.columnSEX.MaxLength = 10
            Me.columnPROGRAM.MaxLength = 60
            Me.columnST_NAME.MaxLength = 100
            Me.columnSPEC.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCOLLEGE_ST_TABLERow() As COLLEGE_ST_TABLERow
            Return CType(Me.NewRow,COLLEGE_ST_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New COLLEGE_ST_TABLERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(COLLEGE_ST_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent COLLEGE_ST_TABLERowChanged(Me, New COLLEGE_ST_TABLERowChangeEvent(CType(e.Row,COLLEGE_ST_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent COLLEGE_ST_TABLERowChanging(Me, New COLLEGE_ST_TABLERowChangeEvent(CType(e.Row,COLLEGE_ST_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent COLLEGE_ST_TABLERowDeleted(Me, New COLLEGE_ST_TABLERowChangeEvent(CType(e.Row,COLLEGE_ST_TABLERow), e.Action))
        End Sub
        
    End Class
    
End Class
