Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase


        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("l8FRMO06paOE3Mq5cSsgYRbCchQp8cNYlbBlMeG4YxcOxnA+eXKOHUdwthXk846jjDxWlma1Jt0j7JHyF" &
            "Csay7w/XOb+5fcqL/qkq/545Lc=")>
        Public ReadOnly Property MainConnection() As String
            Get
                Return CType(Me("MainConnection"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost:8099/DordeLor")>
        Public ReadOnly Property BaseWebServiceAddress() As String
            Get
                Return CType(Me("BaseWebServiceAddress"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=NewFendarenNet;Integrated Security=True")>
        Public ReadOnly Property NewFendarenNetConnectionString1() As String
            Get
                Return CType(Me("NewFendarenNetConnectionString1"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=192.168.0.3;Initial Catalog=WELVINOR;User ID=dbuser1;Password=YOUR_PASSWORD")>
        Public ReadOnly Property WELVINORConnectionString() As String
            Get
                Return CType(Me("WELVINORConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=devpc1.example;Initial Catalog=WELVINOR;User ID=dbuser2;Password=YOUR_PASSWORD")>
        Public ReadOnly Property WELVINORJessPCConnectionString1() As String
            Get
                Return CType(Me("WELVINORJessPCConnectionString1"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("1440")>
        Public ReadOnly Property ServiceTimeout() As UInteger
            Get
                Return CType(Me("ServiceTimeout"), UInteger)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=devpc2.example\SQLINSTANCE;Initial Catalog=NEWRISKKNET;Integrated Security=Tr" &
            "ue")>
        Public ReadOnly Property NEWRISKKNETConnectionString2() As String
            Get
                Return CType(Me("NEWRISKKNETConnectionString2"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=GARRIRIX;Integrated Security=True")>
        Public ReadOnly Property GARRIRIXConnectionString() As String
            Get
                Return CType(Me("GARRIRIXConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=PRILELIN;Persist Security Info=True;User ID=dbuser3;Passw" &
            "ord=YOUR_PASSWORD")>
        Public ReadOnly Property PRILELINConnectionString() As String
            Get
                Return CType(Me("PRILELINConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=DRANEZA;Persist Security Info=True;User ID=dbuser3;Passw" &
            "ord=YOUR_PASSWORD")>
        Public ReadOnly Property DRANEZAConnectionString() As String
            Get
                Return CType(Me("DRANEZAConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=ALRELOR;User ID=dbuser3")>
        Public ReadOnly Property ALRELORConnectionString() As String
            Get
                Return CType(Me("ALRELORConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=ivcapdb;User ID=dbuser3")>
        Public ReadOnly Property IMSDBConnectionString() As String
            Get
                Return CType(Me("IMSDBConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=DRANEZA;Persist Security Info=True;User ID=admin")>
        Public ReadOnly Property DRANEZAConnectionString1() As String
            Get
                Return CType(Me("DRANEZAConnectionString1"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=ALRORA;User ID=dbuser3")>
        Public ReadOnly Property PMBConnectionString() As String
            Get
                Return CType(Me("PMBConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=WELVINOR;Persist Security Info=True;User ID=dbuser3;Pass" &
            "word=YOUR_PASSWORD")>
        Public ReadOnly Property WELVINORConnectionString1() As String
            Get
                Return CType(Me("WELVINORConnectionString1"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=Renririx;Persist Security Info=True;User ID=admin;Pa" &
            "ssword=YOUR_PASSWORD")>
        Public ReadOnly Property RenririxConnectionString() As String
            Get
                Return CType(Me("RenririxConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=IVCAPDB;Integrated Security=True")>
        Public ReadOnly Property IVCAPDBConnectionString() As String
            Get
                Return CType(Me("IVCAPDBConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=PMB;Persist Security Info=True;User ID=admin")>
        Public ReadOnly Property PMBConnectionString1() As String
            Get
                Return CType(Me("PMBConnectionString1"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=CALTATO;User ID=dbuser3;Password=YOUR_PASSWORD")>
        Public ReadOnly Property CALTATOConnectionString() As String
            Get
                Return CType(Me("CALTATOConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=CALTATO;Integrated Security=True")>
        Public ReadOnly Property CALTATOConnectionString1() As String
            Get
                Return CType(Me("CALTATOConnectionString1"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=WELVINOR;Persist Security Info=True;User ID=admin")>
        Public ReadOnly Property NewFendarenNetConnectionStringAdmin() As String
            Get
                Return CType(Me("NewFendarenNetConnectionStringAdmin"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=WELVINOR;Persist Security Info=True;User ID=admin")>
        Public ReadOnly Property WELVINORConnectionString2() As String
            Get
                Return CType(Me("WELVINORConnectionString2"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=WELVINOR;Integrated Security=True")>
        Public ReadOnly Property WELVINORConnectionString3() As String
            Get
                Return CType(Me("WELVINORConnectionString3"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=ALRORA;Integrated Security=True")>
        Public ReadOnly Property ALRORAConnectionString() As String
            Get
                Return CType(Me("ALRORAConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=WELVINOR2;Integrated Security=True")>
        Public ReadOnly Property WELVINOR2ConnectionString() As String
            Get
                Return CType(Me("WELVINOR2ConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=NEWRISKKNET;Integrated Security=True")>
        Public ReadOnly Property NEWRISKKNETConnectionString() As String
            Get
                Return CType(Me("NEWRISKKNETConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=NEWRISKKNET;Persist Security Info=True;User ID=admin")>
        Public ReadOnly Property NEWRISKKNETConnectionString3() As String
            Get
                Return CType(Me("NEWRISKKNETConnectionString3"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=NEWRISKKNET;Integrated Security=True")>
        Public ReadOnly Property IMSDBConnectionString1() As String
            Get
                Return CType(Me("IMSDBConnectionString1"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=IMSDB;Integrated Security=True")>
        Public ReadOnly Property NORROTORConnectionString() As String
            Get
                Return CType(Me("NORROTORConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=VM-WIN10;Initial Catalog=NEWRISKKNET;Persist Security Info=True;User ID=admi" &
            "n;Password=YOUR_PASSWORD")>
        Public ReadOnly Property NEWRISKKNETConnectionString4() As String
            Get
                Return CType(Me("NEWRISKKNETConnectionString4"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=CYDATRA;User ID=admin")>
        Public ReadOnly Property CYDATRAConnectionString() As String
            Get
                Return CType(Me("CYDATRAConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=TAAM;Integrated Security=True")>
        Public ReadOnly Property TAAMConnectionString1() As String
            Get
                Return CType(Me("TAAMConnectionString1"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=TAAM;Integrated Security=True")>
        Public ReadOnly Property TAAMConnectionString3() As String
            Get
                Return CType(Me("TAAMConnectionString3"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=TAAM2;Integrated Security=True")>
        Public ReadOnly Property TAAM2ConnectionString() As String
            Get
                Return CType(Me("TAAM2ConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(local);Initial Catalog=FCAM;Integrated Security=True")>
        Public ReadOnly Property FCAMConnectionString() As String
            Get
                Return CType(Me("FCAMConnectionString"), String)
            End Get
        End Property
    End Class
End Namespace
