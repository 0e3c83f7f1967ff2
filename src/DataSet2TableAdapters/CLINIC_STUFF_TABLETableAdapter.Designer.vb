Namespace DataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CLINIC_STUFF_TABLETableAdapter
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "CLINIC_STUFF_TABLE"
            tableMapping.ColumnMappings.Add("EM_NO", "EM_NO")
            tableMapping.ColumnMappings.Add("EM_NAME", "EM_NAME")
            tableMapping.ColumnMappings.Add("JOB_TITLE", "JOB_TITLE")
            tableMapping.ColumnMappings.Add("EM_POWER", "EM_POWER")
            tableMapping.ColumnMappings.Add("EM_PASS", "EM_PASS")
            tableMapping.ColumnMappings.Add("EM_ID", "EM_ID")
            tableMapping.ColumnMappings.Add("ACTIVE", "ACTIVE")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[CLINIC_STUFF_TABLE] WHERE (([EM_NO] = @Original_EM_NO) AND (["& _ 
                "EM_NAME] = @Original_EM_NAME) AND ([JOB_TITLE] = @Original_JOB_TITLE) AND ([EM_"& _ 
                "POWER] = @Original_EM_POWER) AND ([EM_PASS] = @Original_EM_PASS) AND ([EM_ID] = "& _ 
                "@Original_EM_ID) AND ([ACTIVE] = @Original_ACTIVE))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EM_NO", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_NO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EM_NAME", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_NAME", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_JOB_TITLE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JOB_TITLE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EM_POWER", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_POWER", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EM_PASS", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_PASS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EM_ID", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACTIVE", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACTIVE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[CLINIC_STUFF_TABLE] ([EM_NO], [EM_NAME], [JOB_TITLE], [EM_POWE"& _ 
                "R], [EM_PASS], [EM_ID], [ACTIVE]) VALUES (@EM_NO, @EM_NAME, @JOB_TITLE, @EM_POWE"& _ 
                "R, @EM_PASS, @EM_ID, @ACTIVE);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT EM_NO, EM_NAME, JOB_TITLE, EM_POWER, EM_PASS, EM_ID, ACTIVE "& _ 
                "FROM CLINIC_STUFF_TABLE WHERE (EM_NO = @EM_NO)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EM_NO", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_NO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EM_NAME", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JOB_TITLE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JOB_TITLE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EM_POWER", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_POWER", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EM_PASS", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_PASS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EM_ID", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACTIVE", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACTIVE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[CLINIC_STUFF_TABLE] SET [EM_NO] = @EM_NO, [EM_NAME] = @EM_NAME, [J"& _ 
                "OB_TITLE] = @JOB_TITLE, [EM_POWER] = @EM_POWER, [EM_PASS] = @EM_PASS, [EM_ID] = "& _ 
                "@EM_ID, [ACTIVE] = @ACTIVE WHERE (([EM_NO] = @Original_EM_NO) AND (["& _ 
                "EM_NAME] = @Original_EM_NAME) AND ([JOB_TITLE] = @Original_JOB_TITLE) AND ([EM_P"& _ 
                "OWER] = @Original_EM_POWER) AND ([EM_PASS] = @Original_EM_PASS) AND ([EM_ID] = @"& _ 
                "Original_EM_ID) AND ([ACTIVE] = @Original_ACTIVE));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT EM_NO, EM_NA"& _ 
                "ME, JOB_TITLE, EM_POWER, EM_PASS, EM_ID, ACTIVE FROM CLINIC_STUFF_TABLE WHERE (E"& _ 
                "M_NO = @EM_NO)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EM_NO", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_NO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EM_NAME", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JOB_TITLE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JOB_TITLE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EM_POWER", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_POWER", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EM_PASS", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_PASS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EM_ID", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACTIVE", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACTIVE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EM_NO", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_NO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EM_NAME", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_NAME", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_JOB_TITLE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JOB_TITLE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EM_POWER", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_POWER", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EM_PASS", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_PASS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EM_ID", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ACTIVE", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ACTIVE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.clinic_system.My.MySettings.Default.clinicDatabaseConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(5) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT EM_NO, EM_NAME, JOB_TITLE, EM_POWER, EM_PASS, EM_ID, ACTIVE FROM dbo.CLINI"& _ 
                "C_STUFF_TABLE"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT EM_NO, EM_NAME, JOB_TITLE, EM_POWER, EM_PASS, EM_ID, ACTIVE FROM CLINIC_S"& _ 
                "TUFF_TABLE WHERE (EM_ID = @EM_ID) AND (EM_PASS = @EM_PASS)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EM_ID", Global.System.Data.SqlDbType.Char, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EM_PASS", Global.System.Data.SqlDbType.Char, 7, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_PASS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT EM_NO, EM_NAME, JOB_TITLE, EM_POWER, EM_PASS, EM_ID,ACTIVE FROM CLINIC_ST"& _ 
                "UFF_TABLE"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&" ACTIVE = @ACTIVE and EM_POWER<5 a"& _ 
                "nd  EM_POWER>0"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACTIVE", Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "ACTIVE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT EM_NO, EM_NAME, JOB_TITLE, EM_POWER, EM_PASS, EM_ID, ACTIVE FROM CLINIC_S"& _ 
                "TUFF_TABLE WHERE (EM_ID = @EM_ID)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EM_ID", Global.System.Data.SqlDbType.Char, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "UPDATE    CLINIC_STUFF_TABLE"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              ACTIVE = @A"& _ 
                "CTIVE"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (EM_NO = @Original_EM_NO)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ACTIVE", Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "ACTIVE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EM_NO", Global.System.Data.SqlDbType.NChar, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_NO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "UPDATE    CLINIC_STUFF_TABLE"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              EM_PASS = @EM"& _ 
                "_PASS"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (EM_NO = @EM_NO)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EM_PASS", Global.System.Data.SqlDbType.Char, 7, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_PASS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EM_NO", Global.System.Data.SqlDbType.NChar, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "EM_NO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet2.CLINIC_STUFF_TABLEDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSet2.CLINIC_STUFF_TABLEDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet2.CLINIC_STUFF_TABLEDataTable = New DataSet2.CLINIC_STUFF_TABLEDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As DataSet2.CLINIC_STUFF_TABLEDataTable, ByVal EM_ID As String, ByVal EM_PASS As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (EM_ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EM_ID")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(EM_ID,String)
            End If
            If (EM_PASS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EM_PASS")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(EM_PASS,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetLogin(ByVal EM_ID As String, ByVal EM_PASS As String) As DataSet2.CLINIC_STUFF_TABLEDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (EM_ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EM_ID")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(EM_ID,String)
            End If
            If (EM_PASS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EM_PASS")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(EM_PASS,String)
            End If
            Dim dataTable As DataSet2.CLINIC_STUFF_TABLEDataTable = New DataSet2.CLINIC_STUFF_TABLEDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByact(ByVal ACTIVE As Integer) As DataSet2.CLINIC_STUFF_TABLEDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ACTIVE,Integer)
            Dim dataTable As DataSet2.CLINIC_STUFF_TABLEDataTable = New DataSet2.CLINIC_STUFF_TABLEDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function idSearch(ByVal EM_ID As String) As DataSet2.CLINIC_STUFF_TABLEDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (EM_ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EM_ID")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(EM_ID,String)
            End If
            Dim dataTable As DataSet2.CLINIC_STUFF_TABLEDataTable = New DataSet2.CLINIC_STUFF_TABLEDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet2.CLINIC_STUFF_TABLEDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet2) As Integer
            Return Me.Adapter.Update(dataSet, "CLINIC_STUFF_TABLE")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_EM_NO As String, ByVal Original_EM_NAME As String, ByVal Original_JOB_TITLE As String, ByVal Original_EM_POWER As Byte, ByVal Original_EM_PASS As String, ByVal Original_EM_ID As String, ByVal Original_ACTIVE As Byte) As Integer
            If (Original_EM_NO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EM_NO")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_EM_NO,String)
            End If
            If (Original_EM_NAME Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EM_NAME")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_EM_NAME,String)
            End If
            If (Original_JOB_TITLE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_JOB_TITLE")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_JOB_TITLE,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_EM_POWER,Byte)
            If (Original_EM_PASS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EM_PASS")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_EM_PASS,String)
            End If
            If (Original_EM_ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EM_ID")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_EM_ID,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_ACTIVE,Byte)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal EM_NO As String, ByVal EM_NAME As String, ByVal JOB_TITLE As String, ByVal EM_POWER As Byte, ByVal EM_PASS As String, ByVal EM_ID As String, ByVal ACTIVE As Byte) As Integer
            If (EM_NO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EM_NO")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(EM_NO,String)
            End If
            If (EM_NAME Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EM_NAME")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(EM_NAME,String)
            End If
            If (JOB_TITLE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("JOB_TITLE")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(JOB_TITLE,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(EM_POWER,Byte)
            If (EM_PASS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EM_PASS")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(EM_PASS,String)
            End If
            If (EM_ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EM_ID")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(EM_ID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(ACTIVE,Byte)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal EM_NO As String, ByVal EM_NAME As String, ByVal JOB_TITLE As String, ByVal EM_POWER As Byte, ByVal EM_PASS As String, ByVal EM_ID As String, ByVal ACTIVE As Byte, ByVal Original_EM_NO As String, ByVal Original_EM_NAME As String, ByVal Original_JOB_TITLE As String, ByVal Original_EM_POWER As Byte, ByVal Original_EM_PASS As String, ByVal Original_EM_ID As String, ByVal Original_ACTIVE As Byte) As Integer
            If (EM_NO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EM_NO")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(EM_NO,String)
            End If
            If (EM_NAME Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EM_NAME")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(EM_NAME,String)
            End If
            If (JOB_TITLE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("JOB_TITLE")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(JOB_TITLE,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(EM_POWER,Byte)
            If (EM_PASS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EM_PASS")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(EM_PASS,String)
            End If
            If (EM_ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EM_ID")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(EM_ID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ACTIVE,Byte)
            If (Original_EM_NO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EM_NO")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_EM_NO,String)
            End If
            If (Original_EM_NAME Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EM_NAME")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_EM_NAME,String)
            End If
            If (Original_JOB_TITLE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_JOB_TITLE")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_JOB_TITLE,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_EM_POWER,Byte)
            If (Original_EM_PASS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EM_PASS")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_EM_PASS,String)
            End If
            If (Original_EM_ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EM_ID")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_EM_ID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_ACTIVE,Byte)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateActiveById(ByVal ACTIVE As Integer, ByVal Original_EM_NO As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(4)
            command.Parameters(0).Value = CType(ACTIVE,Integer)
            If (Original_EM_NO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EM_NO")
            Else
                command.Parameters(1).Value = CType(Original_EM_NO,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdatePassById(ByVal EM_PASS As String, ByVal EM_NO As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(5)
            If (EM_PASS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EM_PASS")
            Else
                command.Parameters(0).Value = CType(EM_PASS,String)
            End If
            If (EM_NO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EM_NO")
            Else
                command.Parameters(1).Value = CType(EM_NO,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
