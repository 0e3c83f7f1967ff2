Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CLINIC_EMP_TABLERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetVIC_EMP_TABLERows() As VIC_EMP_TABLERow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_VIC_EMP_TABLE_CLINIC_EMP_TABLE")),VIC_EMP_TABLERow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetOUTGOING_EMP_PH_TABLERows() As OUTGOING_EMP_PH_TABLERow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_OUTGOING_EMP_PH_TABLE_CLINIC_EMP_TABLE")),OUTGOING_EMP_PH_TABLERow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CLINIC_STUDENT_TABLERow
        Inherits Global.System.Data.DataRow
        
        Private tableCLINIC_STUDENT_TABLE As CLINIC_STUDENT_TABLEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCLINIC_STUDENT_TABLE = CType(Me.Table,CLINIC_STUDENT_TABLEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ST_NO() As String
            Get
                Return CType(Me(Me.tableCLINIC_STUDENT_TABLE.ST_NOColumn),String)
            End Get
            Set
                Me(Me.tableCLINIC_STUDENT_TABLE.ST_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property HEALTH_NO() As String
            Get
                Return CType(Me(Me.tableCLINIC_STUDENT_TABLE.HEALTH_NOColumn),String)
            End Get
            Set
                Me(Me.tableCLINIC_STUDENT_TABLE.HEALTH_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BLOOD_GROUP() As String
            Get
                Return CType(Me(Me.tableCLINIC_STUDENT_TABLE.BLOOD_GROUPColumn),String)
            End Get
            Set
                Me(Me.tableCLINIC_STUDENT_TABLE.BLOOD_GROUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FAMILY_HISTORY() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLINIC_STUDENT_TABLE.FAMILY_HISTORYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAMILY_HISTORY' in table 'CLINIC_STUDENT_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLINIC_STUDENT_TABLE.FAMILY_HISTORYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ALLERGIES() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLINIC_STUDENT_TABLE.ALLERGIESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALLERGIES' in table 'CLINIC_STUDENT_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLINIC_STUDENT_TABLE.ALLERGIESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFAMILY_HISTORYNull() As Boolean
            Return Me.IsNull(Me.tableCLINIC_STUDENT_TABLE.FAMILY_HISTORYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFAMILY_HISTORYNull()
            Me(Me.tableCLINIC_STUDENT_TABLE.FAMILY_HISTORYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsALLERGIESNull() As Boolean
            Return Me.IsNull(Me.tableCLINIC_STUDENT_TABLE.ALLERGIESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetALLERGIESNull()
            Me(Me.tableCLINIC_STUDENT_TABLE.ALLERGIESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetVIC_ST_TABLERows() As VIC_ST_TABLERow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_VIC_ST_TABLE_CLINIC_STUDENT_TABLE")),VIC_ST_TABLERow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetOUTGOING_ST_PH_TABLERows() As OUTGOING_ST_PH_TABLERow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_OUTGOING_ST_PH_TABLE_CLINIC_STUDENT_TABLE")),OUTGOING_ST_PH_TABLERow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetHEALTH_TABLERows() As HEALTH_TABLERow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_HEALTH_TABLE_CLINIC_STUDENT_TABLE")),HEALTH_TABLERow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetFORM_TABLERows() As FORM_TABLERow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_FORM_TABLE_CLINIC_STUDENT_TABLE")),FORM_TABLERow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CLINIC_STUFF_TABLERow
        Inherits Global.System.Data.DataRow
        
        Private tableCLINIC_STUFF_TABLE As CLINIC_STUFF_TABLEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCLINIC_STUFF_TABLE = CType(Me.Table,CLINIC_STUFF_TABLEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EM_NO() As String
            Get
                Return CType(Me(Me.tableCLINIC_STUFF_TABLE.EM_NOColumn),String)
            End Get
            Set
                Me(Me.tableCLINIC_STUFF_TABLE.EM_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EM_NAME() As String
            Get
                Return CType(Me(Me.tableCLINIC_STUFF_TABLE.EM_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableCLINIC_STUFF_TABLE.EM_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property JOB_TITLE() As String
            Get
                Return CType(Me(Me.tableCLINIC_STUFF_TABLE.JOB_TITLEColumn),String)
            End Get
            Set
                Me(Me.tableCLINIC_STUFF_TABLE.JOB_TITLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EM_POWER() As Byte
            Get
                Return CType(Me(Me.tableCLINIC_STUFF_TABLE.EM_POWERColumn),Byte)
            End Get
            Set
                Me(Me.tableCLINIC_STUFF_TABLE.EM_POWERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EM_PASS() As String
            Get
                Return CType(Me(Me.tableCLINIC_STUFF_TABLE.EM_PASSColumn),String)
            End Get
            Set
                Me(Me.tableCLINIC_STUFF_TABLE.EM_PASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EM_ID() As String
            Get
                Return CType(Me(Me.tableCLINIC_STUFF_TABLE.EM_IDColumn),String)
            End Get
            Set
                Me(Me.tableCLINIC_STUFF_TABLE.EM_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ACTIVE() As Byte
            Get
                Return CType(Me(Me.tableCLINIC_STUFF_TABLE.ACTIVEColumn),Byte)
            End Get
            Set
                Me(Me.tableCLINIC_STUFF_TABLE.ACTIVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetOUTGOING_ST_PH_TABLERows() As OUTGOING_ST_PH_TABLERow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_OUTGOING_ST_PH_TABLE_CLINIC_STUFF_TABLE")),OUTGOING_ST_PH_TABLERow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetOUTGOING_EMP_PH_TABLERows() As OUTGOING_EMP_PH_TABLERow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_OUTGOING_EMP_PH_TABLE_CLINIC_STUFF_TABLE")),OUTGOING_EMP_PH_TABLERow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetHEALTH_TABLERows() As HEALTH_TABLERow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_HEALTH_TABLE_CLINIC_STUFF_TABLE")),HEALTH_TABLERow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetHEALTH_EM_TABLERows() As HEALTH_EM_TABLERow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_HEALTH_EM_TABLE_CLINIC_STUFF_TABLE")),HEALTH_EM_TABLERow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetDISTRUCT_PH_TABLERows() As DISTRUCT_PH_TABLERow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_DISTRUCT_PH_TABLE_CLINIC_STUFF_TABLE")),DISTRUCT_PH_TABLERow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class COLLEGE_EMP_TABLERow
        Inherits Global.System.Data.DataRow
        
        Private tableCOLLEGE_EMP_TABLE As COLLEGE_EMP_TABLEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCOLLEGE_EMP_TABLE = CType(Me.Table,COLLEGE_EMP_TABLEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EM_NO() As String
            Get
                Return CType(Me(Me.tableCOLLEGE_EMP_TABLE.EM_NOColumn),String)
            End Get
            Set
                Me(Me.tableCOLLEGE_EMP_TABLE.EM_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EM_NAME() As String
            Get
                Return CType(Me(Me.tableCOLLEGE_EMP_TABLE.EM_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableCOLLEGE_EMP_TABLE.EM_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property WORKING() As Integer
            Get
                Return CType(Me(Me.tableCOLLEGE_EMP_TABLE.WORKINGColumn),Integer)
            End Get
            Set
                Me(Me.tableCOLLEGE_EMP_TABLE.WORKINGColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class COLLEGE_ST_TABLERow
        Inherits Global.System.Data.DataRow
        
        Private tableCOLLEGE_ST_TABLE As COLLEGE_ST_TABLEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCOLLEGE_ST_TABLE = CType(Me.Table,COLLEGE_ST_TABLEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ST_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCOLLEGE_ST_TABLE.ST_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST_NO' in table 'COLLEGE_ST_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOLLEGE_ST_TABLE.ST_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LOACL_PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCOLLEGE_ST_TABLE.LOACL_PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOACL_PHONE' in table 'COLLEGE_ST_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOLLEGE_ST_TABLE.LOACL_PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CELL_PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCOLLEGE_ST_TABLE.CELL_PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CELL_PHONE' in table 'COLLEGE_ST_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOLLEGE_ST_TABLE.CELL_PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SEX() As String
            Get
                Try 
                    Return CType(Me(Me.tableCOLLEGE_ST_TABLE.SEXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEX' in table 'COLLEGE_ST_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOLLEGE_ST_TABLE.SEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PROGRAM() As String
            Get
                Try 
                    Return CType(Me(Me.tableCOLLEGE_ST_TABLE.PROGRAMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROGRAM' in table 'COLLEGE_ST_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOLLEGE_ST_TABLE.PROGRAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ST_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableCOLLEGE_ST_TABLE.ST_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST_NAME' in table 'COLLEGE_ST_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOLLEGE_ST_TABLE.ST_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ISPAID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCOLLEGE_ST_TABLE.ISPAIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISPAID' in table 'COLLEGE_ST_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOLLEGE_ST_TABLE.ISPAIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SPEC() As String
            Get
                Try 
                    Return CType(Me(Me.tableCOLLEGE_ST_TABLE.SPECColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPEC' in table 'COLLEGE_ST_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOLLEGE_ST_TABLE.SPECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsST_NONull() As Boolean
            Return Me.IsNull(Me.tableCOLLEGE_ST_TABLE.ST_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetST_NONull()
            Me(Me.tableCOLLEGE_ST_TABLE.ST_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLOACL_PHONENull() As Boolean
            Return Me.IsNull(Me.tableCOLLEGE_ST_TABLE.LOACL_PHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLOACL_PHONENull()
            Me(Me.tableCOLLEGE_ST_TABLE.LOACL_PHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCELL_PHONENull() As Boolean
            Return Me.IsNull(Me.tableCOLLEGE_ST_TABLE.CELL_PHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCELL_PHONENull()
            Me(Me.tableCOLLEGE_ST_TABLE.CELL_PHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSEXNull() As Boolean
            Return Me.IsNull(Me.tableCOLLEGE_ST_TABLE.SEXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSEXNull()
            Me(Me.tableCOLLEGE_ST_TABLE.SEXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPROGRAMNull() As Boolean
            Return Me.IsNull(Me.tableCOLLEGE_ST_TABLE.PROGRAMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPROGRAMNull()
            Me(Me.tableCOLLEGE_ST_TABLE.PROGRAMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsST_NAMENull() As Boolean
            Return Me.IsNull(Me.tableCOLLEGE_ST_TABLE.ST_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetST_NAMENull()
            Me(Me.tableCOLLEGE_ST_TABLE.ST_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsISPAIDNull() As Boolean
            Return Me.IsNull(Me.tableCOLLEGE_ST_TABLE.ISPAIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetISPAIDNull()
            Me(Me.tableCOLLEGE_ST_TABLE.ISPAIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSPECNull() As Boolean
            Return Me.IsNull(Me.tableCOLLEGE_ST_TABLE.SPECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSPECNull()
            Me(Me.tableCOLLEGE_ST_TABLE.SPECColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DISTRUCT_PH_TABLERow
        Inherits Global.System.Data.DataRow
        
        Private tableDISTRUCT_PH_TABLE As DISTRUCT_PH_TABLEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDISTRUCT_PH_TABLE = CType(Me.Table,DISTRUCT_PH_TABLEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UNIT_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDISTRUCT_PH_TABLE.UNIT_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNIT_NO' in table 'DISTRUCT_PH_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDISTRUCT_PH_TABLE.UNIT_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property QUANTITY() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDISTRUCT_PH_TABLE.QUANTITYColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QUANTITY' in table 'DISTRUCT_PH_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDISTRUCT_PH_TABLE.QUANTITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DISTRUCT_RESON() As String
            Get
                Try 
                    Return CType(Me(Me.tableDISTRUCT_PH_TABLE.DISTRUCT_RESONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISTRUCT_RESON' in table 'DISTRUCT_PH_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDISTRUCT_PH_TABLE.DISTRUCT_RESONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EM_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDISTRUCT_PH_TABLE.EM_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EM_NO' in table 'DISTRUCT_PH_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDISTRUCT_PH_TABLE.EM_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ITEM_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDISTRUCT_PH_TABLE.ITEM_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_NO' in table 'DISTRUCT_PH_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDISTRUCT_PH_TABLE.ITEM_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ENTRY_SN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDISTRUCT_PH_TABLE.ENTRY_SNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ENTRY_SN' in table 'DISTRUCT_PH_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDISTRUCT_PH_TABLE.ENTRY_SNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DISDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDISTRUCT_PH_TABLE.DISDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISDATE' in table 'DISTRUCT_PH_TABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDISTRUCT_PH_TABLE.DISDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property UNIT_TABLERow() As UNIT_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_DISTRUCT_PH_TABLE_UNIT_TABLE")),UNIT_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_DISTRUCT_PH_TABLE_UNIT_TABLE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ITEM_TABLERow() As ITEM_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_DISTRUCT_PH_TABLE_ITEM_TABLE")),ITEM_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_DISTRUCT_PH_TABLE_ITEM_TABLE"))
            End Set
        End Property
        
    End Class
    
End Class
