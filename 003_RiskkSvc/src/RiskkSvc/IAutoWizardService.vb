' Declares a read-only WCF contract that returns the typed dsClAutoWizard tables: the tree,
' wizards, groups, fields and options. Exceptions are shielded into ServiceFault faults.
Imports System
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.WCF

Namespace RiskkSvc
    <ServiceContract()>
    <ExceptionShielding()>
    Public Interface IAutoWizardService

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetAutoWizardTree() As dsClAutoWizard._AutoWizardTreeDataTable


        ''' <summary>
        ''' Groups are looked up by String AutoWizardID, but fields and options are looked up by
        ''' Integer GroupID and FieldID.
        ''' </summary>
        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetGroups(ByVal AutoWizardID As String) As dsClAutoWizard._AutoWizardGroupDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFieldByGroup(ByVal GroupID As Integer) As dsClAutoWizard._AutoWizardFieldDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetFieldByAutoWizardID(ByVal AutoWizardID As String) As dsClAutoWizard._AutoWizardFieldDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetAutoWizardByID(ByVal AutoWizardID As String) As dsClAutoWizard._AutoWizardDataTable

        <OperationContract()>
        <FaultContract(GetType(ServiceFault))>
        Function GetOptionByFieldID(ByVal FieldID As Integer) As dsClAutoWizard._AutoWizardOptionDataTable
    End Interface

End Namespace
