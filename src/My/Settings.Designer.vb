Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"),  _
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
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example;Initial Catalog=xLornezo50DevBodega;Integrated Security=True")>  _
        Public ReadOnly Property xLornezo50DevBodegaConnectionString() As String
            Get
                Return CType(Me("xLornezo50DevBodegaConnectionString"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbhost.example;Initial Catalog=EP_GOV;Integrated Security=True")>  _
        Public ReadOnly Property EP_GOVConnectionString3() As String
            Get
                Return CType(Me("EP_GOVConnectionString3"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www1.agenciatributaria.gob.es/L/inwinvoc/es.aeat.dit.adu.adws.banent.List"& _ 
            "aDecV4SOAP")>  _
        Public ReadOnly Property Lornezo_Business_EMCS_ListaDec_ListaDecV4Service() As String
            Get
                Return CType(Me("Lornezo_Business_EMCS_ListaDec_ListaDecV4Service"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www1.agenciatributaria.gob.es/L/inwinvoc/es.aeat.dit.adu.adws.banent.Deta"& _ 
            "lleV4SOAP")>  _
        Public ReadOnly Property Lornezo_Business_EMCS_IE101Rc_DAA_Inter_Ie101RcV1Service() As String
            Get
                Return CType(Me("Lornezo_Business_EMCS_IE101Rc_DAA_Inter_Ie101RcV1Service"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www1.agenciatributaria.gob.es/L/inwinvoc/es.aeat.dit.adu.adws.banent.Deta"& _ 
            "lleV4SOAP")>  _
        Public ReadOnly Property Lornezo_Business_EMCS_IE110Rc_Cancel_Inter_Ie110RcV1Service() As String
            Get
                Return CType(Me("Lornezo_Business_EMCS_IE110Rc_Cancel_Inter_Ie110RcV1Service"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www1.agenciatributaria.gob.es/L/inwinvoc/es.aeat.dit.adu.adws.banent.Deta"& _ 
            "lleV4SOAP")>  _
        Public ReadOnly Property Lornezo_Business_EMCS_IE810Rc_Cancel_Intra_Ie810RcV32Service() As String
            Get
                Return CType(Me("Lornezo_Business_EMCS_IE810Rc_Cancel_Intra_Ie810RcV32Service"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www1.agenciatributaria.gob.es/L/inwinvoc/es.aeat.dit.adu.adws.banent.Deta"& _ 
            "lleV4SOAP")>  _
        Public ReadOnly Property Lornezo_Business_EMCS_IE118Rc_CertRecep_Inter_Ie118RcV1Service() As String
            Get
                Return CType(Me("Lornezo_Business_EMCS_IE118Rc_CertRecep_Inter_Ie118RcV1Service"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www1.agenciatributaria.gob.es/L/inwinvoc/es.aeat.dit.adu.adws.banent.Deta"& _ 
            "lleV4SOAP")>  _
        Public ReadOnly Property Lornezo_Business_EMCS_IE801Rc_DAA_Intra_Ie801RcV32Service() As String
            Get
                Return CType(Me("Lornezo_Business_EMCS_IE801Rc_DAA_Intra_Ie801RcV32Service"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www1.agenciatributaria.gob.es/L/inwinvoc/es.aeat.dit.adu.adws.banent.Deta"& _ 
            "lleV4SOAP")>  _
        Public ReadOnly Property Lornezo_Business_EMCS_IE818Rc_CertRecep_Intra_Ie818RcV32Service() As String
            Get
                Return CType(Me("Lornezo_Business_EMCS_IE818Rc_CertRecep_Intra_Ie818RcV32Service"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www1.agenciatributaria.gob.es/L/inwinvoc/es.aeat.dit.adu.adi1.emcssw.Ie818"& _ 
            "V32SOAP")>  _
        Public ReadOnly Property Lornezo_Business_EMCS_IE818_CertRecep_Intra_Ie818V32Service() As String
            Get
                Return CType(Me("Lornezo_Business_EMCS_IE818_CertRecep_Intra_Ie818V32Service"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www1.agenciatributaria.gob.es/L/inwinvoc/es.aeat.dit.adu.adi0.emcs.sw.Ie11"& _ 
            "8V1SOAP")>  _
        Public ReadOnly Property Lornezo_Business_EMCS_IE118_CertRecep_Inter_Ie118V1Service() As String
            Get
                Return CType(Me("Lornezo_Business_EMCS_IE118_CertRecep_Inter_Ie118V1Service"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www1.agenciatributaria.gob.es/L/inwinvoc/es.aeat.dit.adu.adi0.emcs.sw.Ie11"& _ 
            "5V1SOAP")>  _
        Public ReadOnly Property Lornezo_Business_EMCS_IE115_DAA_Inter_Ie115V1Service() As String
            Get
                Return CType(Me("Lornezo_Business_EMCS_IE115_DAA_Inter_Ie115V1Service"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www1.agenciatributaria.gob.es/L/inwinvoc/es.aeat.dit.adu.adi0.emcs.sw.Ie11"& _ 
            "0V1SOAP")>  _
        Public ReadOnly Property Lornezo_Business_EMCS_IE110_DAA_Cancel_Inter_Ie110V1Service() As String
            Get
                Return CType(Me("Lornezo_Business_EMCS_IE110_DAA_Cancel_Inter_Ie110V1Service"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www1.agenciatributaria.gob.es/L/inwinvoc/es.aeat.dit.adu.adi1.emcssw.Ie81"& _ 
            "5V32SOAP")>  _
        Public ReadOnly Property Lornezo_Business_EMCS_IE815_DAA_Intra_Ie815V32Service() As String
            Get
                Return CType(Me("Lornezo_Business_EMCS_IE815_DAA_Intra_Ie815V32Service"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www1.agenciatributaria.gob.es/L/inwinvoc/es.aeat.dit.adu.adi1.emcssw.Ie81"& _ 
            "0V32SOAP")>  _
        Public ReadOnly Property Lornezo_Business_EMCS_IE810_DAA_Cancel_Intra_Ie810V32Service() As String
            Get
                Return CType(Me("Lornezo_Business_EMCS_IE810_DAA_Cancel_Intra_Ie810V32Service"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www1.agenciatributaria.gob.es/L/inwinvoc/es.aeat.dit.adu.adi1.emcssw.Ie87"& _ 
            "1V32SOAP")>  _
        Public ReadOnly Property Lornezo_Business_EMCS_IE871VX_PE_Intra_Ie871V32Service() As String
            Get
                Return CType(Me("Lornezo_Business_EMCS_IE871VX_PE_Intra_Ie871V32Service"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www1.agenciatributaria.gob.es/L/inwinvoc/es.aeat.dit.adu.adi0.emcs.sw.Ie11"& _ 
            "3V1SOAP")>  _
        Public ReadOnly Property Lornezo_Business_EMCS_IE113_DAA_CambioDest_Inter_Ie113V1Service() As String
            Get
                Return CType(Me("Lornezo_Business_EMCS_IE113_DAA_CambioDest_Inter_Ie113V1Service"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www1.agenciatributaria.gob.es/L/inwinvoc/es.aeat.dit.adu.adws.banent.Deta"& _ 
            "lleV4SOAP")>  _
        Public ReadOnly Property Lornezo_Business_EMCS_IE103Rc_CambioDestino_Inter_Ie103RcV1Service() As String
            Get
                Return CType(Me("Lornezo_Business_EMCS_IE103Rc_CambioDestino_Inter_Ie103RcV1Service"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www1.agenciatributaria.gob.es/L/inwinvoc/es.aeat.dit.adu.adws.banent.Deta"& _ 
            "lleV4SOAP")>  _
        Public ReadOnly Property Lornezo_Business_EMCS_IE103Rc_CambioDest_Inter_Ie103RcV1Service() As String
            Get
                Return CType(Me("Lornezo_Business_EMCS_IE103Rc_CambioDest_Inter_Ie103RcV1Service"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www1.agenciatributaria.gob.es/L/inwinvoc/es.aeat.dit.adu.adi1.emcssw.Ie81"& _ 
            "3V32SOAP")>  _
        Public ReadOnly Property Lornezo_Business_EMCS_IE813_CambioDest_Intra_Ie813V32Service() As String
            Get
                Return CType(Me("Lornezo_Business_EMCS_IE813_CambioDest_Intra_Ie813V32Service"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www1.agenciatributaria.gob.es/L/inwinvoc/es.aeat.dit.adu.adws.banent.Deta"& _ 
            "lleV4SOAP")>  _
        Public ReadOnly Property Lornezo_Business_EMCS_IE813Rc_CambioLugarEntrega_Intra_Ie813RcV32Service() As String
            Get
                Return CType(Me("Lornezo_Business_EMCS_IE813Rc_CambioLugarEntrega_Intra_Ie813RcV32Service"),String)
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www1.agenciatributaria.gob.es/L/inwinvoc/es.aeat.dit.adu.adws.banent.Deta"& _ 
            "lleV4SOAP")>  _
        Public ReadOnly Property Lornezo_Business_EMCS_IE803Rc_CambioDestinatario_Intra_Ie803RcV32Service() As String
            Get
                Return CType(Me("Lornezo_Business_EMCS_IE803Rc_CambioDestinatario_Intra_Ie803RcV32Service"),String)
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
        Friend ReadOnly Property Settings() As Global.My.MySettings
            Get
                Return Global.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
