Namespace RiskkSvc.dsSDFTranTableAdapters
    
    Partial Public Class aaDORDAVIOAmlaPrincipalSdfTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal qFundCode As String, ByVal Principal As String, ByVal PrincipalType As String, ByVal Salutation As String, ByVal Surname As String, ByVal Firstname As String, ByVal Othername As String, ByVal Gender As String, ByVal MaritalStatus As String, ByVal Race As String, ByVal Nationality As String, ByVal DateOfBirth As Date, ByVal Religion As String, ByVal AnnualIncome As String, ByVal SourceOfIncome As String, ByVal ICNumber As String, ByVal Occupation As String, ByVal Tel As String, ByVal Mobile As String, ByVal Email As String, ByVal Address As String, ByVal PostCode As String, ByVal City As String, ByVal State As String, ByVal Country As String, ByVal MailingAddress As String, ByVal MailingPostCode As String, ByVal MailingCity As String, ByVal MailingState As String, ByVal MailingCountry As String, ByVal ComRegNo As String, ByVal CorporateName As String, ByVal EntityType As String, ByVal NatureOfBusiness As String, ByVal Department As String, ByVal InceptionDate As Date, ByVal CorporateStatus As String, ByVal CorporateIncomeSource As String, ByVal IncomeTaxNumber As String, ByVal Risk As String, ByVal RelevantLegalName As String, ByVal BirthTown As String, ByVal BirthCountry As String, ByVal EmployerName As String, ByVal EmployerNatureOfBusiness As String, ByVal EmployerBusinessDetails As String, ByVal EmployerBusinessAddress As String, ByVal EmployerPostcode As String, ByVal EmployerCountry As String, ByVal EmployerState As String, ByVal EmployerCity As String, ByVal EmployerDesignation As String, ByVal EmployerYearEmployed As String, ByVal EmployerContact As String, ByVal EmployerFax As String, ByVal TaxDeclare As String, ByVal EstimatedNetWorth As String, ByVal AuthorizationToSign As String, ByVal RelatedName As String, ByVal RelatedRelationship As String, ByVal Rank As Integer, ByVal ContactPerson1 As String, ByVal DesignationCP1 As String, ByVal ContactPerson2 As String, ByVal DesignationCP2 As String, ByVal CorporateTel As String, ByVal CorporateEmail As String, ByVal LastKeyInBy As String, ByVal LastKeyInDate As Date) As Integer
            If (qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qFundCode")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(qFundCode,String)
            End If
            If (Principal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Principal")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Principal,String)
            End If
            If (PrincipalType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PrincipalType")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(PrincipalType,String)
            End If
            If (Salutation Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Salutation")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Salutation,String)
            End If
            If (Surname Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Surname")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Surname,String)
            End If
            If (Firstname Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Firstname")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Firstname,String)
            End If
            If (Othername Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Othername")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Othername,String)
            End If
            If (Gender Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Gender")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Gender,String)
            End If
            If (MaritalStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MaritalStatus")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(MaritalStatus,String)
            End If
            If (Race Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Race")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Race,String)
            End If
            If (Nationality Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nationality")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Nationality,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(DateOfBirth,Date)
            If (Religion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Religion")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Religion,String)
            End If
            If (AnnualIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AnnualIncome")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(AnnualIncome,String)
            End If
            If (SourceOfIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SourceOfIncome")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(SourceOfIncome,String)
            End If
            If (ICNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ICNumber")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(ICNumber,String)
            End If
            If (Occupation Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Occupation")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Occupation,String)
            End If
            If (Tel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Tel,String)
            End If
            If (Mobile Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Mobile")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Mobile,String)
            End If
            If (Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Email,String)
            End If
            If (Address Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Address")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Address,String)
            End If
            If (PostCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PostCode")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(PostCode,String)
            End If
            If (City Is Nothing) Then
                Throw New Global.System.ArgumentNullException("City")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(City,String)
            End If
            If (State Is Nothing) Then
                Throw New Global.System.ArgumentNullException("State")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(State,String)
            End If
            If (Country Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Country")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Country,String)
            End If
            If (MailingAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MailingAddress")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(MailingAddress,String)
            End If
            If (MailingPostCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MailingPostCode")
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(MailingPostCode,String)
            End If
            If (MailingCity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MailingCity")
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(MailingCity,String)
            End If
            If (MailingState Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MailingState")
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(MailingState,String)
            End If
            If (MailingCountry Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MailingCountry")
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(MailingCountry,String)
            End If
            If (ComRegNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ComRegNo")
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(ComRegNo,String)
            End If
            If (CorporateName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CorporateName")
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(CorporateName,String)
            End If
            If (EntityType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EntityType")
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(EntityType,String)
            End If
            If (NatureOfBusiness Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NatureOfBusiness")
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(NatureOfBusiness,String)
            End If
            If (Department Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Department")
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Department,String)
            End If
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(InceptionDate,Date)
            If (CorporateStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CorporateStatus")
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(CorporateStatus,String)
            End If
            If (CorporateIncomeSource Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CorporateIncomeSource")
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(CorporateIncomeSource,String)
            End If
            If (IncomeTaxNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IncomeTaxNumber")
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(IncomeTaxNumber,String)
            End If
            If (Risk Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Risk")
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Risk,String)
            End If
            If (RelevantLegalName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RelevantLegalName")
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(RelevantLegalName,String)
            End If
            If (BirthTown Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BirthTown")
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(BirthTown,String)
            End If
            If (BirthCountry Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BirthCountry")
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(BirthCountry,String)
            End If
            If (EmployerName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmployerName")
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(EmployerName,String)
            End If
            If (EmployerNatureOfBusiness Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmployerNatureOfBusiness")
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(EmployerNatureOfBusiness,String)
            End If
            If (EmployerBusinessDetails Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmployerBusinessDetails")
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(EmployerBusinessDetails,String)
            End If
            If (EmployerBusinessAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmployerBusinessAddress")
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(EmployerBusinessAddress,String)
            End If
            If (EmployerPostcode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmployerPostcode")
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(EmployerPostcode,String)
            End If
            If (EmployerCountry Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmployerCountry")
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(EmployerCountry,String)
            End If
            If (EmployerState Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmployerState")
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(EmployerState,String)
            End If
            If (EmployerCity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmployerCity")
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(EmployerCity,String)
            End If
            If (EmployerDesignation Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmployerDesignation")
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(EmployerDesignation,String)
            End If
            If (EmployerYearEmployed Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmployerYearEmployed")
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(EmployerYearEmployed,String)
            End If
            If (EmployerContact Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmployerContact")
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(EmployerContact,String)
            End If
            If (EmployerFax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmployerFax")
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(EmployerFax,String)
            End If
            If (TaxDeclare Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TaxDeclare")
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(TaxDeclare,String)
            End If
            If (EstimatedNetWorth Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EstimatedNetWorth")
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(EstimatedNetWorth,String)
            End If
            If (AuthorizationToSign Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AuthorizationToSign")
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(AuthorizationToSign,String)
            End If
            If (RelatedName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RelatedName")
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(RelatedName,String)
            End If
            If (RelatedRelationship Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RelatedRelationship")
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(RelatedRelationship,String)
            End If
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(Rank,Integer)
            If (ContactPerson1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactPerson1")
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(ContactPerson1,String)
            End If
            If (DesignationCP1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DesignationCP1")
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(DesignationCP1,String)
            End If
            If (ContactPerson2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactPerson2")
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(ContactPerson2,String)
            End If
            If (DesignationCP2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DesignationCP2")
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(DesignationCP2,String)
            End If
            If (CorporateTel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CorporateTel")
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(CorporateTel,String)
            End If
            If (CorporateEmail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CorporateEmail")
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(CorporateEmail,String)
            End If
            If (LastKeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LastKeyInBy")
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(LastKeyInBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(LastKeyInDate,Date)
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
    End Class
    
End Namespace
