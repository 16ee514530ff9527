Namespace RiskkSvc.dsSDFTranTableAdapters
    
    Partial Public Class aaDORDAVIOAmlaPrincipalSdfTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal qFundCode As String,  _
                    ByVal Principal As String,  _
                    ByVal PrincipalType As String,  _
                    ByVal Salutation As String,  _
                    ByVal Surname As String,  _
                    ByVal Firstname As String,  _
                    ByVal Othername As String,  _
                    ByVal Gender As String,  _
                    ByVal MaritalStatus As String,  _
                    ByVal Race As String,  _
                    ByVal Nationality As String,  _
                    ByVal DateOfBirth As Date,  _
                    ByVal Religion As String,  _
                    ByVal AnnualIncome As String,  _
                    ByVal SourceOfIncome As String,  _
                    ByVal ICNumber As String,  _
                    ByVal Occupation As String,  _
                    ByVal Tel As String,  _
                    ByVal Mobile As String,  _
                    ByVal Email As String,  _
                    ByVal Address As String,  _
                    ByVal PostCode As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Country As String,  _
                    ByVal MailingAddress As String,  _
                    ByVal MailingPostCode As String,  _
                    ByVal MailingCity As String,  _
                    ByVal MailingState As String,  _
                    ByVal MailingCountry As String,  _
                    ByVal ComRegNo As String,  _
                    ByVal CorporateName As String,  _
                    ByVal EntityType As String,  _
                    ByVal NatureOfBusiness As String,  _
                    ByVal Department As String,  _
                    ByVal InceptionDate As Date,  _
                    ByVal CorporateStatus As String,  _
                    ByVal CorporateIncomeSource As String,  _
                    ByVal IncomeTaxNumber As String,  _
                    ByVal Risk As String,  _
                    ByVal RelevantLegalName As String,  _
                    ByVal BirthTown As String,  _
                    ByVal BirthCountry As String,  _
                    ByVal EmployerName As String,  _
                    ByVal EmployerNatureOfBusiness As String,  _
                    ByVal EmployerBusinessDetails As String,  _
                    ByVal EmployerBusinessAddress As String,  _
                    ByVal EmployerPostcode As String,  _
                    ByVal EmployerCountry As String,  _
                    ByVal EmployerState As String,  _
                    ByVal EmployerCity As String,  _
                    ByVal EmployerDesignation As String,  _
                    ByVal EmployerYearEmployed As String,  _
                    ByVal EmployerContact As String,  _
                    ByVal EmployerFax As String,  _
                    ByVal TaxDeclare As String,  _
                    ByVal EstimatedNetWorth As String,  _
                    ByVal AuthorizationToSign As String,  _
                    ByVal RelatedName As String,  _
                    ByVal RelatedRelationship As String,  _
                    ByVal Rank As Integer,  _
                    ByVal ContactPerson1 As String,  _
                    ByVal DesignationCP1 As String,  _
                    ByVal ContactPerson2 As String,  _
                    ByVal DesignationCP2 As String,  _
                    ByVal CorporateTel As String,  _
                    ByVal CorporateEmail As String,  _
                    ByVal LastKeyInBy As String,  _
                    ByVal LastKeyInDate As Date,  _
                    ByVal Original_qFundCode As String,  _
                    ByVal Original_Principal As String,  _
                    ByVal Original_PrincipalType As String,  _
                    ByVal Original_Salutation As String,  _
                    ByVal Original_Surname As String,  _
                    ByVal Original_Firstname As String,  _
                    ByVal Original_Othername As String,  _
                    ByVal Original_Gender As String,  _
                    ByVal Original_MaritalStatus As String,  _
                    ByVal Original_Race As String,  _
                    ByVal Original_Nationality As String,  _
                    ByVal Original_DateOfBirth As Date,  _
                    ByVal Original_Religion As String,  _
                    ByVal Original_AnnualIncome As String,  _
                    ByVal Original_SourceOfIncome As String,  _
                    ByVal Original_ICNumber As String,  _
                    ByVal Original_Occupation As String,  _
                    ByVal Original_Tel As String,  _
                    ByVal Original_Mobile As String,  _
                    ByVal Original_Email As String,  _
                    ByVal Original_Address As String,  _
                    ByVal Original_PostCode As String,  _
                    ByVal Original_City As String,  _
                    ByVal Original_State As String,  _
                    ByVal Original_Country As String,  _
                    ByVal Original_MailingAddress As String,  _
                    ByVal Original_MailingPostCode As String,  _
                    ByVal Original_MailingCity As String,  _
                    ByVal Original_MailingState As String,  _
                    ByVal Original_MailingCountry As String,  _
                    ByVal Original_ComRegNo As String,  _
                    ByVal Original_CorporateName As String,  _
                    ByVal Original_EntityType As String,  _
                    ByVal Original_NatureOfBusiness As String,  _
                    ByVal Original_Department As String,  _
                    ByVal Original_InceptionDate As Date,  _
                    ByVal Original_CorporateStatus As String,  _
                    ByVal Original_CorporateIncomeSource As String,  _
                    ByVal Original_IncomeTaxNumber As String,  _
                    ByVal Original_Risk As String,  _
                    ByVal Original_RelevantLegalName As String,  _
                    ByVal Original_BirthTown As String,  _
                    ByVal Original_BirthCountry As String,  _
                    ByVal Original_EmployerName As String,  _
                    ByVal Original_EmployerNatureOfBusiness As String,  _
                    ByVal Original_EmployerBusinessDetails As String,  _
                    ByVal Original_EmployerBusinessAddress As String,  _
                    ByVal Original_EmployerPostcode As String,  _
                    ByVal Original_EmployerCountry As String,  _
                    ByVal Original_EmployerState As String,  _
                    ByVal Original_EmployerCity As String,  _
                    ByVal Original_EmployerDesignation As String,  _
                    ByVal Original_EmployerYearEmployed As String,  _
                    ByVal Original_EmployerContact As String,  _
                    ByVal Original_EmployerFax As String,  _
                    ByVal Original_TaxDeclare As String,  _
                    ByVal Original_EstimatedNetWorth As String,  _
                    ByVal Original_AuthorizationToSign As String,  _
                    ByVal Original_RelatedName As String,  _
                    ByVal Original_RelatedRelationship As String,  _
                    ByVal Original_Rank As Integer,  _
                    ByVal Original_ContactPerson1 As String,  _
                    ByVal Original_DesignationCP1 As String,  _
                    ByVal Original_ContactPerson2 As String,  _
                    ByVal Original_DesignationCP2 As String,  _
                    ByVal Original_CorporateTel As String,  _
                    ByVal Original_CorporateEmail As String,  _
                    ByVal Original_LastKeyInBy As String,  _
                    ByVal Original_LastKeyInDate As Date) As Integer
            If (qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("qFundCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(qFundCode,String)
            End If
            If (Principal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Principal")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Principal,String)
            End If
            If (PrincipalType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PrincipalType")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(PrincipalType,String)
            End If
            If (Salutation Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Salutation")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Salutation,String)
            End If
            If (Surname Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Surname")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Surname,String)
            End If
            If (Firstname Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Firstname")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Firstname,String)
            End If
            If (Othername Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Othername")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Othername,String)
            End If
            If (Gender Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Gender")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Gender,String)
            End If
            If (MaritalStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MaritalStatus")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(MaritalStatus,String)
            End If
            If (Race Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Race")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Race,String)
            End If
            If (Nationality Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nationality")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Nationality,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(DateOfBirth,Date)
            If (Religion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Religion")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Religion,String)
            End If
            If (AnnualIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AnnualIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(AnnualIncome,String)
            End If
            If (SourceOfIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SourceOfIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(SourceOfIncome,String)
            End If
            If (ICNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ICNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(ICNumber,String)
            End If
            If (Occupation Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Occupation")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Occupation,String)
            End If
            If (Tel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Tel,String)
            End If
            If (Mobile Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Mobile")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Mobile,String)
            End If
            If (Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Email,String)
            End If
            If (Address Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Address")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Address,String)
            End If
            If (PostCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PostCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(PostCode,String)
            End If
            If (City Is Nothing) Then
                Throw New Global.System.ArgumentNullException("City")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(City,String)
            End If
            If (State Is Nothing) Then
                Throw New Global.System.ArgumentNullException("State")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(State,String)
            End If
            If (Country Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Country")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Country,String)
            End If
            If (MailingAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MailingAddress")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(MailingAddress,String)
            End If
            If (MailingPostCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MailingPostCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(MailingPostCode,String)
            End If
            If (MailingCity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MailingCity")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(MailingCity,String)
            End If
            If (MailingState Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MailingState")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(MailingState,String)
            End If
            If (MailingCountry Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MailingCountry")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(MailingCountry,String)
            End If
            If (ComRegNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ComRegNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(ComRegNo,String)
            End If
            If (CorporateName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CorporateName")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(CorporateName,String)
            End If
            If (EntityType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EntityType")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(EntityType,String)
            End If
            If (NatureOfBusiness Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NatureOfBusiness")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(NatureOfBusiness,String)
            End If
            If (Department Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Department")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Department,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(InceptionDate,Date)
            If (CorporateStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CorporateStatus")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(CorporateStatus,String)
            End If
            If (CorporateIncomeSource Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CorporateIncomeSource")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(CorporateIncomeSource,String)
            End If
            If (IncomeTaxNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IncomeTaxNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(IncomeTaxNumber,String)
            End If
            If (Risk Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Risk")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Risk,String)
            End If
            If (RelevantLegalName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RelevantLegalName")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(RelevantLegalName,String)
            End If
            If (BirthTown Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BirthTown")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(BirthTown,String)
            End If
            If (BirthCountry Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BirthCountry")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(BirthCountry,String)
            End If
            If (EmployerName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmployerName")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(EmployerName,String)
            End If
            If (EmployerNatureOfBusiness Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmployerNatureOfBusiness")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(EmployerNatureOfBusiness,String)
            End If
            If (EmployerBusinessDetails Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmployerBusinessDetails")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(EmployerBusinessDetails,String)
            End If
            If (EmployerBusinessAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmployerBusinessAddress")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(EmployerBusinessAddress,String)
            End If
            If (EmployerPostcode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmployerPostcode")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(EmployerPostcode,String)
            End If
            If (EmployerCountry Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmployerCountry")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(EmployerCountry,String)
            End If
            If (EmployerState Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmployerState")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(EmployerState,String)
            End If
            If (EmployerCity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmployerCity")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(EmployerCity,String)
            End If
            If (EmployerDesignation Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmployerDesignation")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(EmployerDesignation,String)
            End If
            If (EmployerYearEmployed Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmployerYearEmployed")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(EmployerYearEmployed,String)
            End If
            If (EmployerContact Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmployerContact")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(EmployerContact,String)
            End If
            If (EmployerFax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmployerFax")
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(EmployerFax,String)
            End If
            If (TaxDeclare Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TaxDeclare")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(TaxDeclare,String)
            End If
            If (EstimatedNetWorth Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EstimatedNetWorth")
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(EstimatedNetWorth,String)
            End If
            If (AuthorizationToSign Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AuthorizationToSign")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(AuthorizationToSign,String)
            End If
            If (RelatedName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RelatedName")
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(RelatedName,String)
            End If
            If (RelatedRelationship Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RelatedRelationship")
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(RelatedRelationship,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Rank,Integer)
            If (ContactPerson1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactPerson1")
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(ContactPerson1,String)
            End If
            If (DesignationCP1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DesignationCP1")
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(DesignationCP1,String)
            End If
            If (ContactPerson2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactPerson2")
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(ContactPerson2,String)
            End If
            If (DesignationCP2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DesignationCP2")
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(DesignationCP2,String)
            End If
            If (CorporateTel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CorporateTel")
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(CorporateTel,String)
            End If
            If (CorporateEmail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CorporateEmail")
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(CorporateEmail,String)
            End If
            If (LastKeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LastKeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(LastKeyInBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(LastKeyInDate,Date)
            If (Original_qFundCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_qFundCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_qFundCode,String)
            End If
            If (Original_Principal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Principal")
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Principal,String)
            End If
            If (Original_PrincipalType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PrincipalType")
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_PrincipalType,String)
            End If
            If (Original_Salutation Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Salutation")
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Salutation,String)
            End If
            If (Original_Surname Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Surname")
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_Surname,String)
            End If
            If (Original_Firstname Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Firstname")
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_Firstname,String)
            End If
            If (Original_Othername Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Othername")
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_Othername,String)
            End If
            If (Original_Gender Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Gender")
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Gender,String)
            End If
            If (Original_MaritalStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MaritalStatus")
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_MaritalStatus,String)
            End If
            If (Original_Race Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Race")
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Race,String)
            End If
            If (Original_Nationality Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nationality")
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_Nationality,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_DateOfBirth,Date)
            If (Original_Religion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Religion")
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_Religion,String)
            End If
            If (Original_AnnualIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AnnualIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_AnnualIncome,String)
            End If
            If (Original_SourceOfIncome Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SourceOfIncome")
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_SourceOfIncome,String)
            End If
            If (Original_ICNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ICNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_ICNumber,String)
            End If
            If (Original_Occupation Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Occupation")
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_Occupation,String)
            End If
            If (Original_Tel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel")
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_Tel,String)
            End If
            If (Original_Mobile Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Mobile")
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_Mobile,String)
            End If
            If (Original_Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email")
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_Email,String)
            End If
            If (Original_Address Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Address")
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_Address,String)
            End If
            If (Original_PostCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PostCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_PostCode,String)
            End If
            If (Original_City Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_City")
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_City,String)
            End If
            If (Original_State Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_State")
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_State,String)
            End If
            If (Original_Country Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Country")
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_Country,String)
            End If
            If (Original_MailingAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MailingAddress")
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_MailingAddress,String)
            End If
            If (Original_MailingPostCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MailingPostCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_MailingPostCode,String)
            End If
            If (Original_MailingCity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MailingCity")
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_MailingCity,String)
            End If
            If (Original_MailingState Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MailingState")
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_MailingState,String)
            End If
            If (Original_MailingCountry Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MailingCountry")
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_MailingCountry,String)
            End If
            If (Original_ComRegNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ComRegNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_ComRegNo,String)
            End If
            If (Original_CorporateName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CorporateName")
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_CorporateName,String)
            End If
            If (Original_EntityType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EntityType")
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_EntityType,String)
            End If
            If (Original_NatureOfBusiness Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NatureOfBusiness")
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_NatureOfBusiness,String)
            End If
            If (Original_Department Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Department")
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_Department,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_InceptionDate,Date)
            If (Original_CorporateStatus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CorporateStatus")
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_CorporateStatus,String)
            End If
            If (Original_CorporateIncomeSource Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CorporateIncomeSource")
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_CorporateIncomeSource,String)
            End If
            If (Original_IncomeTaxNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IncomeTaxNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_IncomeTaxNumber,String)
            End If
            If (Original_Risk Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Risk")
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_Risk,String)
            End If
            If (Original_RelevantLegalName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RelevantLegalName")
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_RelevantLegalName,String)
            End If
            If (Original_BirthTown Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BirthTown")
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_BirthTown,String)
            End If
            If (Original_BirthCountry Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BirthCountry")
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_BirthCountry,String)
            End If
            If (Original_EmployerName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmployerName")
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_EmployerName,String)
            End If
            If (Original_EmployerNatureOfBusiness Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmployerNatureOfBusiness")
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_EmployerNatureOfBusiness,String)
            End If
            If (Original_EmployerBusinessDetails Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmployerBusinessDetails")
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_EmployerBusinessDetails,String)
            End If
            If (Original_EmployerBusinessAddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmployerBusinessAddress")
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_EmployerBusinessAddress,String)
            End If
            If (Original_EmployerPostcode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmployerPostcode")
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_EmployerPostcode,String)
            End If
            If (Original_EmployerCountry Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmployerCountry")
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_EmployerCountry,String)
            End If
            If (Original_EmployerState Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmployerState")
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_EmployerState,String)
            End If
            If (Original_EmployerCity Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmployerCity")
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_EmployerCity,String)
            End If
            If (Original_EmployerDesignation Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmployerDesignation")
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_EmployerDesignation,String)
            End If
            If (Original_EmployerYearEmployed Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmployerYearEmployed")
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_EmployerYearEmployed,String)
            End If
            If (Original_EmployerContact Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmployerContact")
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_EmployerContact,String)
            End If
            If (Original_EmployerFax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmployerFax")
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_EmployerFax,String)
            End If
            If (Original_TaxDeclare Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TaxDeclare")
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_TaxDeclare,String)
            End If
            If (Original_EstimatedNetWorth Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EstimatedNetWorth")
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_EstimatedNetWorth,String)
            End If
            If (Original_AuthorizationToSign Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AuthorizationToSign")
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_AuthorizationToSign,String)
            End If
            If (Original_RelatedName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RelatedName")
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_RelatedName,String)
            End If
            If (Original_RelatedRelationship Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RelatedRelationship")
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_RelatedRelationship,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_Rank,Integer)
            If (Original_ContactPerson1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactPerson1")
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_ContactPerson1,String)
            End If
            If (Original_DesignationCP1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DesignationCP1")
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_DesignationCP1,String)
            End If
            If (Original_ContactPerson2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactPerson2")
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_ContactPerson2,String)
            End If
            If (Original_DesignationCP2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DesignationCP2")
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_DesignationCP2,String)
            End If
            If (Original_CorporateTel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CorporateTel")
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_CorporateTel,String)
            End If
            If (Original_CorporateEmail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CorporateEmail")
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_CorporateEmail,String)
            End If
            If (Original_LastKeyInBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LastKeyInBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_LastKeyInBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_LastKeyInDate,Date)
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
        
    End Class
    
End Namespace
