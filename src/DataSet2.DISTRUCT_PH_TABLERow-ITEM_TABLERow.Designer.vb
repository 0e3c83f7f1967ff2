Option Strict Off
Option Explicit On

Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DISTRUCT_PH_TABLERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLINIC_STUFF_TABLERow() As CLINIC_STUFF_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_DISTRUCT_PH_TABLE_CLINIC_STUFF_TABLE")),CLINIC_STUFF_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_DISTRUCT_PH_TABLE_CLINIC_STUFF_TABLE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUNIT_NONull() As Boolean
            Return Me.IsNull(Me.tableDISTRUCT_PH_TABLE.UNIT_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUNIT_NONull()
            Me(Me.tableDISTRUCT_PH_TABLE.UNIT_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQUANTITYNull() As Boolean
            Return Me.IsNull(Me.tableDISTRUCT_PH_TABLE.QUANTITYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQUANTITYNull()
            Me(Me.tableDISTRUCT_PH_TABLE.QUANTITYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDISTRUCT_RESONNull() As Boolean
            Return Me.IsNull(Me.tableDISTRUCT_PH_TABLE.DISTRUCT_RESONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDISTRUCT_RESONNull()
            Me(Me.tableDISTRUCT_PH_TABLE.DISTRUCT_RESONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEM_NONull() As Boolean
            Return Me.IsNull(Me.tableDISTRUCT_PH_TABLE.EM_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEM_NONull()
            Me(Me.tableDISTRUCT_PH_TABLE.EM_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITEM_NONull() As Boolean
            Return Me.IsNull(Me.tableDISTRUCT_PH_TABLE.ITEM_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITEM_NONull()
            Me(Me.tableDISTRUCT_PH_TABLE.ITEM_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_SNNull() As Boolean
            Return Me.IsNull(Me.tableDISTRUCT_PH_TABLE.ENTRY_SNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_SNNull()
            Me(Me.tableDISTRUCT_PH_TABLE.ENTRY_SNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDISDATENull() As Boolean
            Return Me.IsNull(Me.tableDISTRUCT_PH_TABLE.DISDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDISDATENull()
            Me(Me.tableDISTRUCT_PH_TABLE.DISDATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ENTRY_PH_TABLERow
        Inherits Global.System.Data.DataRow
        
        Private tableENTRY_PH_TABLE As ENTRY_PH_TABLEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableENTRY_PH_TABLE = CType(Me.Table,ENTRY_PH_TABLEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNIT_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableENTRY_PH_TABLE.UNIT_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNIT_NO' in table 'ENTRY_PH_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENTRY_PH_TABLE.UNIT_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableENTRY_PH_TABLE.QUANTITYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QUANTITY' in table 'ENTRY_PH_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENTRY_PH_TABLE.QUANTITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EX_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableENTRY_PH_TABLE.EX_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EX_DATE' in table 'ENTRY_PH_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENTRY_PH_TABLE.EX_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableENTRY_PH_TABLE.ITEM_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_NO' in table 'ENTRY_PH_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENTRY_PH_TABLE.ITEM_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_DIR() As String
            Get
                Try 
                    Return CType(Me(Me.tableENTRY_PH_TABLE.ENTRY_DIRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ENTRY_DIR' in table 'ENTRY_PH_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENTRY_PH_TABLE.ENTRY_DIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRICE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableENTRY_PH_TABLE.PRICEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRICE' in table 'ENTRY_PH_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENTRY_PH_TABLE.PRICEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EN_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableENTRY_PH_TABLE.EN_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EN_DATE' in table 'ENTRY_PH_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENTRY_PH_TABLE.EN_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MY_SN() As String
            Get
                Try 
                    Return CType(Me(Me.tableENTRY_PH_TABLE.MY_SNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MY_SN' in table 'ENTRY_PH_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableENTRY_PH_TABLE.MY_SNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNIT_TABLERow() As UNIT_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ENTRY_PH_TABLE_UNIT_TABLE")),UNIT_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ENTRY_PH_TABLE_UNIT_TABLE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_TABLERow() As ITEM_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ENTRY_PH_TABLE_ITEM_TABLE")),ITEM_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ENTRY_PH_TABLE_ITEM_TABLE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUNIT_NONull() As Boolean
            Return Me.IsNull(Me.tableENTRY_PH_TABLE.UNIT_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUNIT_NONull()
            Me(Me.tableENTRY_PH_TABLE.UNIT_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQUANTITYNull() As Boolean
            Return Me.IsNull(Me.tableENTRY_PH_TABLE.QUANTITYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQUANTITYNull()
            Me(Me.tableENTRY_PH_TABLE.QUANTITYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEX_DATENull() As Boolean
            Return Me.IsNull(Me.tableENTRY_PH_TABLE.EX_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEX_DATENull()
            Me(Me.tableENTRY_PH_TABLE.EX_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITEM_NONull() As Boolean
            Return Me.IsNull(Me.tableENTRY_PH_TABLE.ITEM_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITEM_NONull()
            Me(Me.tableENTRY_PH_TABLE.ITEM_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTRY_DIRNull() As Boolean
            Return Me.IsNull(Me.tableENTRY_PH_TABLE.ENTRY_DIRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTRY_DIRNull()
            Me(Me.tableENTRY_PH_TABLE.ENTRY_DIRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRICENull() As Boolean
            Return Me.IsNull(Me.tableENTRY_PH_TABLE.PRICEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRICENull()
            Me(Me.tableENTRY_PH_TABLE.PRICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEN_DATENull() As Boolean
            Return Me.IsNull(Me.tableENTRY_PH_TABLE.EN_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEN_DATENull()
            Me(Me.tableENTRY_PH_TABLE.EN_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMY_SNNull() As Boolean
            Return Me.IsNull(Me.tableENTRY_PH_TABLE.MY_SNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMY_SNNull()
            Me(Me.tableENTRY_PH_TABLE.MY_SNColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FORM_TABLERow
        Inherits Global.System.Data.DataRow
        
        Private tableFORM_TABLE As FORM_TABLEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFORM_TABLE = CType(Me.Table,FORM_TABLEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPRATION_DATE() As Date
            Get
                Return CType(Me(Me.tableFORM_TABLE.OPRATION_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableFORM_TABLE.OPRATION_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEALTH_NO() As String
            Get
                Return CType(Me(Me.tableFORM_TABLE.HEALTH_NOColumn),String)
            End Get
            Set
                Me(Me.tableFORM_TABLE.HEALTH_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPERATION_TYPE() As Integer
            Get
                Return CType(Me(Me.tableFORM_TABLE.OPERATION_TYPEColumn),Integer)
            End Get
            Set
                Me(Me.tableFORM_TABLE.OPERATION_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_FORM() As String
            Get
                Return CType(Me(Me.tableFORM_TABLE.ID_FORMColumn),String)
            End Get
            Set
                Me(Me.tableFORM_TABLE.ID_FORMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLINIC_STUDENT_TABLERow() As CLINIC_STUDENT_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_FORM_TABLE_CLINIC_STUDENT_TABLE")),CLINIC_STUDENT_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_FORM_TABLE_CLINIC_STUDENT_TABLE"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class HEALTH_EM_TABLERow
        Inherits Global.System.Data.DataRow
        
        Private tableHEALTH_EM_TABLE As HEALTH_EM_TABLEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHEALTH_EM_TABLE = CType(Me.Table,HEALTH_EM_TABLEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEALTH_NO() As String
            Get
                Return CType(Me(Me.tableHEALTH_EM_TABLE.HEALTH_NOColumn),String)
            End Get
            Set
                Me(Me.tableHEALTH_EM_TABLE.HEALTH_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ILL_NO() As String
            Get
                Return CType(Me(Me.tableHEALTH_EM_TABLE.ILL_NOColumn),String)
            End Get
            Set
                Me(Me.tableHEALTH_EM_TABLE.ILL_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_NO() As String
            Get
                Return CType(Me(Me.tableHEALTH_EM_TABLE.T_NOColumn),String)
            End Get
            Set
                Me(Me.tableHEALTH_EM_TABLE.T_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VISTE_DATE() As Date
            Get
                Return CType(Me(Me.tableHEALTH_EM_TABLE.VISTE_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableHEALTH_EM_TABLE.VISTE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E_NO() As String
            Get
                Return CType(Me(Me.tableHEALTH_EM_TABLE.E_NOColumn),String)
            End Get
            Set
                Me(Me.tableHEALTH_EM_TABLE.E_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TREATMENT_TABLERow() As TREATMENT_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_HEALTH_EM_TABLE_TREATMENT_TABLE")),TREATMENT_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_HEALTH_EM_TABLE_TREATMENT_TABLE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ILLNESS_TABLERow() As ILLNESS_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_HEALTH_EM_TABLE_ILLNESS_TABLE")),ILLNESS_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_HEALTH_EM_TABLE_ILLNESS_TABLE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLINIC_STUFF_TABLERow() As CLINIC_STUFF_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_HEALTH_EM_TABLE_CLINIC_STUFF_TABLE")),CLINIC_STUFF_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_HEALTH_EM_TABLE_CLINIC_STUFF_TABLE"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class HEALTH_TABLERow
        Inherits Global.System.Data.DataRow
        
        Private tableHEALTH_TABLE As HEALTH_TABLEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHEALTH_TABLE = CType(Me.Table,HEALTH_TABLEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEALTH_NO() As String
            Get
                Return CType(Me(Me.tableHEALTH_TABLE.HEALTH_NOColumn),String)
            End Get
            Set
                Me(Me.tableHEALTH_TABLE.HEALTH_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ILL_NO() As String
            Get
                Return CType(Me(Me.tableHEALTH_TABLE.ILL_NOColumn),String)
            End Get
            Set
                Me(Me.tableHEALTH_TABLE.ILL_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_NO() As String
            Get
                Return CType(Me(Me.tableHEALTH_TABLE.T_NOColumn),String)
            End Get
            Set
                Me(Me.tableHEALTH_TABLE.T_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VISTE_DATE() As Date
            Get
                Return CType(Me(Me.tableHEALTH_TABLE.VISTE_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableHEALTH_TABLE.VISTE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EM_NO() As String
            Get
                Return CType(Me(Me.tableHEALTH_TABLE.EM_NOColumn),String)
            End Get
            Set
                Me(Me.tableHEALTH_TABLE.EM_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TREATMENT_TABLERow() As TREATMENT_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_HEALTH_TABLE_TREATMENT_TABLE")),TREATMENT_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_HEALTH_TABLE_TREATMENT_TABLE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ILLNESS_TABLERow() As ILLNESS_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_HEALTH_TABLE_ILLNESS_TABLE")),ILLNESS_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_HEALTH_TABLE_ILLNESS_TABLE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLINIC_STUFF_TABLERow() As CLINIC_STUFF_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_HEALTH_TABLE_CLINIC_STUFF_TABLE")),CLINIC_STUFF_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_HEALTH_TABLE_CLINIC_STUFF_TABLE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLINIC_STUDENT_TABLERow() As CLINIC_STUDENT_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_HEALTH_TABLE_CLINIC_STUDENT_TABLE")),CLINIC_STUDENT_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_HEALTH_TABLE_CLINIC_STUDENT_TABLE"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ILLNESS_TABLERow
        Inherits Global.System.Data.DataRow
        
        Private tableILLNESS_TABLE As ILLNESS_TABLEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableILLNESS_TABLE = CType(Me.Table,ILLNESS_TABLEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ILL_NO() As String
            Get
                Return CType(Me(Me.tableILLNESS_TABLE.ILL_NOColumn),String)
            End Get
            Set
                Me(Me.tableILLNESS_TABLE.ILL_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ILL_NAME() As String
            Get
                Return CType(Me(Me.tableILLNESS_TABLE.ILL_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableILLNESS_TABLE.ILL_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetHEALTH_TABLERows() As HEALTH_TABLERow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_HEALTH_TABLE_ILLNESS_TABLE")),HEALTH_TABLERow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetHEALTH_EM_TABLERows() As HEALTH_EM_TABLERow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_HEALTH_EM_TABLE_ILLNESS_TABLE")),HEALTH_EM_TABLERow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ITEM_TABLERow
        Inherits Global.System.Data.DataRow
        
        Private tableITEM_TABLE As ITEM_TABLEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableITEM_TABLE = CType(Me.Table,ITEM_TABLEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_NO() As String
            Get
                Return CType(Me(Me.tableITEM_TABLE.ITEM_NOColumn),String)
            End Get
            Set
                Me(Me.tableITEM_TABLE.ITEM_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_NAME() As String
            Get
                Return CType(Me(Me.tableITEM_TABLE.ITEM_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableITEM_TABLE.ITEM_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetOUTGOING_ST_PH_TABLERows() As OUTGOING_ST_PH_TABLERow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_OUTGOING_ST_PH_TABLE_ITEM_TABLE")),OUTGOING_ST_PH_TABLERow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetOUTGOING_EMP_PH_TABLERows() As OUTGOING_EMP_PH_TABLERow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_OUTGOING_EMP_PH_TABLE_ITEM_TABLE")),OUTGOING_EMP_PH_TABLERow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetENTRY_PH_TABLERows() As ENTRY_PH_TABLERow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ENTRY_PH_TABLE_ITEM_TABLE")),ENTRY_PH_TABLERow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDISTRUCT_PH_TABLERows() As DISTRUCT_PH_TABLERow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_DISTRUCT_PH_TABLE_ITEM_TABLE")),DISTRUCT_PH_TABLERow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAVAILABLE_DRUGSRows() As AVAILABLE_DRUGSRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_AVAILABLE_DRUGS_ITEM_TABLE")),AVAILABLE_DRUGSRow())
        End Function
    End Class
    
End Class
