Namespace My
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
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
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.belvirio.example/belvirio/jigarosoftware/EmailService.asmx")>  _
        Public ReadOnly Property LordeTra_com_belvirio_www1_EmailService() As String
            Get
                Return CType(Me("LordeTra_com_belvirio_www1_EmailService"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.belvirio.example/belvirio/jigarosoftware/LordeTraPrem/Subscriptions.asmx")>  _
        Public ReadOnly Property LordeTra_com_belvirio_FreePremTrial_FreePremTrial1003() As String
            Get
                Return CType(Me("LordeTra_com_belvirio_FreePremTrial_FreePremTrial1003"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Automatic")>  _
        Public Property FedCalculation() As String
            Get
                Return CType(Me("FedCalculation"),String)
            End Get
            Set
                Me("FedCalculation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Automatic")>  _
        Public Property StateCalculation() As String
            Get
                Return CType(Me("StateCalculation"),String)
            End Get
            Set
                Me("StateCalculation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Automatic")>  _
        Public Property SSCalculation() As String
            Get
                Return CType(Me("SSCalculation"),String)
            End Get
            Set
                Me("SSCalculation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Automatic")>  _
        Public Property MediCalculation() As String
            Get
                Return CType(Me("MediCalculation"),String)
            End Get
            Set
                Me("MediCalculation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Deduction1")>  _
        Public Property DD1Title() As String
            Get
                Return CType(Me("DD1Title"),String)
            End Get
            Set
                Me("DD1Title") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Deduction2")>  _
        Public Property DD2Title() As String
            Get
                Return CType(Me("DD2Title"),String)
            End Get
            Set
                Me("DD2Title") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Deduction3")>  _
        Public Property DD3Title() As String
            Get
                Return CType(Me("DD3Title"),String)
            End Get
            Set
                Me("DD3Title") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Deduction4")>  _
        Public Property DD4Title() As String
            Get
                Return CType(Me("DD4Title"),String)
            End Get
            Set
                Me("DD4Title") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Pre Tax Deduction1")>  _
        Public Property PD1Title() As String
            Get
                Return CType(Me("PD1Title"),String)
            End Get
            Set
                Me("PD1Title") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Pre Tax Deduction2")>  _
        Public Property PD2Title() As String
            Get
                Return CType(Me("PD2Title"),String)
            End Get
            Set
                Me("PD2Title") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Pre Tax Deduction3")>  _
        Public Property PD3Title() As String
            Get
                Return CType(Me("PD3Title"),String)
            End Get
            Set
                Me("PD3Title") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Pre Tax Deduction4")>  _
        Public Property PD4Title() As String
            Get
                Return CType(Me("PD4Title"),String)
            End Get
            Set
                Me("PD4Title") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DD1Calc() As String
            Get
                Return CType(Me("DD1Calc"),String)
            End Get
            Set
                Me("DD1Calc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DD2Calc() As String
            Get
                Return CType(Me("DD2Calc"),String)
            End Get
            Set
                Me("DD2Calc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DD3Calc() As String
            Get
                Return CType(Me("DD3Calc"),String)
            End Get
            Set
                Me("DD3Calc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DD4Calc() As String
            Get
                Return CType(Me("DD4Calc"),String)
            End Get
            Set
                Me("DD4Calc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PD1Calc() As String
            Get
                Return CType(Me("PD1Calc"),String)
            End Get
            Set
                Me("PD1Calc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PD2Calc() As String
            Get
                Return CType(Me("PD2Calc"),String)
            End Get
            Set
                Me("PD2Calc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PD3Calc() As String
            Get
                Return CType(Me("PD3Calc"),String)
            End Get
            Set
                Me("PD3Calc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PD4Calc() As String
            Get
                Return CType(Me("PD4Calc"),String)
            End Get
            Set
                Me("PD4Calc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property EnableEmpImages() As Boolean
            Get
                Return CType(Me("EnableEmpImages"),Boolean)
            End Get
            Set
                Me("EnableEmpImages") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property StartMaximized() As Boolean
            Get
                Return CType(Me("StartMaximized"),Boolean)
            End Get
            Set
                Me("StartMaximized") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("574")>  _
        Public Property EmpGridWidth() As Integer
            Get
                Return CType(Me("EmpGridWidth"),Integer)
            End Get
            Set
                Me("EmpGridWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("346")>  _
        Public Property PanelTopHeight() As Integer
            Get
                Return CType(Me("PanelTopHeight"),Integer)
            End Get
            Set
                Me("PanelTopHeight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("150")>  _
        Public Property EmpNameWidth() As Integer
            Get
                Return CType(Me("EmpNameWidth"),Integer)
            End Get
            Set
                Me("EmpNameWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("150")>  _
        Public Property EmpAddrWidth() As Integer
            Get
                Return CType(Me("EmpAddrWidth"),Integer)
            End Get
            Set
                Me("EmpAddrWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("70")>  _
        Public Property EmpCityWidth() As Integer
            Get
                Return CType(Me("EmpCityWidth"),Integer)
            End Get
            Set
                Me("EmpCityWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("40")>  _
        Public Property EmpStWidth() As Integer
            Get
                Return CType(Me("EmpStWidth"),Integer)
            End Get
            Set
                Me("EmpStWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("50")>  _
        Public Property EmpZipWidth() As Integer
            Get
                Return CType(Me("EmpZipWidth"),Integer)
            End Get
            Set
                Me("EmpZipWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("90")>  _
        Public Property EmpHPhWidth() As Integer
            Get
                Return CType(Me("EmpHPhWidth"),Integer)
            End Get
            Set
                Me("EmpHPhWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("90")>  _
        Public Property EmpCPhWidth() As Integer
            Get
                Return CType(Me("EmpCPhWidth"),Integer)
            End Get
            Set
                Me("EmpCPhWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("70")>  _
        Public Property EmpTitleWidth() As Integer
            Get
                Return CType(Me("EmpTitleWidth"),Integer)
            End Get
            Set
                Me("EmpTitleWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2007-12-04")>  _
        Public Property LastAutoDelete() As Date
            Get
                Return CType(Me("LastAutoDelete"),Date)
            End Get
            Set
                Me("LastAutoDelete") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PD1FedTaxable() As Boolean
            Get
                Return CType(Me("PD1FedTaxable"),Boolean)
            End Get
            Set
                Me("PD1FedTaxable") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PD1StateTaxable() As Boolean
            Get
                Return CType(Me("PD1StateTaxable"),Boolean)
            End Get
            Set
                Me("PD1StateTaxable") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PD1SSMedTaxable() As Boolean
            Get
                Return CType(Me("PD1SSMedTaxable"),Boolean)
            End Get
            Set
                Me("PD1SSMedTaxable") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PD2FedTaxable() As Boolean
            Get
                Return CType(Me("PD2FedTaxable"),Boolean)
            End Get
            Set
                Me("PD2FedTaxable") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PD2StateTaxable() As Boolean
            Get
                Return CType(Me("PD2StateTaxable"),Boolean)
            End Get
            Set
                Me("PD2StateTaxable") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PD2SSMedTaxable() As Boolean
            Get
                Return CType(Me("PD2SSMedTaxable"),Boolean)
            End Get
            Set
                Me("PD2SSMedTaxable") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PD3FedTaxable() As Boolean
            Get
                Return CType(Me("PD3FedTaxable"),Boolean)
            End Get
            Set
                Me("PD3FedTaxable") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PD3StateTaxable() As Boolean
            Get
                Return CType(Me("PD3StateTaxable"),Boolean)
            End Get
            Set
                Me("PD3StateTaxable") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PD3SSMedTaxable() As Boolean
            Get
                Return CType(Me("PD3SSMedTaxable"),Boolean)
            End Get
            Set
                Me("PD3SSMedTaxable") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PD4FedTaxable() As Boolean
            Get
                Return CType(Me("PD4FedTaxable"),Boolean)
            End Get
            Set
                Me("PD4FedTaxable") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PD4StateTaxable() As Boolean
            Get
                Return CType(Me("PD4StateTaxable"),Boolean)
            End Get
            Set
                Me("PD4StateTaxable") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PD4SSMedTaxable() As Boolean
            Get
                Return CType(Me("PD4SSMedTaxable"),Boolean)
            End Get
            Set
                Me("PD4SSMedTaxable") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 8.25pt")>  _
        Public Property Font() As Global.System.Drawing.Font
            Get
                Return CType(Me("Font"),Global.System.Drawing.Font)
            End Get
            Set
                Me("Font") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("7000")>  _
        Public Property SutaCap() As Integer
            Get
                Return CType(Me("SutaCap"),Integer)
            End Get
            Set
                Me("SutaCap") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("6.2")>  _
        Public Property SS() As Double
            Get
                Return CType(Me("SS"),Double)
            End Get
            Set
                Me("SS") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1.45")>  _
        Public Property Medicare() As Double
            Get
                Return CType(Me("Medicare"),Double)
            End Get
            Set
                Me("Medicare") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=|DataDirectory|\App_Data\LordeTra.sdf")>  _
        Public ReadOnly Property LordeTraSQLConnection() As String
            Get
                Return CType(Me("LordeTraSQLConnection"),String)
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4.2")>  _
        Public Property EmployeeSS() As Double
            Get
                Return CType(Me("EmployeeSS"),Double)
            End Get
            Set
                Me("EmployeeSS") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ThreePartCheck() As Boolean
            Get
                Return CType(Me("ThreePartCheck"),Boolean)
            End Get
            Set
                Me("ThreePartCheck") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("120")>  _
        Public Property ThreePartOffset() As Double
            Get
                Return CType(Me("ThreePartOffset"),Double)
            End Get
            Set
                Me("ThreePartOffset") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.104")>  _
        Public Property SS941Multiplier() As Double
            Get
                Return CType(Me("SS941Multiplier"),Double)
            End Get
            Set
                Me("SS941Multiplier") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.029")>  _
        Public Property Med941Multiplier() As Double
            Get
                Return CType(Me("Med941Multiplier"),Double)
            End Get
            Set
                Me("Med941Multiplier") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EIN() As String
            Get
                Return CType(Me("EIN"),String)
            End Get
            Set
                Me("EIN") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BusinessName() As String
            Get
                Return CType(Me("BusinessName"),String)
            End Get
            Set
                Me("BusinessName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TradeName() As String
            Get
                Return CType(Me("TradeName"),String)
            End Get
            Set
                Me("TradeName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Address() As String
            Get
                Return CType(Me("Address"),String)
            End Get
            Set
                Me("Address") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property City() As String
            Get
                Return CType(Me("City"),String)
            End Get
            Set
                Me("City") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property State() As String
            Get
                Return CType(Me("State"),String)
            End Get
            Set
                Me("State") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Zip() As String
            Get
                Return CType(Me("Zip"),String)
            End Get
            Set
                Me("Zip") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Gross")>  _
        Public Property GrossAmountLabel() As String
            Get
                Return CType(Me("GrossAmountLabel"),String)
            End Get
            Set
                Me("GrossAmountLabel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("AEIC")>  _
        Public Property AEICAmountLabel() As String
            Get
                Return CType(Me("AEICAmountLabel"),String)
            End Get
            Set
                Me("AEICAmountLabel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Tips")>  _
        Public Property TipsLabel() As String
            Get
                Return CType(Me("TipsLabel"),String)
            End Get
            Set
                Me("TipsLabel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Fed")>  _
        Public Property FedTaxLabel() As String
            Get
                Return CType(Me("FedTaxLabel"),String)
            End Get
            Set
                Me("FedTaxLabel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SS")>  _
        Public Property SSTaxLabel() As String
            Get
                Return CType(Me("SSTaxLabel"),String)
            End Get
            Set
                Me("SSTaxLabel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Med")>  _
        Public Property MedicareTaxLabel() As String
            Get
                Return CType(Me("MedicareTaxLabel"),String)
            End Get
            Set
                Me("MedicareTaxLabel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("State")>  _
        Public Property StateTaxLabel() As String
            Get
                Return CType(Me("StateTaxLabel"),String)
            End Get
            Set
                Me("StateTaxLabel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Pretax1")>  _
        Public Property Pretax1Label() As String
            Get
                Return CType(Me("Pretax1Label"),String)
            End Get
            Set
                Me("Pretax1Label") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Pretax2")>  _
        Public Property Pretax2Label() As String
            Get
                Return CType(Me("Pretax2Label"),String)
            End Get
            Set
                Me("Pretax2Label") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Pretax3")>  _
        Public Property Pretax3Label() As String
            Get
                Return CType(Me("Pretax3Label"),String)
            End Get
            Set
                Me("Pretax3Label") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Pretax4")>  _
        Public Property Pretax4Label() As String
            Get
                Return CType(Me("Pretax4Label"),String)
            End Get
            Set
                Me("Pretax4Label") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Ded1")>  _
        Public Property OtherDeduction1Label() As String
            Get
                Return CType(Me("OtherDeduction1Label"),String)
            End Get
            Set
                Me("OtherDeduction1Label") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Ded2")>  _
        Public Property OtherDeduction2Label() As String
            Get
                Return CType(Me("OtherDeduction2Label"),String)
            End Get
            Set
                Me("OtherDeduction2Label") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Ded3")>  _
        Public Property OtherDeduction3Label() As String
            Get
                Return CType(Me("OtherDeduction3Label"),String)
            End Get
            Set
                Me("OtherDeduction3Label") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Ded4")>  _
        Public Property OtherDeduction4Label() As String
            Get
                Return CType(Me("OtherDeduction4Label"),String)
            End Get
            Set
                Me("OtherDeduction4Label") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YTD Gross")>  _
        Public Property YTDGrossLabel() As String
            Get
                Return CType(Me("YTDGrossLabel"),String)
            End Get
            Set
                Me("YTDGrossLabel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YTD AEIC")>  _
        Public Property YTDAEICAmountLabel() As String
            Get
                Return CType(Me("YTDAEICAmountLabel"),String)
            End Get
            Set
                Me("YTDAEICAmountLabel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YTD Tips")>  _
        Public Property YTDTipsLabel() As String
            Get
                Return CType(Me("YTDTipsLabel"),String)
            End Get
            Set
                Me("YTDTipsLabel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YTD Fed Tax")>  _
        Public Property YTDFedTaxLabel() As String
            Get
                Return CType(Me("YTDFedTaxLabel"),String)
            End Get
            Set
                Me("YTDFedTaxLabel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YTD SS")>  _
        Public Property YTDSSTaxLabel() As String
            Get
                Return CType(Me("YTDSSTaxLabel"),String)
            End Get
            Set
                Me("YTDSSTaxLabel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YTD Med")>  _
        Public Property YTDMedicareTaxLabel() As String
            Get
                Return CType(Me("YTDMedicareTaxLabel"),String)
            End Get
            Set
                Me("YTDMedicareTaxLabel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YTD State")>  _
        Public Property YTDStateTaxLabel() As String
            Get
                Return CType(Me("YTDStateTaxLabel"),String)
            End Get
            Set
                Me("YTDStateTaxLabel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YTD Pretax1")>  _
        Public Property YTDPretax1Label() As String
            Get
                Return CType(Me("YTDPretax1Label"),String)
            End Get
            Set
                Me("YTDPretax1Label") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YTD Pretax2")>  _
        Public Property YTDPretax2Label() As String
            Get
                Return CType(Me("YTDPretax2Label"),String)
            End Get
            Set
                Me("YTDPretax2Label") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YTD Pretax3")>  _
        Public Property YTDPretax3Label() As String
            Get
                Return CType(Me("YTDPretax3Label"),String)
            End Get
            Set
                Me("YTDPretax3Label") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YTD Pretax4")>  _
        Public Property YTDPretax4Label() As String
            Get
                Return CType(Me("YTDPretax4Label"),String)
            End Get
            Set
                Me("YTDPretax4Label") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YTD Ded1")>  _
        Public Property YTDOtherDeduction1Label() As String
            Get
                Return CType(Me("YTDOtherDeduction1Label"),String)
            End Get
            Set
                Me("YTDOtherDeduction1Label") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YTD Ded2")>  _
        Public Property YTDOtherDeduction2Label() As String
            Get
                Return CType(Me("YTDOtherDeduction2Label"),String)
            End Get
            Set
                Me("YTDOtherDeduction2Label") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YTD Ded3")>  _
        Public Property YTDOtherDeduction3Label() As String
            Get
                Return CType(Me("YTDOtherDeduction3Label"),String)
            End Get
            Set
                Me("YTDOtherDeduction3Label") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YTD Ded4")>  _
        Public Property YTDOtherDeduction4Label() As String
            Get
                Return CType(Me("YTDOtherDeduction4Label"),String)
            End Get
            Set
                Me("YTDOtherDeduction4Label") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Company Addr1")>  _
        Public Property CompanyAddr1() As String
            Get
                Return CType(Me("CompanyAddr1"),String)
            End Get
            Set
                Me("CompanyAddr1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Company Addr2")>  _
        Public Property CompanyAddr2() As String
            Get
                Return CType(Me("CompanyAddr2"),String)
            End Get
            Set
                Me("CompanyAddr2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Company Name")>  _
        Public Property CompanyName() As String
            Get
                Return CType(Me("CompanyName"),String)
            End Get
            Set
                Me("CompanyName") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://belvirio.example/calculatorservicesite/Calculator.svc/basic")>  _
        Public ReadOnly Property LordeTra_WCFCalculatorService_Calculator() As String
            Get
                Return CType(Me("LordeTra_WCFCalculatorService_Calculator"),String)
            End Get
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.LordeTra.My.MySettings
            Get
                Return Global.LordeTra.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
