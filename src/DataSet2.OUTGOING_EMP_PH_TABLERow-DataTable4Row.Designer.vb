Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OUTGOING_EMP_PH_TABLERow
        Inherits Global.System.Data.DataRow
        
        Private tableOUTGOING_EMP_PH_TABLE As OUTGOING_EMP_PH_TABLEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOUTGOING_EMP_PH_TABLE = CType(Me.Table,OUTGOING_EMP_PH_TABLEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEALTH_NO() As String
            Get
                Return CType(Me(Me.tableOUTGOING_EMP_PH_TABLE.HEALTH_NOColumn),String)
            End Get
            Set
                Me(Me.tableOUTGOING_EMP_PH_TABLE.HEALTH_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OUT_DATE() As Date
            Get
                Return CType(Me(Me.tableOUTGOING_EMP_PH_TABLE.OUT_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableOUTGOING_EMP_PH_TABLE.OUT_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNIT_NO() As String
            Get
                Return CType(Me(Me.tableOUTGOING_EMP_PH_TABLE.UNIT_NOColumn),String)
            End Get
            Set
                Me(Me.tableOUTGOING_EMP_PH_TABLE.UNIT_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_NO() As String
            Get
                Return CType(Me(Me.tableOUTGOING_EMP_PH_TABLE.ITEM_NOColumn),String)
            End Get
            Set
                Me(Me.tableOUTGOING_EMP_PH_TABLE.ITEM_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITY() As Integer
            Get
                Return CType(Me(Me.tableOUTGOING_EMP_PH_TABLE.QUANTITYColumn),Integer)
            End Get
            Set
                Me(Me.tableOUTGOING_EMP_PH_TABLE.QUANTITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EM_NO() As String
            Get
                Return CType(Me(Me.tableOUTGOING_EMP_PH_TABLE.EM_NOColumn),String)
            End Get
            Set
                Me(Me.tableOUTGOING_EMP_PH_TABLE.EM_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTRY_SN() As String
            Get
                Return CType(Me(Me.tableOUTGOING_EMP_PH_TABLE.ENTRY_SNColumn),String)
            End Get
            Set
                Me(Me.tableOUTGOING_EMP_PH_TABLE.ENTRY_SNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNIT_TABLERow() As UNIT_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_OUTGOING_EMP_PH_TABLE_UNIT_TABLE")),UNIT_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_OUTGOING_EMP_PH_TABLE_UNIT_TABLE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_TABLERow() As ITEM_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_OUTGOING_EMP_PH_TABLE_ITEM_TABLE")),ITEM_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_OUTGOING_EMP_PH_TABLE_ITEM_TABLE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLINIC_STUFF_TABLERow() As CLINIC_STUFF_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_OUTGOING_EMP_PH_TABLE_CLINIC_STUFF_TABLE")),CLINIC_STUFF_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_OUTGOING_EMP_PH_TABLE_CLINIC_STUFF_TABLE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLINIC_EMP_TABLERow() As CLINIC_EMP_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_OUTGOING_EMP_PH_TABLE_CLINIC_EMP_TABLE")),CLINIC_EMP_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_OUTGOING_EMP_PH_TABLE_CLINIC_EMP_TABLE"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OUTGOING_ST_PH_TABLERow
        Inherits Global.System.Data.DataRow
        
        Private tableOUTGOING_ST_PH_TABLE As OUTGOING_ST_PH_TABLEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOUTGOING_ST_PH_TABLE = CType(Me.Table,OUTGOING_ST_PH_TABLEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OUT_DATE() As Date
            Get
                Return CType(Me(Me.tableOUTGOING_ST_PH_TABLE.OUT_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableOUTGOING_ST_PH_TABLE.OUT_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNIT_NO() As String
            Get
                Return CType(Me(Me.tableOUTGOING_ST_PH_TABLE.UNIT_NOColumn),String)
            End Get
            Set
                Me(Me.tableOUTGOING_ST_PH_TABLE.UNIT_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITY() As Integer
            Get
                Return CType(Me(Me.tableOUTGOING_ST_PH_TABLE.QUANTITYColumn),Integer)
            End Get
            Set
                Me(Me.tableOUTGOING_ST_PH_TABLE.QUANTITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEALTH_NO() As String
            Get
                Return CType(Me(Me.tableOUTGOING_ST_PH_TABLE.HEALTH_NOColumn),String)
            End Get
            Set
                Me(Me.tableOUTGOING_ST_PH_TABLE.HEALTH_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EM_NO() As String
            Get
                Return CType(Me(Me.tableOUTGOING_ST_PH_TABLE.EM_NOColumn),String)
            End Get
            Set
                Me(Me.tableOUTGOING_ST_PH_TABLE.EM_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_NO() As String
            Get
                Return CType(Me(Me.tableOUTGOING_ST_PH_TABLE.ITEM_NOColumn),String)
            End Get
            Set
                Me(Me.tableOUTGOING_ST_PH_TABLE.ITEM_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EBTRY_SN() As String
            Get
                Return CType(Me(Me.tableOUTGOING_ST_PH_TABLE.EBTRY_SNColumn),String)
            End Get
            Set
                Me(Me.tableOUTGOING_ST_PH_TABLE.EBTRY_SNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNIT_TABLERow() As UNIT_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_OUTGOING_ST_PH_TABLE_UNIT_TABLE")),UNIT_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_OUTGOING_ST_PH_TABLE_UNIT_TABLE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_TABLERow() As ITEM_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_OUTGOING_ST_PH_TABLE_ITEM_TABLE")),ITEM_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_OUTGOING_ST_PH_TABLE_ITEM_TABLE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLINIC_STUFF_TABLERow() As CLINIC_STUFF_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_OUTGOING_ST_PH_TABLE_CLINIC_STUFF_TABLE")),CLINIC_STUFF_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_OUTGOING_ST_PH_TABLE_CLINIC_STUFF_TABLE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLINIC_STUDENT_TABLERow() As CLINIC_STUDENT_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_OUTGOING_ST_PH_TABLE_CLINIC_STUDENT_TABLE")),CLINIC_STUDENT_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_OUTGOING_ST_PH_TABLE_CLINIC_STUDENT_TABLE"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TREATMENT_TABLERow
        Inherits Global.System.Data.DataRow
        
        Private tableTREATMENT_TABLE As TREATMENT_TABLEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTREATMENT_TABLE = CType(Me.Table,TREATMENT_TABLEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_NO() As String
            Get
                Return CType(Me(Me.tableTREATMENT_TABLE.T_NOColumn),String)
            End Get
            Set
                Me(Me.tableTREATMENT_TABLE.T_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_NAME() As String
            Get
                Return CType(Me(Me.tableTREATMENT_TABLE.T_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableTREATMENT_TABLE.T_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetHEALTH_TABLERows() As HEALTH_TABLERow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_HEALTH_TABLE_TREATMENT_TABLE")),HEALTH_TABLERow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetHEALTH_EM_TABLERows() As HEALTH_EM_TABLERow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_HEALTH_EM_TABLE_TREATMENT_TABLE")),HEALTH_EM_TABLERow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UNIT_TABLERow
        Inherits Global.System.Data.DataRow
        
        Private tableUNIT_TABLE As UNIT_TABLEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUNIT_TABLE = CType(Me.Table,UNIT_TABLEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNIT_NO() As String
            Get
                Return CType(Me(Me.tableUNIT_TABLE.UNIT_NOColumn),String)
            End Get
            Set
                Me(Me.tableUNIT_TABLE.UNIT_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNIT_NAME() As String
            Get
                Return CType(Me(Me.tableUNIT_TABLE.UNIT_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableUNIT_TABLE.UNIT_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetOUTGOING_ST_PH_TABLERows() As OUTGOING_ST_PH_TABLERow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_OUTGOING_ST_PH_TABLE_UNIT_TABLE")),OUTGOING_ST_PH_TABLERow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetOUTGOING_EMP_PH_TABLERows() As OUTGOING_EMP_PH_TABLERow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_OUTGOING_EMP_PH_TABLE_UNIT_TABLE")),OUTGOING_EMP_PH_TABLERow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetENTRY_PH_TABLERows() As ENTRY_PH_TABLERow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_ENTRY_PH_TABLE_UNIT_TABLE")),ENTRY_PH_TABLERow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetDISTRUCT_PH_TABLERows() As DISTRUCT_PH_TABLERow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_DISTRUCT_PH_TABLE_UNIT_TABLE")),DISTRUCT_PH_TABLERow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAVAILABLE_DRUGSRows() As AVAILABLE_DRUGSRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_AVAILABLE_DRUGS_UNIT_TABLE")),AVAILABLE_DRUGSRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VIC_EMP_TABLERow
        Inherits Global.System.Data.DataRow
        
        Private tableVIC_EMP_TABLE As VIC_EMP_TABLEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVIC_EMP_TABLE = CType(Me.Table,VIC_EMP_TABLEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEALTH_NO() As String
            Get
                Return CType(Me(Me.tableVIC_EMP_TABLE.HEALTH_NOColumn),String)
            End Get
            Set
                Me(Me.tableVIC_EMP_TABLE.HEALTH_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIGNOSIS() As String
            Get
                Return CType(Me(Me.tableVIC_EMP_TABLE.DIGNOSISColumn),String)
            End Get
            Set
                Me(Me.tableVIC_EMP_TABLE.DIGNOSISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIC_DATE() As Date
            Get
                Return CType(Me(Me.tableVIC_EMP_TABLE.VIC_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableVIC_EMP_TABLE.VIC_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TREATMENT_HAND() As String
            Get
                Return CType(Me(Me.tableVIC_EMP_TABLE.TREATMENT_HANDColumn),String)
            End Get
            Set
                Me(Me.tableVIC_EMP_TABLE.TREATMENT_HANDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DAYS() As Integer
            Get
                Return CType(Me(Me.tableVIC_EMP_TABLE.DAYSColumn),Integer)
            End Get
            Set
                Me(Me.tableVIC_EMP_TABLE.DAYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OOFICAIL_DOCTOR() As String
            Get
                Return CType(Me(Me.tableVIC_EMP_TABLE.OOFICAIL_DOCTORColumn),String)
            End Get
            Set
                Me(Me.tableVIC_EMP_TABLE.OOFICAIL_DOCTORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLINIC_EMP_TABLERow() As CLINIC_EMP_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_VIC_EMP_TABLE_CLINIC_EMP_TABLE")),CLINIC_EMP_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_VIC_EMP_TABLE_CLINIC_EMP_TABLE"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VIC_ST_TABLERow
        Inherits Global.System.Data.DataRow
        
        Private tableVIC_ST_TABLE As VIC_ST_TABLEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVIC_ST_TABLE = CType(Me.Table,VIC_ST_TABLEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEALTH_NO() As String
            Get
                Return CType(Me(Me.tableVIC_ST_TABLE.HEALTH_NOColumn),String)
            End Get
            Set
                Me(Me.tableVIC_ST_TABLE.HEALTH_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIGNOSIS() As String
            Get
                Return CType(Me(Me.tableVIC_ST_TABLE.DIGNOSISColumn),String)
            End Get
            Set
                Me(Me.tableVIC_ST_TABLE.DIGNOSISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIC_DATE() As Date
            Get
                Return CType(Me(Me.tableVIC_ST_TABLE.VIC_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableVIC_ST_TABLE.VIC_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TREATMENT_HAND() As String
            Get
                Return CType(Me(Me.tableVIC_ST_TABLE.TREATMENT_HANDColumn),String)
            End Get
            Set
                Me(Me.tableVIC_ST_TABLE.TREATMENT_HANDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DAYS() As Integer
            Get
                Return CType(Me(Me.tableVIC_ST_TABLE.DAYSColumn),Integer)
            End Get
            Set
                Me(Me.tableVIC_ST_TABLE.DAYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFFICAIL_DOCTOR() As String
            Get
                Return CType(Me(Me.tableVIC_ST_TABLE.OFFICAIL_DOCTORColumn),String)
            End Get
            Set
                Me(Me.tableVIC_ST_TABLE.OFFICAIL_DOCTORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLINIC_STUDENT_TABLERow() As CLINIC_STUDENT_TABLERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_VIC_ST_TABLE_CLINIC_STUDENT_TABLE")),CLINIC_STUDENT_TABLERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_VIC_ST_TABLE_CLINIC_STUDENT_TABLE"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataTable1Row
        Inherits Global.System.Data.DataRow
        
        Private tableDataTable1 As DataTable1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDataTable1 = CType(Me.Table,DataTable1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property تاريخ_ووقت_الزيارة() As Date
            Get
                Return CType(Me(Me.tableDataTable1.تاريخ_ووقت_الزيارةColumn),Date)
            End Get
            Set
                Me(Me.tableDataTable1.تاريخ_ووقت_الزيارةColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property المرض() As String
            Get
                Return CType(Me(Me.tableDataTable1.المرضColumn),String)
            End Get
            Set
                Me(Me.tableDataTable1.المرضColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property التشخيص() As String
            Get
                Return CType(Me(Me.tableDataTable1.التشخيصColumn),String)
            End Get
            Set
                Me(Me.tableDataTable1.التشخيصColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property الطبيب_المشرف() As String
            Get
                Return CType(Me(Me.tableDataTable1.الطبيب_المشرفColumn),String)
            End Get
            Set
                Me(Me.tableDataTable1.الطبيب_المشرفColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataTable2Row
        Inherits Global.System.Data.DataRow
        
        Private tableDataTable2 As DataTable2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDataTable2 = CType(Me.Table,DataTable2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property تاريخ_الانتهاء() As Date
            Get
                Return CType(Me(Me.tableDataTable2.تاريخ_الانتهاءColumn),Date)
            End Get
            Set
                Me(Me.tableDataTable2.تاريخ_الانتهاءColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property الوحدة() As String
            Get
                Return CType(Me(Me.tableDataTable2.الوحدةColumn),String)
            End Get
            Set
                Me(Me.tableDataTable2.الوحدةColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property اسم_الدواء() As String
            Get
                Return CType(Me(Me.tableDataTable2.اسم_الدواءColumn),String)
            End Get
            Set
                Me(Me.tableDataTable2.اسم_الدواءColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property الكمية() As Integer
            Get
                Return CType(Me(Me.tableDataTable2.الكميةColumn),Integer)
            End Get
            Set
                Me(Me.tableDataTable2.الكميةColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property الرقم_التسلسلي() As String
            Get
                Return CType(Me(Me.tableDataTable2.الرقم_التسلسليColumn),String)
            End Get
            Set
                Me(Me.tableDataTable2.الرقم_التسلسليColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataTable3Row
        Inherits Global.System.Data.DataRow
        
        Private tableDataTable3 As DataTable3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDataTable3 = CType(Me.Table,DataTable3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property تاريخ_ووقت_الزيارة() As Date
            Get
                Return CType(Me(Me.tableDataTable3.تاريخ_ووقت_الزيارةColumn),Date)
            End Get
            Set
                Me(Me.tableDataTable3.تاريخ_ووقت_الزيارةColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property المرض() As String
            Get
                Return CType(Me(Me.tableDataTable3.المرضColumn),String)
            End Get
            Set
                Me(Me.tableDataTable3.المرضColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property التشخيص() As String
            Get
                Return CType(Me(Me.tableDataTable3.التشخيصColumn),String)
            End Get
            Set
                Me(Me.tableDataTable3.التشخيصColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property اسم_الموظف() As String
            Get
                Return CType(Me(Me.tableDataTable3.اسم_الموظفColumn),String)
            End Get
            Set
                Me(Me.tableDataTable3.اسم_الموظفColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataTable4Row
        Inherits Global.System.Data.DataRow
        
        Private tableDataTable4 As DataTable4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDataTable4 = CType(Me.Table,DataTable4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property المادة() As String
            Get
                Return CType(Me(Me.tableDataTable4.المادةColumn),String)
            End Get
            Set
                Me(Me.tableDataTable4.المادةColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property الوحدة() As String
            Get
                Return CType(Me(Me.tableDataTable4.الوحدةColumn),String)
            End Get
            Set
                Me(Me.tableDataTable4.الوحدةColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property الكمية() As Integer
            Get
                Return CType(Me(Me.tableDataTable4.الكميةColumn),Integer)
            End Get
            Set
                Me(Me.tableDataTable4.الكميةColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property تاريخ_الانتهاء() As Date
            Get
                Return CType(Me(Me.tableDataTable4.تاريخ_الانتهاءColumn),Date)
            End Get
            Set
                Me(Me.tableDataTable4.تاريخ_الانتهاءColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property التسلسلي() As String
            Get
                Return CType(Me(Me.tableDataTable4.التسلسليColumn),String)
            End Get
            Set
                Me(Me.tableDataTable4.التسلسليColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property السعر() As Double
            Get
                Return CType(Me(Me.tableDataTable4.السعرColumn),Double)
            End Get
            Set
                Me(Me.tableDataTable4.السعرColumn) = value
            End Set
        End Property
    End Class
    
End Class
