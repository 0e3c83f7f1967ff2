Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub DataTable1RowChangeEventHandler(ByVal sender As Object, ByVal e As DataTable1RowChangeEvent)
    
    Public Delegate Sub DataTable2RowChangeEventHandler(ByVal sender As Object, ByVal e As DataTable2RowChangeEvent)
    
    Public Delegate Sub DataTable3RowChangeEventHandler(ByVal sender As Object, ByVal e As DataTable3RowChangeEvent)
    
    Public Delegate Sub DataTable4RowChangeEventHandler(ByVal sender As Object, ByVal e As DataTable4RowChangeEvent)
    
    Public Delegate Sub VIC_EMP_TABLERowChangeEventHandler(ByVal sender As Object, ByVal e As VIC_EMP_TABLERowChangeEvent)
    
    Public Delegate Sub VIC_EMP_TABLE1RowChangeEventHandler(ByVal sender As Object, ByVal e As VIC_EMP_TABLE1RowChangeEvent)
    
    Public Delegate Sub VIC_ST_TABLERowChangeEventHandler(ByVal sender As Object, ByVal e As VIC_ST_TABLERowChangeEvent)
    
    Public Delegate Sub VIC_ST_TABLE1RowChangeEventHandler(ByVal sender As Object, ByVal e As VIC_ST_TABLE1RowChangeEvent)
    
    Public Delegate Sub AVAILABLE_DRUGSRowChangeEventHandler(ByVal sender As Object, ByVal e As AVAILABLE_DRUGSRowChangeEvent)
    
    Public Delegate Sub CLINIC_EMP_TABLERowChangeEventHandler(ByVal sender As Object, ByVal e As CLINIC_EMP_TABLERowChangeEvent)
    
    Public Delegate Sub CLINIC_STUDENT_TABLERowChangeEventHandler(ByVal sender As Object, ByVal e As CLINIC_STUDENT_TABLERowChangeEvent)
    
    Public Delegate Sub CLINIC_STUFF_TABLERowChangeEventHandler(ByVal sender As Object, ByVal e As CLINIC_STUFF_TABLERowChangeEvent)
    
    Public Delegate Sub COLLEGE_EMP_TABLERowChangeEventHandler(ByVal sender As Object, ByVal e As COLLEGE_EMP_TABLERowChangeEvent)
    
    Public Delegate Sub COLLEGE_ST_TABLERowChangeEventHandler(ByVal sender As Object, ByVal e As COLLEGE_ST_TABLERowChangeEvent)
    
    Public Delegate Sub DISTRUCT_PH_TABLERowChangeEventHandler(ByVal sender As Object, ByVal e As DISTRUCT_PH_TABLERowChangeEvent)
    
    Public Delegate Sub ENTRY_PH_TABLERowChangeEventHandler(ByVal sender As Object, ByVal e As ENTRY_PH_TABLERowChangeEvent)
    
    Public Delegate Sub FORM_TABLERowChangeEventHandler(ByVal sender As Object, ByVal e As FORM_TABLERowChangeEvent)
    
    Public Delegate Sub HEALTH_EM_TABLERowChangeEventHandler(ByVal sender As Object, ByVal e As HEALTH_EM_TABLERowChangeEvent)
    
    Public Delegate Sub HEALTH_TABLERowChangeEventHandler(ByVal sender As Object, ByVal e As HEALTH_TABLERowChangeEvent)
    
    Public Delegate Sub ILLNESS_TABLERowChangeEventHandler(ByVal sender As Object, ByVal e As ILLNESS_TABLERowChangeEvent)
    
    Public Delegate Sub ITEM_TABLERowChangeEventHandler(ByVal sender As Object, ByVal e As ITEM_TABLERowChangeEvent)
    
    Public Delegate Sub OUTGOING_EMP_PH_TABLERowChangeEventHandler(ByVal sender As Object, ByVal e As OUTGOING_EMP_PH_TABLERowChangeEvent)
    
    Public Delegate Sub OUTGOING_ST_PH_TABLERowChangeEventHandler(ByVal sender As Object, ByVal e As OUTGOING_ST_PH_TABLERowChangeEvent)
    
    Public Delegate Sub PhInputItemUnitTableRowChangeEventHandler(ByVal sender As Object, ByVal e As PhInputItemUnitTableRowChangeEvent)
    
    Public Delegate Sub TREATMENT_TABLERowChangeEventHandler(ByVal sender As Object, ByVal e As TREATMENT_TABLERowChangeEvent)
    
    Public Delegate Sub UNIT_TABLERowChangeEventHandler(ByVal sender As Object, ByVal e As UNIT_TABLERowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataTable2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DataTable2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DataTable2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row As DataTable2Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataTable3RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DataTable3Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DataTable3Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row As DataTable3Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataTable4RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DataTable4Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DataTable4Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row As DataTable4Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VIC_EMP_TABLE1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VIC_EMP_TABLE1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VIC_EMP_TABLE1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row As VIC_EMP_TABLE1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VIC_ST_TABLE1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VIC_ST_TABLE1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VIC_ST_TABLE1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row As VIC_ST_TABLE1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PhInputItemUnitTableRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PhInputItemUnitTableRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PhInputItemUnitTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row As PhInputItemUnitTableRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
