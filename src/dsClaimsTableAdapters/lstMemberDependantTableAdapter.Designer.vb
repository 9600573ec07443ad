Namespace dsClaimsTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(True),  _
     Global.System.ComponentModel.DataObjectAttribute(True),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class lstMemberDependantTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "lstMemberDependant"
            tableMapping.ColumnMappings.Add("tMemNumber", "tMemNumber")
            tableMapping.ColumnMappings.Add("nDepId", "nDepId")
            tableMapping.ColumnMappings.Add("tMM_Surname", "tMM_Surname")
            tableMapping.ColumnMappings.Add("tMM_Initials", "tMM_Initials")
            tableMapping.ColumnMappings.Add("tSurname", "tSurname")
            tableMapping.ColumnMappings.Add("tNames", "tNames")
            tableMapping.ColumnMappings.Add("FK_SchemeID", "FK_SchemeID")
            tableMapping.ColumnMappings.Add("dDOB", "dDOB")
            tableMapping.ColumnMappings.Add("dDOD", "dDOD")
            tableMapping.ColumnMappings.Add("MemberSchemeID", "MemberSchemeID")
            tableMapping.ColumnMappings.Add("MemberDetailsID", "MemberDetailsID")
            tableMapping.ColumnMappings.Add("tStatus", "tStatus")
            tableMapping.ColumnMappings.Add("tSchemeStatus", "tSchemeStatus")
            tableMapping.ColumnMappings.Add("tInitials", "tInitials")
            tableMapping.ColumnMappings.Add("tFullName", "tFullName")
            tableMapping.ColumnMappings.Add("tSchemeCode", "tSchemeCode")
            tableMapping.ColumnMappings.Add("tOption", "tOption")
            tableMapping.ColumnMappings.Add("tSchemeName", "tSchemeName")
            tableMapping.ColumnMappings.Add("tOtionName", "tOtionName")
            tableMapping.ColumnMappings.Add("dSchemeJoin", "dSchemeJoin")
            tableMapping.ColumnMappings.Add("dSchemeExit", "dSchemeExit")
            tableMapping.ColumnMappings.Add("txtImportFile", "txtImportFile")
            tableMapping.ColumnMappings.Add("dLogDate", "dLogDate")
            tableMapping.ColumnMappings.Add("tIDNo", "tIDNo")
            tableMapping.ColumnMappings.Add("Dep_LogDate", "Dep_LogDate")
            tableMapping.ColumnMappings.Add("tLogUser", "tLogUser")
            tableMapping.ColumnMappings.Add("dSuspensionDate", "dSuspensionDate")
            tableMapping.ColumnMappings.Add("dSchemeBen", "dSchemeBen")
            tableMapping.ColumnMappings.Add("dtePolicyStart", "dtePolicyStart")
            tableMapping.ColumnMappings.Add("dteSuspensionStart", "dteSuspensionStart")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.conEMED
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(4) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        tMemNumber, nDepId, tMM_Surname, tMM_Initials, tSurname, tNames, FK_SchemeID, dDOB, dDOD, MemberSchemeID, MemberDetailsID, tStatus, tSchemeStatus, " & vbCrLf & _
                "                         tInitials, tFullName, tSchemeCode, tOption, tSchemeName, tOtionName, dSchemeJoin, dSchemeExit, txtImportFile, dLogDate, tIDNo, Dep_LogDate, tLogUser, " & vbCrLf & _
                "                         dSuspensionDate, dSchemeBen, dtePolicyStart, dteSuspensionStart" & vbCrLf & _
                "FROM            lstMemberDependant"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        Dep_LogDate, FK_SchemeID, MemberDetailsID, MemberSchemeID, dDOB, dDOD, dLogDate, dSchemeBen, dSchemeExit, dSchemeJoin, dSuspensionDate, " & vbCrLf & _
                "                         dtePolicyStart, dteSuspensionStart, nDepId, tFullName, tIDNo, tInitials, tLogUser, tMM_Initials, tMM_Surname, tMemNumber, tNames, tOption, tOtionName, " & vbCrLf & _
                "                         tSchemeCode, tSchemeName, tSchemeStatus, tStatus, tSurname, txtImportFile" & vbCrLf & _
                "FROM            lstMemberDependant" & vbCrLf & _
                "WHERE        (MemberSchemeID = @MemberSchemeID) AND (MemberDetailsID = @MemberDetailsID)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MemberSchemeID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "MemberSchemeID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MemberDetailsID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "MemberDetailsID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT Dep_LogDate, FK_SchemeID, MemberDetailsID, MemberSchemeID, dDOB, dDOD, dLogDate, dSchemeBen, dSchemeExit, dSchemeJoin, dSuspensionDate, dtePolicyStart, dteSuspensionStart, nDepId, tFullName, tIDNo, tInitials, tLogUser, tMM_Initials, tMM_Surname, tMemNumber, tNames, tOption, tOtionName, tSchemeCode, tSchemeName, tSchemeStatus, tStatus, tSurname, txtImportFile FROM lstMemberDependant WHERE (tMemNumber = @Member) ORDER BY MemberSchemeID"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Member", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "tMemNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT Dep_LogDate, FK_SchemeID, MemberDetailsID, MemberSchemeID, dDOB, dDOD, dLogDate, dSchemeBen, dSchemeExit, dSchemeJoin, dSuspensionDate, dtePolicyStart, dteSuspensionStart, nDepId, tFullName, tIDNo, tInitials, tLogUser, tMM_Initials, tMM_Surname, tMemNumber, tNames, tOption, tOtionName, tSchemeCode, tSchemeName, tSchemeStatus, tStatus, tSurname, txtImportFile FROM lstMemberDependant WHERE (tMemNumber = @Member) AND (nDepId = @Dep)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Member", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "tMemNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dep", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "nDepId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT Dep_LogDate, FK_SchemeID, MemberDetailsID, MemberSchemeID, dDOB, dDOD, dLogDate, dSchemeBen, dSchemeExit, dSchemeJoin, dSuspensionDate, dtePolicyStart, dteSuspensionStart, nDepId, tFullName, tIDNo, tInitials, tLogUser, tMM_Initials, tMM_Surname, tMemNumber, tNames, tOption, tOtionName, tSchemeCode, tSchemeName, tSchemeStatus, tStatus, tSurname, txtImportFile FROM lstMemberDependant WHERE (MemberSchemeID = @MemberSchemeID) AND (nDepId = @nDepID) ORDER BY MemberDetailsID DESC"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MemberSchemeID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "MemberSchemeID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nDepID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "nDepId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsClaims.lstMemberDependantDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsClaims.lstMemberDependantDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsClaims.lstMemberDependantDataTable = New dsClaims.lstMemberDependantDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDetailMemberDependant(ByVal dataTable As dsClaims.lstMemberDependantDataTable, ByVal MemberSchemeID As Long, ByVal MemberDetailsID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(MemberSchemeID,Long)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(MemberDetailsID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy3(ByVal MemberSchemeID As Long, ByVal MemberDetailsID As Long) As dsClaims.lstMemberDependantDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(MemberSchemeID,Long)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(MemberDetailsID,Long)
            Dim dataTable As dsClaims.lstMemberDependantDataTable = New dsClaims.lstMemberDependantDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByMember(ByVal dataTable As dsClaims.lstMemberDependantDataTable, ByVal Member As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Member Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Member,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy(ByVal Member As String) As dsClaims.lstMemberDependantDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Member Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Member,String)
            End If
            Dim dataTable As dsClaims.lstMemberDependantDataTable = New dsClaims.lstMemberDependantDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByMemberDependant(ByVal dataTable As dsClaims.lstMemberDependantDataTable, ByVal Member As String, ByVal Dep As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (Member Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Member,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Dep,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy1(ByVal Member As String, ByVal Dep As Long) As dsClaims.lstMemberDependantDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (Member Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Member,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Dep,Long)
            Dim dataTable As dsClaims.lstMemberDependantDataTable = New dsClaims.lstMemberDependantDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByMemberID(ByVal dataTable As dsClaims.lstMemberDependantDataTable, ByVal MemberSchemeID As Long, ByVal nDepID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(MemberSchemeID,Long)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(nDepID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy2(ByVal MemberSchemeID As Long, ByVal nDepID As Long) As dsClaims.lstMemberDependantDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(MemberSchemeID,Long)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(nDepID,Long)
            Dim dataTable As dsClaims.lstMemberDependantDataTable = New dsClaims.lstMemberDependantDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
