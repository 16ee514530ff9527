Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.10.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FTPFilePath() As String
            Get
                Return CType(Me("FTPFilePath"),String)
            End Get
            Set
                Me("FTPFilePath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchFileName() As String
            Get
                Return CType(Me("BatchFileName"),String)
            End Get
            Set
                Me("BatchFileName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SDFatcaTemplatePath() As String
            Get
                Return CType(Me("SDFatcaTemplatePath"),String)
            End Get
            Set
                Me("SDFatcaTemplatePath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RenauncePath() As String
            Get
                Return CType(Me("RenauncePath"),String)
            End Get
            Set
                Me("RenauncePath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FTPSAHpath() As String
            Get
                Return CType(Me("FTPSAHpath"),String)
            End Get
            Set
                Me("FTPSAHpath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlwaysTaxTemplatePath() As String
            Get
                Return CType(Me("AlwaysTaxTemplatePath"),String)
            End Get
            Set
                Me("AlwaysTaxTemplatePath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransmissionTemplatePath() As String
            Get
                Return CType(Me("TransmissionTemplatePath"),String)
            End Get
            Set
                Me("TransmissionTemplatePath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSG54CashDumpPath() As String
            Get
                Return CType(Me("MSG54CashDumpPath"),String)
            End Get
            Set
                Me("MSG54CashDumpPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FileSubmissionPath() As String
            Get
                Return CType(Me("FileSubmissionPath"),String)
            End Get
            Set
                Me("FileSubmissionPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FTPPWD() As String
            Get
                Return CType(Me("FTPPWD"),String)
            End Get
            Set
                Me("FTPPWD") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FTPUsername() As String
            Get
                Return CType(Me("FTPUsername"),String)
            End Get
            Set
                Me("FTPUsername") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FTPIPAddress() As String
            Get
                Return CType(Me("FTPIPAddress"),String)
            End Get
            Set
                Me("FTPIPAddress") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FCTemplatePath() As String
            Get
                Return CType(Me("FCTemplatePath"),String)
            End Get
            Set
                Me("FCTemplatePath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSG52GLRPath() As String
            Get
                Return CType(Me("MSG52GLRPath"),String)
            End Get
            Set
                Me("MSG52GLRPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("System Administrator")>  _
        Public Property AppUser() As String
            Get
                Return CType(Me("AppUser"),String)
            End Get
            Set
                Me("AppUser") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OmgeoPath() As String
            Get
                Return CType(Me("OmgeoPath"),String)
            End Get
            Set
                Me("OmgeoPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FRBMCPath() As String
            Get
                Return CType(Me("FRBMCPath"),String)
            End Get
            Set
                Me("FRBMCPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SBMCPath() As String
            Get
                Return CType(Me("SBMCPath"),String)
            End Get
            Set
                Me("SBMCPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FRBSiPath() As String
            Get
                Return CType(Me("FRBSiPath"),String)
            End Get
            Set
                Me("FRBSiPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FRBSzPath() As String
            Get
                Return CType(Me("FRBSzPath"),String)
            End Get
            Set
                Me("FRBSzPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SCXPath() As String
            Get
                Return CType(Me("SCXPath"),String)
            End Get
            Set
                Me("SCXPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATXPath() As String
            Get
                Return CType(Me("ATXPath"),String)
            End Get
            Set
                Me("ATXPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BNPPPath() As String
            Get
                Return CType(Me("BNPPPath"),String)
            End Get
            Set
                Me("BNPPPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NSLCPath() As String
            Get
                Return CType(Me("NSLCPath"),String)
            End Get
            Set
                Me("NSLCPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GSCSTSPath() As String
            Get
                Return CType(Me("GSCSTSPath"),String)
            End Get
            Set
                Me("GSCSTSPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReutersPath() As String
            Get
                Return CType(Me("ReutersPath"),String)
            End Get
            Set
                Me("ReutersPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FRB604Path() As String
            Get
                Return CType(Me("FRB604Path"),String)
            End Get
            Set
                Me("FRB604Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FRBSheetsIPath() As String
            Get
                Return CType(Me("FRBSheetsIPath"),String)
            End Get
            Set
                Me("FRBSheetsIPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FRBSheetsOPath() As String
            Get
                Return CType(Me("FRBSheetsOPath"),String)
            End Get
            Set
                Me("FRBSheetsOPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSSI541Path() As String
            Get
                Return CType(Me("MSSI541Path"),String)
            End Get
            Set
                Me("MSSI541Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSSP540Path() As String
            Get
                Return CType(Me("MSSP540Path"),String)
            End Get
            Set
                Me("MSSP540Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSTA515Path() As String
            Get
                Return CType(Me("MSTA515Path"),String)
            End Get
            Set
                Me("MSTA515Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSTR535Path() As String
            Get
                Return CType(Me("MSTR535Path"),String)
            End Get
            Set
                Me("MSTR535Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DTF104Path() As String
            Get
                Return CType(Me("DTF104Path"),String)
            End Get
            Set
                Me("DTF104Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reports_ResourcePath() As String
            Get
                Return CType(Me("Reports_ResourcePath"),String)
            End Get
            Set
                Me("Reports_ResourcePath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("UPLOAD")>  _
        Public Property Command() As String
            Get
                Return CType(Me("Command"),String)
            End Get
            Set
                Me("Command") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSBS526GLPath() As String
            Get
                Return CType(Me("MSBS526GLPath"),String)
            End Get
            Set
                Me("MSBS526GLPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSS2533Path() As String
            Get
                Return CType(Me("MSS2533Path"),String)
            End Get
            Set
                Me("MSS2533Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSS2534Path() As String
            Get
                Return CType(Me("MSS2534Path"),String)
            End Get
            Set
                Me("MSS2534Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSS540Path() As String
            Get
                Return CType(Me("MSS540Path"),String)
            End Get
            Set
                Me("MSS540Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSS541Path() As String
            Get
                Return CType(Me("MSS541Path"),String)
            End Get
            Set
                Me("MSS541Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSC590Path() As String
            Get
                Return CType(Me("MSC590Path"),String)
            End Get
            Set
                Me("MSC590Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSS502Path() As String
            Get
                Return CType(Me("MSS502Path"),String)
            End Get
            Set
                Me("MSS502Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSI501Path() As String
            Get
                Return CType(Me("MSI501Path"),String)
            End Get
            Set
                Me("MSI501Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ML590path() As String
            Get
                Return CType(Me("ML590path"),String)
            End Get
            Set
                Me("ML590path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DefaultIPAddress() As String
            Get
                Return CType(Me("DefaultIPAddress"),String)
            End Get
            Set
                Me("DefaultIPAddress") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InHouseReports() As String
            Get
                Return CType(Me("InHouseReports"),String)
            End Get
            Set
                Me("InHouseReports") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSDE501Path() As String
            Get
                Return CType(Me("MSDE501Path"),String)
            End Get
            Set
                Me("MSDE501Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ML10Path() As String
            Get
                Return CType(Me("ML10Path"),String)
            End Get
            Set
                Me("ML10Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSIDS512Path() As String
            Get
                Return CType(Me("MSIDS512Path"),String)
            End Get
            Set
                Me("MSIDS512Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSIDI510Path() As String
            Get
                Return CType(Me("MSIDI510Path"),String)
            End Get
            Set
                Me("MSIDI510Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaxobankMSG514Path() As String
            Get
                Return CType(Me("SaxobankMSG514Path"),String)
            End Get
            Set
                Me("SaxobankMSG514Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSIDA547Path() As String
            Get
                Return CType(Me("MSIDA547Path"),String)
            End Get
            Set
                Me("MSIDA547Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaxoBankMSG542Path() As String
            Get
                Return CType(Me("SaxoBankMSG542Path"),String)
            End Get
            Set
                Me("SaxoBankMSG542Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSG566path() As String
            Get
                Return CType(Me("MSG566path"),String)
            End Get
            Set
                Me("MSG566path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSA594Path() As String
            Get
                Return CType(Me("MSA594Path"),String)
            End Get
            Set
                Me("MSA594Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSG598Path() As String
            Get
                Return CType(Me("MSG598Path"),String)
            End Get
            Set
                Me("MSG598Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSCTF562Path() As String
            Get
                Return CType(Me("MSCTF562Path"),String)
            End Get
            Set
                Me("MSCTF562Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSG592Path() As String
            Get
                Return CType(Me("MSG592Path"),String)
            End Get
            Set
                Me("MSG592Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSMA596Path() As String
            Get
                Return CType(Me("MSMA596Path"),String)
            End Get
            Set
                Me("MSMA596Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MSA596Path() As String
            Get
                Return CType(Me("MSA596Path"),String)
            End Get
            Set
                Me("MSA596Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BLACKROCKSWIFTMT535Path() As String
            Get
                Return CType(Me("BLACKROCKSWIFTMT535Path"),String)
            End Get
            Set
                Me("BLACKROCKSWIFTMT535Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BLACKROCKSWIFTMT536Path() As String
            Get
                Return CType(Me("BLACKROCKSWIFTMT536Path"),String)
            End Get
            Set
                Me("BLACKROCKSWIFTMT536Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BLACKROCKSWIFTMT566Path() As String
            Get
                Return CType(Me("BLACKROCKSWIFTMT566Path"),String)
            End Get
            Set
                Me("BLACKROCKSWIFTMT566Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIRTUSMT599Path() As String
            Get
                Return CType(Me("VIRTUSMT599Path"),String)
            End Get
            Set
                Me("VIRTUSMT599Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BLACKROCKSAXOSTONMT514Path() As String
            Get
                Return CType(Me("BLACKROCKSAXOSTONMT514Path"),String)
            End Get
            Set
                Me("BLACKROCKSAXOSTONMT514Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BLACKROCKSAXOSTONMT515Path() As String
            Get
                Return CType(Me("BLACKROCKSAXOSTONMT515Path"),String)
            End Get
            Set
                Me("BLACKROCKSAXOSTONMT515Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DBSCASHDUMP() As String
            Get
                Return CType(Me("DBSCASHDUMP"),String)
            End Get
            Set
                Me("DBSCASHDUMP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InHouseReports1() As String
            Get
                Return CType(Me("InHouseReports1"),String)
            End Get
            Set
                Me("InHouseReports1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FARE_Reports_Path() As String
            Get
                Return CType(Me("FARE_Reports_Path"),String)
            End Get
            Set
                Me("FARE_Reports_Path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SDFPath() As String
            Get
                Return CType(Me("SDFPath"),String)
            End Get
            Set
                Me("SDFPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HTMLRPath() As String
            Get
                Return CType(Me("HTMLRPath"),String)
            End Get
            Set
                Me("HTMLRPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMPAXExportPath() As String
            Get
                Return CType(Me("IMPAXExportPath"),String)
            End Get
            Set
                Me("IMPAXExportPath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMPAXChassis() As String
            Get
                Return CType(Me("IMPAXChassis"),String)
            End Get
            Set
                Me("IMPAXChassis") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WendyReportsPath() As String
            Get
                Return CType(Me("WendyReportsPath"),String)
            End Get
            Set
                Me("WendyReportsPath") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.My.MySettings
            Get
                Return Global.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
