Namespace RiskkSvc.dsSDFTranTableAdapters
    
    Partial Public Class aaDORDAVIOAmlaPrincipalSdfTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.NewFendarenNetConnectionString1
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT aaDORDAVIOAmlaPrincipalSdf.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     aaDORDAVIOAmlaPrincipalSdf"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT qFundCode, Principal, PrincipalType, Salutation, Surname, Firstname, Othe"& _ 
                "rname, Gender, MaritalStatus, Race, Nationality, DateOfBirth, Religion, AnnualI"& _ 
                "ncome, SourceOfIncome, ICNumber, Occupation, Tel, Mobile, Email, Address, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  Post"& _ 
                "Code, City, State, Country, MailingAddress, MailingPostCode, MailingCity, Mailin"& _ 
                "gState, MailingCountry, ComRegNo, CorporateName, EntityType, NatureOfBusiness, D"& _ 
                "epartment, InceptionDate, CorporateStatus, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  CorporateIncomeSource, I"& _ 
                "ncomeTaxNumber, Risk, RelevantLegalName, BirthTown, BirthCountry, EmployerName, "& _ 
                "EmployerNatureOfBusiness, EmployerBusinessDetails, EmployerBusinessAddress, Empl"& _ 
                "oyerPostcode, EmployerCountry, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  EmployerState, EmployerCity, EmployerDesignat"& _ 
                "ion, EmployerYearEmployed, EmployerContact, EmployerFax, TaxDeclare, EstimatedNet"& _ 
                "Worth, AuthorizationToSign, RelatedName, RelatedRelationship, Rank, ContactPerso"& _ 
                "n1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  DesignationCP1, ContactPerson2, DesignationCP2, CorporateTel, CorporateEma"& _ 
                "il, LastKeyInBy, LastKeyInDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     aaDORDAVIOAmlaPrincipalSdf"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (q"& _ 
                "FundCode = @FundCode) AND (Principal = @Principal)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Principal", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "Principal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT qFundCode, Principal, PrincipalType, Salutation, Surname, Firstname, Othe"& _ 
                "rname, Gender, MaritalStatus, Race, Nationality, DateOfBirth, Religion, AnnualI"& _ 
                "ncome, SourceOfIncome, ICNumber, Occupation, Tel, Mobile, Email, Address, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  Post"& _ 
                "Code, City, State, Country, MailingAddress, MailingPostCode, MailingCity, Mailin"& _ 
                "gState, MailingCountry, ComRegNo, CorporateName, EntityType, NatureOfBusiness, D"& _ 
                "epartment, InceptionDate, CorporateStatus, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  CorporateIncomeSource, I"& _ 
                "ncomeTaxNumber, Risk, RelevantLegalName, BirthTown, BirthCountry, EmployerName, "& _ 
                "EmployerNatureOfBusiness, EmployerBusinessDetails, EmployerBusinessAddress, Empl"& _ 
                "oyerPostcode, EmployerCountry, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  EmployerState, EmployerCity, EmployerDesignat"& _ 
                "ion, EmployerYearEmployed, EmployerContact, EmployerFax, TaxDeclare, EstimatedNet"& _ 
                "Worth, AuthorizationToSign, RelatedName, RelatedRelationship, Rank, ContactPerso"& _ 
                "n1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  DesignationCP1, ContactPerson2, DesignationCP2, CorporateTel, CorporateEma"& _ 
                "il, LastKeyInBy, LastKeyInDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     aaDORDAVIOAmlaPrincipalSdf"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (q"& _ 
                "FundCode = @FundCode)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT qFundCode, Principal, PrincipalType, Salutation, Surname, Firstname, Othe"& _ 
                "rname, Gender, MaritalStatus, Race, Nationality, DateOfBirth, Religion, AnnualI"& _ 
                "ncome, SourceOfIncome, ICNumber, Occupation, Tel, Mobile, Email, Address, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  Post"& _ 
                "Code, City, State, Country, MailingAddress, MailingPostCode, MailingCity, Mailin"& _ 
                "gState, MailingCountry, ComRegNo, CorporateName, EntityType, NatureOfBusiness, D"& _ 
                "epartment, InceptionDate, CorporateStatus, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  CorporateIncomeSource, I"& _ 
                "ncomeTaxNumber, Risk, RelevantLegalName, BirthTown, BirthCountry, EmployerName, "& _ 
                "EmployerNatureOfBusiness, EmployerBusinessDetails, EmployerBusinessAddress, Empl"& _ 
                "oyerPostcode, EmployerCountry, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  EmployerState, EmployerCity, EmployerDesignat"& _ 
                "ion, EmployerYearEmployed, EmployerContact, EmployerFax, TaxDeclare, EstimatedNet"& _ 
                "Worth, AuthorizationToSign, RelatedName, RelatedRelationship, Rank, ContactPerso"& _ 
                "n1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  DesignationCP1, ContactPerson2, DesignationCP2, CorporateTel, CorporateEma"& _ 
                "il, LastKeyInBy, LastKeyInDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     aaDORDAVIOAmlaPrincipalSdf"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  (q"& _ 
                "FundCode = @FundCode) AND (Rank = @Rank)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FundCode", Global.System.Data.SqlDbType.NVarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "qFundCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Rank", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Rank", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Function GetData() As dsSDFTran.aaDORDAVIOAmlaPrincipalSdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsSDFTran.aaDORDAVIOAmlaPrincipalSdfDataTable = New dsSDFTran.aaDORDAVIOAmlaPrincipalSdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Function GetDataByFundAndPrincipal(ByVal FundCode As String, ByVal Principal As String) As dsSDFTran.aaDORDAVIOAmlaPrincipalSdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (FundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCode")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(FundCode,String)
            End If
            If (Principal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Principal")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Principal,String)
            End If
            Dim dataTable As dsSDFTran.aaDORDAVIOAmlaPrincipalSdfDataTable = New dsSDFTran.aaDORDAVIOAmlaPrincipalSdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Function GetDataByFundCode(ByVal FundCode As String) As dsSDFTran.aaDORDAVIOAmlaPrincipalSdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (FundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCode")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(FundCode,String)
            End If
            Dim dataTable As dsSDFTran.aaDORDAVIOAmlaPrincipalSdfDataTable = New dsSDFTran.aaDORDAVIOAmlaPrincipalSdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Function GetPrincipalByFundCodeAndRank(ByVal FundCode As String, ByVal Rank As Integer) As dsSDFTran.aaDORDAVIOAmlaPrincipalSdfDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (FundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FundCode")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(FundCode,String)
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Rank,Integer)
            Dim dataTable As dsSDFTran.aaDORDAVIOAmlaPrincipalSdfDataTable = New dsSDFTran.aaDORDAVIOAmlaPrincipalSdfDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsSDFTran.aaDORDAVIOAmlaPrincipalSdfDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsSDFTran) As Integer
            Return Me.Adapter.Update(dataSet, "aaDORDAVIOAmlaPrincipalSdf")
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overridable Function Delete(ByVal Original_qFundCode As String, ByVal Original_Principal As String, ByVal Original_PrincipalType As String, ByVal Original_Salutation As String, ByVal Original_Surname As String, ByVal Original_Firstname As String, ByVal Original_Othername As String, ByVal Original_Gender As String, ByVal Original_MaritalStatus As String, ByVal Original_Race As String, ByVal Original_Nationality As String, ByVal Original_DateOfBirth As Date, ByVal Original_Religion As String, ByVal Original_AnnualIncome As String, ByVal Original_SourceOfIncome As String, ByVal Original_ICNumber As String, ByVal Original_Occupation As String, ByVal Original_Tel As String, ByVal Original_Mobile As String, ByVal Original_Email As String, ByVal Original_Address As String, ByVal Original_PostCode As String, ByVal Original_City As String, ByVal Original_State As String, ByVal Original_Country As String, ByVal Original_MailingAddress As String, ByVal Original_MailingPostCode As String, ByVal Original_MailingCity As String, ByVal Original_MailingState As String, ByVal Original_MailingCountry As String, ByVal Original_ComRegNo As String, ByVal Original_CorporateName As String, ByVal Original_EntityType As String, ByVal Original_NatureOfBusiness As String, ByVal Original_Department As String, ByVal Original_InceptionDate As Date, ByVal Original_CorporateStatus As String, ByVal Original_CorporateIncomeSource As String, ByVal Original_IncomeTaxNumber As String, ByVal Original_Risk As String, ByVal Original_RelevantLegalName As String, ByVal Original_BirthTown As String, ByVal Original_BirthCountry As String, ByVal Original_EmployerName As String, ByVal Original_EmployerNatureOfBusiness As String, ByVal Original_EmployerBusinessDetails As String, ByVal Original_EmployerBusinessAddress As String, ByVal Original_EmployerPostcode As String, ByVal Original_EmployerCountry As String, ByVal Original_EmployerState As String, ByVal Original_EmployerCity As String, ByVal Original_EmployerDesignation As String, ByVal Original_EmployerYearEmployed As String, ByVal Original_EmployerContact As String, ByVal Original_EmployerFax As String, ByVal Original_TaxDeclare As String, ByVal Original_EstimatedNetWorth As String, ByVal Original_AuthorizationToSign As String, ByVal Original_RelatedName As String, ByVal Original_RelatedRelationship As String, ByVal Original_Rank As Integer, ByVal Original_ContactPerson1 As String, ByVal Original_DesignationCP1 As String, ByVal Original_ContactPerson2 As String, ByVal Original_DesignationCP2 As String, ByVal Original_CorporateTel As String, ByVal Original_CorporateEmail As String, ByVal Original_LastKeyInBy As String, ByVal Original_LastKeyInDate As Date) As Integer
            If (Original_qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qFundCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_qFundCode,String)
            End If
            If (Original_Principal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Principal")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Principal,String)
            End If
            If (Original_PrincipalType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PrincipalType")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_PrincipalType,String)
            End If
            If (Original_Salutation Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Salutation")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Salutation,String)
            End If
            If (Original_Surname Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Surname")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Surname,String)
            End If
            If (Original_Firstname Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Firstname")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Firstname,String)
            End If
            If (Original_Othername Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Othername")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Othername,String)
            End If
            If (Original_Gender Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Gender")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Gender,String)
            End If
            If (Original_MaritalStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MaritalStatus")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_MaritalStatus,String)
            End If
            If (Original_Race Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Race")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Race,String)
            End If
            If (Original_Nationality Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nationality")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Nationality,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_DateOfBirth,Date)
            If (Original_Religion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Religion")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Religion,String)
            End If
            If (Original_AnnualIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AnnualIncome")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_AnnualIncome,String)
            End If
            If (Original_SourceOfIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SourceOfIncome")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_SourceOfIncome,String)
            End If
            If (Original_ICNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ICNumber")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_ICNumber,String)
            End If
            If (Original_Occupation Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Occupation")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Occupation,String)
            End If
            If (Original_Tel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Tel,String)
            End If
            If (Original_Mobile Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Mobile")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Mobile,String)
            End If
            If (Original_Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Email,String)
            End If
            If (Original_Address Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Address")
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Address,String)
            End If
            If (Original_PostCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PostCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_PostCode,String)
            End If
            If (Original_City Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_City")
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_City,String)
            End If
            If (Original_State Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_State")
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_State,String)
            End If
            If (Original_Country Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Country")
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Country,String)
            End If
            If (Original_MailingAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MailingAddress")
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_MailingAddress,String)
            End If
            If (Original_MailingPostCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MailingPostCode")
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_MailingPostCode,String)
            End If
            If (Original_MailingCity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MailingCity")
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_MailingCity,String)
            End If
            If (Original_MailingState Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MailingState")
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_MailingState,String)
            End If
            If (Original_MailingCountry Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MailingCountry")
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_MailingCountry,String)
            End If
            If (Original_ComRegNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ComRegNo")
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_ComRegNo,String)
            End If
            If (Original_CorporateName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CorporateName")
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_CorporateName,String)
            End If
            If (Original_EntityType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EntityType")
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_EntityType,String)
            End If
            If (Original_NatureOfBusiness Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NatureOfBusiness")
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_NatureOfBusiness,String)
            End If
            If (Original_Department Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Department")
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Department,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_InceptionDate,Date)
            If (Original_CorporateStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CorporateStatus")
            Else
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_CorporateStatus,String)
            End If
            If (Original_CorporateIncomeSource Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CorporateIncomeSource")
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_CorporateIncomeSource,String)
            End If
            If (Original_IncomeTaxNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IncomeTaxNumber")
            Else
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_IncomeTaxNumber,String)
            End If
            If (Original_Risk Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Risk")
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Risk,String)
            End If
            If (Original_RelevantLegalName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RelevantLegalName")
            Else
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_RelevantLegalName,String)
            End If
            If (Original_BirthTown Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BirthTown")
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_BirthTown,String)
            End If
            If (Original_BirthCountry Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BirthCountry")
            Else
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_BirthCountry,String)
            End If
            If (Original_EmployerName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmployerName")
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_EmployerName,String)
            End If
            If (Original_EmployerNatureOfBusiness Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmployerNatureOfBusiness")
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_EmployerNatureOfBusiness,String)
            End If
            If (Original_EmployerBusinessDetails Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmployerBusinessDetails")
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_EmployerBusinessDetails,String)
            End If
            If (Original_EmployerBusinessAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmployerBusinessAddress")
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_EmployerBusinessAddress,String)
            End If
            If (Original_EmployerPostcode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmployerPostcode")
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_EmployerPostcode,String)
            End If
            If (Original_EmployerCountry Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmployerCountry")
            Else
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_EmployerCountry,String)
            End If
            If (Original_EmployerState Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmployerState")
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_EmployerState,String)
            End If
            If (Original_EmployerCity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmployerCity")
            Else
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_EmployerCity,String)
            End If
            If (Original_EmployerDesignation Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmployerDesignation")
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_EmployerDesignation,String)
            End If
            If (Original_EmployerYearEmployed Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmployerYearEmployed")
            Else
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_EmployerYearEmployed,String)
            End If
            If (Original_EmployerContact Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmployerContact")
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_EmployerContact,String)
            End If
            If (Original_EmployerFax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmployerFax")
            Else
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_EmployerFax,String)
            End If
            If (Original_TaxDeclare Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TaxDeclare")
            Else
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_TaxDeclare,String)
            End If
            If (Original_EstimatedNetWorth Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EstimatedNetWorth")
            Else
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_EstimatedNetWorth,String)
            End If
            If (Original_AuthorizationToSign Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AuthorizationToSign")
            Else
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_AuthorizationToSign,String)
            End If
            If (Original_RelatedName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RelatedName")
            Else
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_RelatedName,String)
            End If
            If (Original_RelatedRelationship Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RelatedRelationship")
            Else
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_RelatedRelationship,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_Rank,Integer)
            If (Original_ContactPerson1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactPerson1")
            Else
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_ContactPerson1,String)
            End If
            If (Original_DesignationCP1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DesignationCP1")
            Else
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_DesignationCP1,String)
            End If
            If (Original_ContactPerson2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactPerson2")
            Else
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_ContactPerson2,String)
            End If
            If (Original_DesignationCP2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DesignationCP2")
            Else
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_DesignationCP2,String)
            End If
            If (Original_CorporateTel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CorporateTel")
            Else
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_CorporateTel,String)
            End If
            If (Original_CorporateEmail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CorporateEmail")
            Else
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_CorporateEmail,String)
            End If
            If (Original_LastKeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LastKeyInBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_LastKeyInBy,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_LastKeyInDate,Date)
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

    End Class

End Namespace
