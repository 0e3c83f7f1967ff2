Namespace DataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD"& _ 
        "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PhInputItemUnitTableTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "PhInputItemUnitTable"
            tableMapping.ColumnMappings.Add("تاريخ الادخال", "تاريخ الادخال")
            tableMapping.ColumnMappings.Add("الوحدة", "الوحدة")
            tableMapping.ColumnMappings.Add("المادة", "المادة")
            tableMapping.ColumnMappings.Add("الكمية", "الكمية")
            tableMapping.ColumnMappings.Add("تاريخ الانتهاء", "تاريخ الانتهاء")
            tableMapping.ColumnMappings.Add("المصدر", "المصدر")
            tableMapping.ColumnMappings.Add("السعر", "السعر")
            tableMapping.ColumnMappings.Add("التسلسلي", "التسلسلي")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = Global.clinic_system.My.MySettings.Default.clinicDatabaseConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     ENTRY_PH_TABLE.EN_DATE AS ""تاريخ الادخال"", UNIT_TABLE.UNIT_NAME AS الوحدة, " & _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ITEM_TABLE.ITEM_NAME AS المادة, ENTRY_PH_TABLE.QUANTITY AS " & _ 
                "الكمية, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ENTRY_PH_TABLE.EX_DATE AS ""تاريخ الانتهاء"", ENTR" & _ 
                "Y_PH_TABLE.ENTRY_DIR AS المصدر, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ENTRY_PH_TABLE.PRICE AS ا" & _ 
                "لسعر, ENTRY_PH_TABLE.MY_SN AS التسلسلي" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         ENTRY_PH_TABLE INNER JOIN" & _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      UNIT_TABLE ON ENTRY_PH_TABLE.UNIT_NO = UNIT_TABLE.UNIT_NO" & _ 
                " INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ITEM_TABLE ON ENTRY_PH_TABLE.ITEM_NO = ITEM_TABLE.ITEM_NO" & _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (UNIT_TABLE.UNIT_NAME = @unit_no) AND (ITEM_TABLE.ITEM_NAME = @item"& _ 
                ")"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@unit_no", Global.System.Data.SqlDbType.NChar, 90, Global.System.Data.ParameterDirection.Input, 0, 0, "الوحدة", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@item", Global.System.Data.SqlDbType.[Char], 90, Global.System.Data.ParameterDirection.Input, 0, 0, "المادة", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     ENTRY_PH_TABLE.EN_DATE AS ""تاريخ الادخال"", UNIT_TABLE.UNIT_NAME AS الوحدة, " & _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ITEM_TABLE.ITEM_NAME AS المادة, ENTRY_PH_TABLE.QUANTITY AS " & _ 
                "الكمية, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ENTRY_PH_TABLE.EX_DATE AS ""تاريخ الانتهاء"", ENTR" & _ 
                "Y_PH_TABLE.ENTRY_DIR AS المصدر, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ENTRY_PH_TABLE.PRICE AS ا" & _ 
                "لسعر, ENTRY_PH_TABLE.MY_SN AS التسلسلي" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         ENTRY_PH_TABLE INNER JOIN" & _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      UNIT_TABLE ON ENTRY_PH_TABLE.UNIT_NO = UNIT_TABLE.UNIT_NO" & _ 
                " INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ITEM_TABLE ON ENTRY_PH_TABLE.ITEM_NO = ITEM_TABLE.ITEM_NO" & _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT     ENTRY_PH_TABLE.EN_DATE AS ""تاريخ الادخال"", UNIT_TABLE.UNIT_NAME AS الوحدة, " & _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ITEM_TABLE.ITEM_NAME AS المادة, ENTRY_PH_TABLE.QUANTITY AS " & _ 
                "الكمية, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ENTRY_PH_TABLE.EX_DATE AS ""تاريخ الانتهاء"", ENTR" & _ 
                "Y_PH_TABLE.ENTRY_DIR AS المصدر, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ENTRY_PH_TABLE.PRICE AS ا" & _ 
                "لسعر, ENTRY_PH_TABLE.MY_SN AS التسلسلي" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         ENTRY_PH_TABLE INNER JOIN" & _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      UNIT_TABLE ON ENTRY_PH_TABLE.UNIT_NO = UNIT_TABLE.UNIT_NO" & _ 
                " INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      ITEM_TABLE ON ENTRY_PH_TABLE.ITEM_NO = ITEM_TABLE.ITEM_NO" & _ 
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (ENTRY_PH_TABLE.MY_SN = @sn)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sn", Global.System.Data.SqlDbType.NChar, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "التسلسلي", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetDataBy(ByVal unit_no As String, ByVal item As String) As DataSet2.PhInputItemUnitTableDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (unit_no Is Nothing) Then
                Throw New Global.System.ArgumentNullException("unit_no")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(unit_no,String)
            End If
            If (item Is Nothing) Then
                Throw New Global.System.ArgumentNullException("item")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(item,String)
            End If
            Dim dataTable As DataSet2.PhInputItemUnitTableDataTable = New DataSet2.PhInputItemUnitTableDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet2.PhInputItemUnitTableDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetData() As DataSet2.PhInputItemUnitTableDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Dim dataTable As DataSet2.PhInputItemUnitTableDataTable = New DataSet2.PhInputItemUnitTableDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBysn(ByVal sn As String) As DataSet2.PhInputItemUnitTableDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (sn Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sn,String)
            End If
            Dim dataTable As DataSet2.PhInputItemUnitTableDataTable = New DataSet2.PhInputItemUnitTableDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
