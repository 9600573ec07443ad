Namespace dsClaimsTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class tblMHCPTableAdapter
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
        Friend ReadOnly Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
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
            tableMapping.DataSetTable = "tblMHCP"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("nGrpPracNo", "nGrpPracNo")
            tableMapping.ColumnMappings.Add("nPracNo", "nPracNo")
            tableMapping.ColumnMappings.Add("nPartnerNo", "nPartnerNo")
            tableMapping.ColumnMappings.Add("nSAMDONo", "nSAMDONo")
            tableMapping.ColumnMappings.Add("fk_Values_Dicipline", "fk_Values_Dicipline")
            tableMapping.ColumnMappings.Add("tTitle", "tTitle")
            tableMapping.ColumnMappings.Add("tPracticeName", "tPracticeName")
            tableMapping.ColumnMappings.Add("tSurname", "tSurname")
            tableMapping.ColumnMappings.Add("tInitials", "tInitials")
            tableMapping.ColumnMappings.Add("tLanguage", "tLanguage")
            tableMapping.ColumnMappings.Add("tID", "tID")
            tableMapping.ColumnMappings.Add("tIDType", "tIDType")
            tableMapping.ColumnMappings.Add("tCountry", "tCountry")
            tableMapping.ColumnMappings.Add("tProvince", "tProvince")
            tableMapping.ColumnMappings.Add("tPlanCode", "tPlanCode")
            tableMapping.ColumnMappings.Add("tPayMethod", "tPayMethod")
            tableMapping.ColumnMappings.Add("tBank", "tBank")
            tableMapping.ColumnMappings.Add("tBnkAccName", "tBnkAccName")
            tableMapping.ColumnMappings.Add("tBnkBranch", "tBnkBranch")
            tableMapping.ColumnMappings.Add("tBnkBranchCode", "tBnkBranchCode")
            tableMapping.ColumnMappings.Add("tBnkAccNo", "tBnkAccNo")
            tableMapping.ColumnMappings.Add("tBnkAccType", "tBnkAccType")
            tableMapping.ColumnMappings.Add("dRegStartDate", "dRegStartDate")
            tableMapping.ColumnMappings.Add("dRegEndDate", "dRegEndDate")
            tableMapping.ColumnMappings.Add("dSusStartDate", "dSusStartDate")
            tableMapping.ColumnMappings.Add("DSusEndDate", "DSusEndDate")
            tableMapping.ColumnMappings.Add("tStatus", "tStatus")
            tableMapping.ColumnMappings.Add("tLUPUser", "tLUPUser")
            tableMapping.ColumnMappings.Add("tLUPDate", "tLUPDate")
            tableMapping.ColumnMappings.Add("FK_AddressID", "FK_AddressID")
            tableMapping.ColumnMappings.Add("tVATNo", "tVATNo")
            tableMapping.ColumnMappings.Add("tPayStatus", "tPayStatus")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.galbeRio.My.MySettings.Default.conEMED
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, nGrpPracNo, nPracNo, nPartnerNo, nSAMDONo, fk_Values_Dicipline, tTitl"& _ 
                "e, tPracticeName, tSurname, tInitials, tLanguage, tID, tIDType, tCountry, tProvi"& _ 
                "nce, tPlanCode, tPayMethod, tBank, tBnkAccName, tBnkBranch, tBnkBranchCode, tBnk"& _ 
                "AccNo, tBnkAccType, dRegStartDate, dRegEndDate, dSusStartDate, DSusEndDate, tSta"& _ 
                "tus, tLUPUser, tLUPDate, FK_AddressID, tVATNo, tPayStatus FROM tblMHCP WHERE (nG"& _ 
                "rpPracNo = @GrpPracNo) ORDER BY nPracNo"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GrpPracNo", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "nGrpPracNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT id, nGrpPracNo, nPracNo, nPartnerNo, nSAMDONo, fk_Values_Dicipline, tTitl"& _ 
                "e, tPracticeName, tSurname, tInitials, tLanguage, tID, tIDType, tCountry, tProvi"& _ 
                "nce, tPlanCode, tPayMethod, tBank, tBnkAccName, tBnkBranch, tBnkBranchCode, tBnk"& _ 
                "AccNo, tBnkAccType, dRegStartDate, dRegEndDate, dSusStartDate, DSusEndDate, tSta"& _ 
                "tus, tLUPUser, tLUPDate, FK_AddressID, tVATNo, tPayStatus FROM tblMHCP WHERE (nP"& _ 
                "racNo = @PracNo) ORDER BY nGrpPracNo"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PracNo", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "nPracNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT id, nGrpPracNo, nPracNo, nPartnerNo, nSAMDONo, fk_Values_Dicipline, tTitl"& _ 
                "e, tPracticeName, tSurname, tInitials, tLanguage, tID, tIDType, tCountry, tProvi"& _ 
                "nce, tPlanCode, tPayMethod, tBank, tBnkAccName, tBnkBranch, tBnkBranchCode, tBnk"& _ 
                "AccNo, tBnkAccType, dRegStartDate, dRegEndDate, dSusStartDate, DSusEndDate, tSta"& _ 
                "tus, tLUPUser, tLUPDate, FK_AddressID, tVATNo, tPayStatus FROM tblMHCP WHERE (nG"& _ 
                "rpPracNo = @GrpPracNo) AND (nPracNo = @PracNo)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GrpPracNo", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "nGrpPracNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PracNo", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "nPracNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillByGroupPractice(ByVal dataTable As dsClaims.tblMHCPDataTable, ByVal GrpPracNo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (GrpPracNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(GrpPracNo,String)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByPracticeNo(ByVal dataTable As dsClaims.tblMHCPDataTable, ByVal PracNo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (PracNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PracNo,String)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByTreatingDr(ByVal dataTable As dsClaims.tblMHCPDataTable, ByVal GrpPracNo As String, ByVal PracNo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (GrpPracNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(GrpPracNo,String)
            End If
            If (PracNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(PracNo,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
    
End Namespace
