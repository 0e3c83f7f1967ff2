Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AVAILABLE_DRUGS")) Is Nothing) Then
                MyBase.Tables.Add(New AVAILABLE_DRUGSDataTable(ds.Tables("AVAILABLE_DRUGS")))
            End If
            If (Not (ds.Tables("CLINIC_EMP_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New CLINIC_EMP_TABLEDataTable(ds.Tables("CLINIC_EMP_TABLE")))
            End If
            If (Not (ds.Tables("CLINIC_STUDENT_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New CLINIC_STUDENT_TABLEDataTable(ds.Tables("CLINIC_STUDENT_TABLE")))
            End If
            If (Not (ds.Tables("CLINIC_STUFF_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New CLINIC_STUFF_TABLEDataTable(ds.Tables("CLINIC_STUFF_TABLE")))
            End If
            If (Not (ds.Tables("COLLEGE_EMP_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New COLLEGE_EMP_TABLEDataTable(ds.Tables("COLLEGE_EMP_TABLE")))
            End If
            If (Not (ds.Tables("COLLEGE_ST_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New COLLEGE_ST_TABLEDataTable(ds.Tables("COLLEGE_ST_TABLE")))
            End If
            If (Not (ds.Tables("DISTRUCT_PH_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New DISTRUCT_PH_TABLEDataTable(ds.Tables("DISTRUCT_PH_TABLE")))
            End If
            If (Not (ds.Tables("ENTRY_PH_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New ENTRY_PH_TABLEDataTable(ds.Tables("ENTRY_PH_TABLE")))
            End If
            If (Not (ds.Tables("FORM_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New FORM_TABLEDataTable(ds.Tables("FORM_TABLE")))
            End If
            If (Not (ds.Tables("HEALTH_EM_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New HEALTH_EM_TABLEDataTable(ds.Tables("HEALTH_EM_TABLE")))
            End If
            If (Not (ds.Tables("HEALTH_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New HEALTH_TABLEDataTable(ds.Tables("HEALTH_TABLE")))
            End If
            If (Not (ds.Tables("ILLNESS_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New ILLNESS_TABLEDataTable(ds.Tables("ILLNESS_TABLE")))
            End If
            If (Not (ds.Tables("ITEM_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New ITEM_TABLEDataTable(ds.Tables("ITEM_TABLE")))
            End If
            If (Not (ds.Tables("OUTGOING_EMP_PH_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New OUTGOING_EMP_PH_TABLEDataTable(ds.Tables("OUTGOING_EMP_PH_TABLE")))
            End If
            If (Not (ds.Tables("OUTGOING_ST_PH_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New OUTGOING_ST_PH_TABLEDataTable(ds.Tables("OUTGOING_ST_PH_TABLE")))
            End If
            If (Not (ds.Tables("TREATMENT_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New TREATMENT_TABLEDataTable(ds.Tables("TREATMENT_TABLE")))
            End If
            If (Not (ds.Tables("UNIT_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New UNIT_TABLEDataTable(ds.Tables("UNIT_TABLE")))
            End If
            If (Not (ds.Tables("VIC_EMP_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New VIC_EMP_TABLEDataTable(ds.Tables("VIC_EMP_TABLE")))
            End If
            If (Not (ds.Tables("VIC_ST_TABLE")) Is Nothing) Then
                MyBase.Tables.Add(New VIC_ST_TABLEDataTable(ds.Tables("VIC_ST_TABLE")))
            End If
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            If (Not (ds.Tables("DataTable2")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable2DataTable(ds.Tables("DataTable2")))
            End If
            If (Not (ds.Tables("DataTable3")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable3DataTable(ds.Tables("DataTable3")))
            End If
            If (Not (ds.Tables("DataTable4")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable4DataTable(ds.Tables("DataTable4")))
            End If
            If (Not (ds.Tables("VIC_EMP_TABLE1")) Is Nothing) Then
                MyBase.Tables.Add(New VIC_EMP_TABLE1DataTable(ds.Tables("VIC_EMP_TABLE1")))
            End If
            If (Not (ds.Tables("VIC_ST_TABLE1")) Is Nothing) Then
                MyBase.Tables.Add(New VIC_ST_TABLE1DataTable(ds.Tables("VIC_ST_TABLE1")))
            End If
            If (Not (ds.Tables("PhInputItemUnitTable")) Is Nothing) Then
                MyBase.Tables.Add(New PhInputItemUnitTableDataTable(ds.Tables("PhInputItemUnitTable")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAVAILABLE_DRUGS = CType(MyBase.Tables("AVAILABLE_DRUGS"),AVAILABLE_DRUGSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAVAILABLE_DRUGS) Is Nothing) Then
                Me.tableAVAILABLE_DRUGS.InitVars
            End If
        End If
        Me.tableCLINIC_EMP_TABLE = CType(MyBase.Tables("CLINIC_EMP_TABLE"),CLINIC_EMP_TABLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCLINIC_EMP_TABLE) Is Nothing) Then
                Me.tableCLINIC_EMP_TABLE.InitVars
            End If
        End If
        Me.tableCLINIC_STUDENT_TABLE = CType(MyBase.Tables("CLINIC_STUDENT_TABLE"),CLINIC_STUDENT_TABLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCLINIC_STUDENT_TABLE) Is Nothing) Then
                Me.tableCLINIC_STUDENT_TABLE.InitVars
            End If
        End If
        Me.tableCLINIC_STUFF_TABLE = CType(MyBase.Tables("CLINIC_STUFF_TABLE"),CLINIC_STUFF_TABLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCLINIC_STUFF_TABLE) Is Nothing) Then
                Me.tableCLINIC_STUFF_TABLE.InitVars
            End If
        End If
        Me.tableCOLLEGE_EMP_TABLE = CType(MyBase.Tables("COLLEGE_EMP_TABLE"),COLLEGE_EMP_TABLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCOLLEGE_EMP_TABLE) Is Nothing) Then
                Me.tableCOLLEGE_EMP_TABLE.InitVars
            End If
        End If
        Me.tableCOLLEGE_ST_TABLE = CType(MyBase.Tables("COLLEGE_ST_TABLE"),COLLEGE_ST_TABLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCOLLEGE_ST_TABLE) Is Nothing) Then
                Me.tableCOLLEGE_ST_TABLE.InitVars
            End If
        End If
        Me.tableDISTRUCT_PH_TABLE = CType(MyBase.Tables("DISTRUCT_PH_TABLE"),DISTRUCT_PH_TABLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDISTRUCT_PH_TABLE) Is Nothing) Then
                Me.tableDISTRUCT_PH_TABLE.InitVars
            End If
        End If
        Me.tableENTRY_PH_TABLE = CType(MyBase.Tables("ENTRY_PH_TABLE"),ENTRY_PH_TABLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableENTRY_PH_TABLE) Is Nothing) Then
                Me.tableENTRY_PH_TABLE.InitVars
            End If
        End If
        Me.tableFORM_TABLE = CType(MyBase.Tables("FORM_TABLE"),FORM_TABLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFORM_TABLE) Is Nothing) Then
                Me.tableFORM_TABLE.InitVars
            End If
        End If
        Me.tableHEALTH_EM_TABLE = CType(MyBase.Tables("HEALTH_EM_TABLE"),HEALTH_EM_TABLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHEALTH_EM_TABLE) Is Nothing) Then
                Me.tableHEALTH_EM_TABLE.InitVars
            End If
        End If
        Me.tableHEALTH_TABLE = CType(MyBase.Tables("HEALTH_TABLE"),HEALTH_TABLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHEALTH_TABLE) Is Nothing) Then
                Me.tableHEALTH_TABLE.InitVars
            End If
        End If
        Me.tableILLNESS_TABLE = CType(MyBase.Tables("ILLNESS_TABLE"),ILLNESS_TABLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableILLNESS_TABLE) Is Nothing) Then
                Me.tableILLNESS_TABLE.InitVars
            End If
        End If
        Me.tableITEM_TABLE = CType(MyBase.Tables("ITEM_TABLE"),ITEM_TABLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableITEM_TABLE) Is Nothing) Then
                Me.tableITEM_TABLE.InitVars
            End If
        End If
        Me.tableOUTGOING_EMP_PH_TABLE = CType(MyBase.Tables("OUTGOING_EMP_PH_TABLE"),OUTGOING_EMP_PH_TABLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOUTGOING_EMP_PH_TABLE) Is Nothing) Then
                Me.tableOUTGOING_EMP_PH_TABLE.InitVars
            End If
        End If
        Me.tableOUTGOING_ST_PH_TABLE = CType(MyBase.Tables("OUTGOING_ST_PH_TABLE"),OUTGOING_ST_PH_TABLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOUTGOING_ST_PH_TABLE) Is Nothing) Then
                Me.tableOUTGOING_ST_PH_TABLE.InitVars
            End If
        End If
        Me.tableTREATMENT_TABLE = CType(MyBase.Tables("TREATMENT_TABLE"),TREATMENT_TABLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTREATMENT_TABLE) Is Nothing) Then
                Me.tableTREATMENT_TABLE.InitVars
            End If
        End If
        Me.tableUNIT_TABLE = CType(MyBase.Tables("UNIT_TABLE"),UNIT_TABLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUNIT_TABLE) Is Nothing) Then
                Me.tableUNIT_TABLE.InitVars
            End If
        End If
        Me.tableVIC_EMP_TABLE = CType(MyBase.Tables("VIC_EMP_TABLE"),VIC_EMP_TABLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVIC_EMP_TABLE) Is Nothing) Then
                Me.tableVIC_EMP_TABLE.InitVars
            End If
        End If
        Me.tableVIC_ST_TABLE = CType(MyBase.Tables("VIC_ST_TABLE"),VIC_ST_TABLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVIC_ST_TABLE) Is Nothing) Then
                Me.tableVIC_ST_TABLE.InitVars
            End If
        End If
        Me.tableDataTable1 = CType(MyBase.Tables("DataTable1"),DataTable1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable1) Is Nothing) Then
                Me.tableDataTable1.InitVars
            End If
        End If
        Me.tableDataTable2 = CType(MyBase.Tables("DataTable2"),DataTable2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable2) Is Nothing) Then
                Me.tableDataTable2.InitVars
            End If
        End If
        Me.tableDataTable3 = CType(MyBase.Tables("DataTable3"),DataTable3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable3) Is Nothing) Then
                Me.tableDataTable3.InitVars
            End If
        End If
        Me.tableDataTable4 = CType(MyBase.Tables("DataTable4"),DataTable4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable4) Is Nothing) Then
                Me.tableDataTable4.InitVars
            End If
        End If
        Me.tableVIC_EMP_TABLE1 = CType(MyBase.Tables("VIC_EMP_TABLE1"),VIC_EMP_TABLE1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVIC_EMP_TABLE1) Is Nothing) Then
                Me.tableVIC_EMP_TABLE1.InitVars
            End If
        End If
        Me.tableVIC_ST_TABLE1 = CType(MyBase.Tables("VIC_ST_TABLE1"),VIC_ST_TABLE1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVIC_ST_TABLE1) Is Nothing) Then
                Me.tableVIC_ST_TABLE1.InitVars
            End If
        End If
        Me.tablePhInputItemUnitTable = CType(MyBase.Tables("PhInputItemUnitTable"),PhInputItemUnitTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePhInputItemUnitTable) Is Nothing) Then
                Me.tablePhInputItemUnitTable.InitVars
            End If
        End If
        Me.relationFK_VIC_ST_TABLE_CLINIC_STUDENT_TABLE = Me.Relations("FK_VIC_ST_TABLE_CLINIC_STUDENT_TABLE")
        Me.relationFK_VIC_EMP_TABLE_CLINIC_EMP_TABLE = Me.Relations("FK_VIC_EMP_TABLE_CLINIC_EMP_TABLE")
        Me.relationFK_OUTGOING_ST_PH_TABLE_UNIT_TABLE = Me.Relations("FK_OUTGOING_ST_PH_TABLE_UNIT_TABLE")
        Me.relationFK_OUTGOING_ST_PH_TABLE_ITEM_TABLE = Me.Relations("FK_OUTGOING_ST_PH_TABLE_ITEM_TABLE")
        Me.relationFK_OUTGOING_ST_PH_TABLE_CLINIC_STUFF_TABLE = Me.Relations("FK_OUTGOING_ST_PH_TABLE_CLINIC_STUFF_TABLE")
        Me.relationFK_OUTGOING_ST_PH_TABLE_CLINIC_STUDENT_TABLE = Me.Relations("FK_OUTGOING_ST_PH_TABLE_CLINIC_STUDENT_TABLE")
        Me.relationFK_OUTGOING_EMP_PH_TABLE_UNIT_TABLE = Me.Relations("FK_OUTGOING_EMP_PH_TABLE_UNIT_TABLE")
        Me.relationFK_OUTGOING_EMP_PH_TABLE_ITEM_TABLE = Me.Relations("FK_OUTGOING_EMP_PH_TABLE_ITEM_TABLE")
        Me.relationFK_OUTGOING_EMP_PH_TABLE_CLINIC_STUFF_TABLE = Me.Relations("FK_OUTGOING_EMP_PH_TABLE_CLINIC_STUFF_TABLE")
        Me.relationFK_OUTGOING_EMP_PH_TABLE_CLINIC_EMP_TABLE = Me.Relations("FK_OUTGOING_EMP_PH_TABLE_CLINIC_EMP_TABLE")
        Me.relationFK_HEALTH_TABLE_TREATMENT_TABLE = Me.Relations("FK_HEALTH_TABLE_TREATMENT_TABLE")
        Me.relationFK_HEALTH_TABLE_ILLNESS_TABLE = Me.Relations("FK_HEALTH_TABLE_ILLNESS_TABLE")
        Me.relationFK_HEALTH_TABLE_CLINIC_STUFF_TABLE = Me.Relations("FK_HEALTH_TABLE_CLINIC_STUFF_TABLE")
        Me.relationFK_HEALTH_TABLE_CLINIC_STUDENT_TABLE = Me.Relations("FK_HEALTH_TABLE_CLINIC_STUDENT_TABLE")
        Me.relationFK_HEALTH_EM_TABLE_TREATMENT_TABLE = Me.Relations("FK_HEALTH_EM_TABLE_TREATMENT_TABLE")
        Me.relationFK_HEALTH_EM_TABLE_ILLNESS_TABLE = Me.Relations("FK_HEALTH_EM_TABLE_ILLNESS_TABLE")
        Me.relationFK_HEALTH_EM_TABLE_CLINIC_STUFF_TABLE = Me.Relations("FK_HEALTH_EM_TABLE_CLINIC_STUFF_TABLE")
        Me.relationFK_FORM_TABLE_CLINIC_STUDENT_TABLE = Me.Relations("FK_FORM_TABLE_CLINIC_STUDENT_TABLE")
        Me.relationFK_ENTRY_PH_TABLE_UNIT_TABLE = Me.Relations("FK_ENTRY_PH_TABLE_UNIT_TABLE")
        Me.relationFK_ENTRY_PH_TABLE_ITEM_TABLE = Me.Relations("FK_ENTRY_PH_TABLE_ITEM_TABLE")
        Me.relationFK_DISTRUCT_PH_TABLE_UNIT_TABLE = Me.Relations("FK_DISTRUCT_PH_TABLE_UNIT_TABLE")
        Me.relationFK_DISTRUCT_PH_TABLE_ITEM_TABLE = Me.Relations("FK_DISTRUCT_PH_TABLE_ITEM_TABLE")
        Me.relationFK_DISTRUCT_PH_TABLE_CLINIC_STUFF_TABLE = Me.Relations("FK_DISTRUCT_PH_TABLE_CLINIC_STUFF_TABLE")
        Me.relationFK_AVAILABLE_DRUGS_UNIT_TABLE = Me.Relations("FK_AVAILABLE_DRUGS_UNIT_TABLE")
        Me.relationFK_AVAILABLE_DRUGS_ITEM_TABLE = Me.Relations("FK_AVAILABLE_DRUGS_ITEM_TABLE")
    End Sub
    
End Class
