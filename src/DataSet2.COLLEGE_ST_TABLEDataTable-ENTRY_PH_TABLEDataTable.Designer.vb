Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class COLLEGE_ST_TABLEDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Handlers on the base RowDeleting event run before handlers on the typed event.
            RaiseEvent COLLEGE_ST_TABLERowDeleting(Me, New COLLEGE_ST_TABLERowChangeEvent(CType(e.Row,COLLEGE_ST_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCOLLEGE_ST_TABLERow(ByVal row As COLLEGE_ST_TABLERow)
            ' Rows.Remove takes the row out of the table entirely rather than marking it Deleted.
            ' No deletion remains in the table to be carried through a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet2 = New DataSet2()
            ' A new DataSet2 is created on each call so its full schema can go into the set. The
            ' complex type below describes the table only by reference to that schema.
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The sequence allows any number of XML Schema elements first (lax, 0 to unbounded),
            ' followed by a required diffgram element, which is the layout DataSet XML uses for
            ' schema plus data.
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
            attribute2.FixedValue = "COLLEGE_ST_TABLEDataTable"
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
    Partial Public Class DISTRUCT_PH_TABLEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnUNIT_NO As Global.System.Data.DataColumn
        
        Private columnQUANTITY As Global.System.Data.DataColumn
        
        Private columnDISTRUCT_RESON As Global.System.Data.DataColumn
        
        Private columnEM_NO As Global.System.Data.DataColumn
        
        Private columnITEM_NO As Global.System.Data.DataColumn
        
        Private columnENTRY_SN As Global.System.Data.DataColumn
        
        Private columnDISDATE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The table name must match the name the DataSet and its relations use to find this
            ' table.
            Me.TableName = "DISTRUCT_PH_TABLE"
            ' BeginInit and EndInit bracket the column setup so the table treats it as a single
            ' initialization.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Settings that equal the DataSet's are left unset, so this table keeps inheriting
            ' them from its DataSet. This constructor needs table.DataSet to be set, or these
            ' comparisons throw.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so two different CultureInfo objects
            ' for the same culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, whatever the DataSet holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' The deserialized base already holds the columns, so only the field references are
            ' rebound here. Calling InitClass instead would try to add every column a second time.
            Me.InitVars
        End Sub
        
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
        Public ReadOnly Property DISTRUCT_RESONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISTRUCT_RESON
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
        Public ReadOnly Property ENTRY_SNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnENTRY_SN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DISDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Browsable(False) only hides Count in the designer's property grid. It is still
                ' Rows.Count.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DISTRUCT_PH_TABLERow
            Get
                ' An index outside 0 to Count - 1 throws.
                Return CType(Me.Rows(index),DISTRUCT_PH_TABLERow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events mirror the base row events and pass the row already cast to
        ''' DISTRUCT_PH_TABLERow.
        ''' </summary>
        Public Event DISTRUCT_PH_TABLERowChanging As DISTRUCT_PH_TABLERowChangeEventHandler
        
        Public Event DISTRUCT_PH_TABLERowChanged As DISTRUCT_PH_TABLERowChangeEventHandler
        
        Public Event DISTRUCT_PH_TABLERowDeleting As DISTRUCT_PH_TABLERowChangeEventHandler
        
        Public Event DISTRUCT_PH_TABLERowDeleted As DISTRUCT_PH_TABLERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDISTRUCT_PH_TABLERow(ByVal row As DISTRUCT_PH_TABLERow)
            ' Rows.Add throws if the row already belongs to this table or to another one, or if it
            ' breaks a constraint.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDISTRUCT_PH_TABLERow(ByVal parentUNIT_TABLERowByFK_DISTRUCT_PH_TABLE_UNIT_TABLE As UNIT_TABLERow, ByVal QUANTITY As Integer, ByVal DISTRUCT_RESON As String, ByVal parentCLINIC_STUFF_TABLERowByFK_DISTRUCT_PH_TABLE_CLINIC_STUFF_TABLE As CLINIC_STUFF_TABLERow, ByVal parentITEM_TABLERowByFK_DISTRUCT_PH_TABLE_ITEM_TABLE As ITEM_TABLERow, ByVal ENTRY_SN As String, ByVal DISDATE As Date) As DISTRUCT_PH_TABLERow
            Dim rowDISTRUCT_PH_TABLERow As DISTRUCT_PH_TABLERow = CType(Me.NewRow,DISTRUCT_PH_TABLERow)
            ' The array order must match the column order built in InitClass: UNIT_NO, QUANTITY,
            ' DISTRUCT_RESON, EM_NO, ITEM_NO, ENTRY_SN, DISDATE. Each parent row contributes only
            ' its value at index 0, so a Nothing parent throws before any row is added.
            Dim columnValuesArray() As Object = New Object() {parentUNIT_TABLERowByFK_DISTRUCT_PH_TABLE_UNIT_TABLE(0), QUANTITY, DISTRUCT_RESON, parentCLINIC_STUFF_TABLERowByFK_DISTRUCT_PH_TABLE_CLINIC_STUFF_TABLE(0), parentITEM_TABLERowByFK_DISTRUCT_PH_TABLE_ITEM_TABLE(0), ENTRY_SN, DISDATE}
            rowDISTRUCT_PH_TABLERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDISTRUCT_PH_TABLERow)
            Return rowDISTRUCT_PH_TABLERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' The enumerator walks Rows directly. Adding or removing rows during a For Each loop
            ' throws.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DISTRUCT_PH_TABLEDataTable = CType(MyBase.Clone,DISTRUCT_PH_TABLEDataTable)
            ' The base Clone copies the columns into a fresh instance from CreateInstance, but the
            ' typed column fields start as Nothing. InitVars rebinds them, or every xxxColumn
            ' property on the clone would return Nothing.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Clone casts the result of the base Clone to this type, which only works because this
            ' returns the typed table.
            Return New DISTRUCT_PH_TABLEDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' The lookups are by name and must match the names given in InitClass. A name with no
            ' matching column leaves the field Nothing instead of throwing.
            Me.columnUNIT_NO = MyBase.Columns("UNIT_NO")
            Me.columnQUANTITY = MyBase.Columns("QUANTITY")
            Me.columnDISTRUCT_RESON = MyBase.Columns("DISTRUCT_RESON")
            Me.columnEM_NO = MyBase.Columns("EM_NO")
            Me.columnITEM_NO = MyBase.Columns("ITEM_NO")
            Me.columnENTRY_SN = MyBase.Columns("ENTRY_SN")
            Me.columnDISDATE = MyBase.Columns("DISDATE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' MappingType.Element writes each column as a child element in XML, not as an
            ' attribute.
            Me.columnUNIT_NO = New Global.System.Data.DataColumn("UNIT_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_NO)
            Me.columnQUANTITY = New Global.System.Data.DataColumn("QUANTITY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUANTITY)
            Me.columnDISTRUCT_RESON = New Global.System.Data.DataColumn("DISTRUCT_RESON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISTRUCT_RESON)
            Me.columnEM_NO = New Global.System.Data.DataColumn("EM_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEM_NO)
            Me.columnITEM_NO = New Global.System.Data.DataColumn("ITEM_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_NO)
            Me.columnENTRY_SN = New Global.System.Data.DataColumn("ENTRY_SN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENTRY_SN)
            Me.columnDISDATE = New Global.System.Data.DataColumn("DISDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISDATE)
            ' MaxLength applies only to the string columns. Setting a longer value throws, for
            ' example a four-character UNIT_NO against its limit of 3.
            Me.columnUNIT_NO.MaxLength = 3
            Me.columnDISTRUCT_RESON.MaxLength = 300
            Me.columnEM_NO.MaxLength = 4
            Me.columnITEM_NO.MaxLength = 4
            Me.columnENTRY_SN.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDISTRUCT_PH_TABLERow() As DISTRUCT_PH_TABLERow
            ' The new row is detached, with the table's schema and defaults. It takes no part in
            ' the table until it is added.
            Return CType(Me.NewRow,DISTRUCT_PH_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is a DISTRUCT_PH_TABLERow. That is what lets Item and
            ' the typed events cast e.Row without checking.
            Return New DISTRUCT_PH_TABLERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The row type must agree with NewRowFromBuilder, or the table's own row handling and
            ' the typed casts disagree.
            Return GetType(DISTRUCT_PH_TABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The base handler runs first, then the typed event is raised with the same row and
            ' action.
            RaiseEvent DISTRUCT_PH_TABLERowChanged(Me, New DISTRUCT_PH_TABLERowChangeEvent(CType(e.Row,DISTRUCT_PH_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DISTRUCT_PH_TABLERowChanging(Me, New DISTRUCT_PH_TABLERowChangeEvent(CType(e.Row,DISTRUCT_PH_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DISTRUCT_PH_TABLERowDeleted(Me, New DISTRUCT_PH_TABLERowChangeEvent(CType(e.Row,DISTRUCT_PH_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' The typed Deleting event fires while the row still holds its values, before any
            ' Deleted handlers run.
            RaiseEvent DISTRUCT_PH_TABLERowDeleting(Me, New DISTRUCT_PH_TABLERowChangeEvent(CType(e.Row,DISTRUCT_PH_TABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDISTRUCT_PH_TABLERow(ByVal row As DISTRUCT_PH_TABLERow)
            ' Rows.Remove takes the row out of the table entirely rather than marking it Deleted.
            ' No deletion remains in the table to be carried through a later update.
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
            ' The namespace is taken from the DataSet, so changing the DataSet's namespace changes
            ' this fixed value too.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This fixed value must equal the class name, or readers that match on tableTypeName
            ' will not map the XML back to this type.
            attribute2.FixedValue = "DISTRUCT_PH_TABLEDataTable"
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
    Partial Public Class ENTRY_PH_TABLEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The table name must match the name the DataSet and its relations use to find this
            ' table.
            Me.TableName = "ENTRY_PH_TABLE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Settings that equal the DataSet's are left unset, so the table keeps following its
            ' DataSet. table.DataSet must not be Nothing here.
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
            ' The deserialized base already holds the columns, so only the field references are
            ' rebound here. Calling InitClass would add every column again.
            Me.InitVars
        End Sub
        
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
        Public ReadOnly Property ITEM_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITEM_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ENTRY_DIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnENTRY_DIR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EN_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEN_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MY_SNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMY_SN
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ENTRY_PH_TABLERow
            Get
                Return CType(Me.Rows(index),ENTRY_PH_TABLERow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events mirror the base row events and pass the row already cast to
        ''' ENTRY_PH_TABLERow.
        ''' </summary>
        Public Event ENTRY_PH_TABLERowChanging As ENTRY_PH_TABLERowChangeEventHandler
        
        Public Event ENTRY_PH_TABLERowChanged As ENTRY_PH_TABLERowChangeEventHandler
        
        Public Event ENTRY_PH_TABLERowDeleting As ENTRY_PH_TABLERowChangeEventHandler
        
        Public Event ENTRY_PH_TABLERowDeleted As ENTRY_PH_TABLERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddENTRY_PH_TABLERow(ByVal row As ENTRY_PH_TABLERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddENTRY_PH_TABLERow(ByVal parentUNIT_TABLERowByFK_ENTRY_PH_TABLE_UNIT_TABLE As UNIT_TABLERow, ByVal QUANTITY As Integer, ByVal EX_DATE As Date, ByVal parentITEM_TABLERowByFK_ENTRY_PH_TABLE_ITEM_TABLE As ITEM_TABLERow, ByVal ENTRY_DIR As String, ByVal PRICE As Double, ByVal EN_DATE As Date, ByVal MY_SN As String) As ENTRY_PH_TABLERow
            Dim rowENTRY_PH_TABLERow As ENTRY_PH_TABLERow = CType(Me.NewRow,ENTRY_PH_TABLERow)
            ' The values go in by position, so this order must match InitClass: UNIT_NO, QUANTITY,
            ' EX_DATE, ITEM_NO, ENTRY_DIR, PRICE, EN_DATE, MY_SN. Reordering the columns without
            ' this array shifts values into the wrong columns or fails the type conversion.
            Dim columnValuesArray() As Object = New Object() {parentUNIT_TABLERowByFK_ENTRY_PH_TABLE_UNIT_TABLE(0), QUANTITY, EX_DATE, parentITEM_TABLERowByFK_ENTRY_PH_TABLE_ITEM_TABLE(0), ENTRY_DIR, PRICE, EN_DATE, MY_SN}
            rowENTRY_PH_TABLERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowENTRY_PH_TABLERow)
            Return rowENTRY_PH_TABLERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ENTRY_PH_TABLEDataTable = CType(MyBase.Clone,ENTRY_PH_TABLEDataTable)
            ' Rebinds the typed column fields on the clone. Otherwise they stay Nothing after the
            ' base Clone.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Clone casts to this type, so this must keep returning ENTRY_PH_TABLEDataTable.
            Return New ENTRY_PH_TABLEDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' The names must match the columns defined for this table. A name that is not found
            ' leaves its field Nothing without an error.
            Me.columnUNIT_NO = MyBase.Columns("UNIT_NO")
            Me.columnQUANTITY = MyBase.Columns("QUANTITY")
            Me.columnEX_DATE = MyBase.Columns("EX_DATE")
            Me.columnITEM_NO = MyBase.Columns("ITEM_NO")
            Me.columnENTRY_DIR = MyBase.Columns("ENTRY_DIR")
            Me.columnPRICE = MyBase.Columns("PRICE")
            Me.columnEN_DATE = MyBase.Columns("EN_DATE")
            Me.columnMY_SN = MyBase.Columns("MY_SN")
        End Sub
        
    End Class
    
End Class
