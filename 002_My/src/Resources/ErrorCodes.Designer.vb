Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  Classe di risorse fortemente tipizzata per la ricerca di stringhe localizzate e così via.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Class ErrorCodes
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Mosaic.Designer.Resources.ErrorCodes", GetType(ErrorCodes).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
        '''  ricerche di risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Public Shared ReadOnly Property AccettatoLoop() As String
            Get
                Return ResourceManager.GetString("AccettatoLoop", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Analog4_20PinError() As String
            Get
                Return ResourceManager.GetString("Analog4_20PinError", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property AnalogInputOutOfRange() As String
            Get
                Return ResourceManager.GetString("AnalogInputOutOfRange", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property BUSOutOfRange() As String
            Get
                Return ResourceManager.GetString("BUSOutOfRange", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property CrcFileSimulazioneDiverso() As String
            Get
                Return ResourceManager.GetString("CrcFileSimulazioneDiverso", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DescrizioneErrore_1() As String
            Get
                Return ResourceManager.GetString("DescrizioneErrore_1", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DescrizioneErrore_10() As String
            Get
                Return ResourceManager.GetString("DescrizioneErrore_10", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DescrizioneErrore_11() As String
            Get
                Return ResourceManager.GetString("DescrizioneErrore_11", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DescrizioneErrore_12() As String
            Get
                Return ResourceManager.GetString("DescrizioneErrore_12", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DescrizioneErrore_13() As String
            Get
                Return ResourceManager.GetString("DescrizioneErrore_13", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DescrizioneErrore_14() As String
            Get
                Return ResourceManager.GetString("DescrizioneErrore_14", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DescrizioneErrore_15() As String
            Get
                Return ResourceManager.GetString("DescrizioneErrore_15", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DescrizioneErrore_16() As String
            Get
                Return ResourceManager.GetString("DescrizioneErrore_16", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DescrizioneErrore_17() As String
            Get
                Return ResourceManager.GetString("DescrizioneErrore_17", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DescrizioneErrore_18() As String
            Get
                Return ResourceManager.GetString("DescrizioneErrore_18", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DescrizioneErrore_19() As String
            Get
                Return ResourceManager.GetString("DescrizioneErrore_19", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DescrizioneErrore_2() As String
            Get
                Return ResourceManager.GetString("DescrizioneErrore_2", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DescrizioneErrore_20() As String
            Get
                Return ResourceManager.GetString("DescrizioneErrore_20", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DescrizioneErrore_3() As String
            Get
                Return ResourceManager.GetString("DescrizioneErrore_3", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DescrizioneErrore_4() As String
            Get
                Return ResourceManager.GetString("DescrizioneErrore_4", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DescrizioneErrore_5() As String
            Get
                Return ResourceManager.GetString("DescrizioneErrore_5", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DescrizioneErrore_6() As String
            Get
                Return ResourceManager.GetString("DescrizioneErrore_6", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DescrizioneErrore_7() As String
            Get
                Return ResourceManager.GetString("DescrizioneErrore_7", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DescrizioneErrore_8() As String
            Get
                Return ResourceManager.GetString("DescrizioneErrore_8", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DescrizioneErrore_9() As String
            Get
                Return ResourceManager.GetString("DescrizioneErrore_9", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_1() As String
            Get
                Return ResourceManager.GetString("EC_1", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_1001() As String
            Get
                Return ResourceManager.GetString("EC_1001", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_500() As String
            Get
                Return ResourceManager.GetString("EC_500", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_501() As String
            Get
                Return ResourceManager.GetString("EC_501", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_502() As String
            Get
                Return ResourceManager.GetString("EC_502", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_503() As String
            Get
                Return ResourceManager.GetString("EC_503", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_504() As String
            Get
                Return ResourceManager.GetString("EC_504", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_505() As String
            Get
                Return ResourceManager.GetString("EC_505", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_506() As String
            Get
                Return ResourceManager.GetString("EC_506", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_507() As String
            Get
                Return ResourceManager.GetString("EC_507", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_508() As String
            Get
                Return ResourceManager.GetString("EC_508", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_509() As String
            Get
                Return ResourceManager.GetString("EC_509", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_510() As String
            Get
                Return ResourceManager.GetString("EC_510", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_511() As String
            Get
                Return ResourceManager.GetString("EC_511", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_512() As String
            Get
                Return ResourceManager.GetString("EC_512", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_513() As String
            Get
                Return ResourceManager.GetString("EC_513", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_514() As String
            Get
                Return ResourceManager.GetString("EC_514", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_515() As String
            Get
                Return ResourceManager.GetString("EC_515", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_516() As String
            Get
                Return ResourceManager.GetString("EC_516", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_517() As String
            Get
                Return ResourceManager.GetString("EC_517", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_518() As String
            Get
                Return ResourceManager.GetString("EC_518", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_519() As String
            Get
                Return ResourceManager.GetString("EC_519", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_520() As String
            Get
                Return ResourceManager.GetString("EC_520", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_521() As String
            Get
                Return ResourceManager.GetString("EC_521", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_522() As String
            Get
                Return ResourceManager.GetString("EC_522", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_523() As String
            Get
                Return ResourceManager.GetString("EC_523", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_524() As String
            Get
                Return ResourceManager.GetString("EC_524", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_525() As String
            Get
                Return ResourceManager.GetString("EC_525", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_526() As String
            Get
                Return ResourceManager.GetString("EC_526", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_527() As String
            Get
                Return ResourceManager.GetString("EC_527", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_528() As String
            Get
                Return ResourceManager.GetString("EC_528", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_529() As String
            Get
                Return ResourceManager.GetString("EC_529", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_530() As String
            Get
                Return ResourceManager.GetString("EC_530", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_531() As String
            Get
                Return ResourceManager.GetString("EC_531", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_532() As String
            Get
                Return ResourceManager.GetString("EC_532", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_533() As String
            Get
                Return ResourceManager.GetString("EC_533", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_534() As String
            Get
                Return ResourceManager.GetString("EC_534", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_535() As String
            Get
                Return ResourceManager.GetString("EC_535", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_536() As String
            Get
                Return ResourceManager.GetString("EC_536", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_537() As String
            Get
                Return ResourceManager.GetString("EC_537", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_538() As String
            Get
                Return ResourceManager.GetString("EC_538", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_539() As String
            Get
                Return ResourceManager.GetString("EC_539", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_540() As String
            Get
                Return ResourceManager.GetString("EC_540", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_541() As String
            Get
                Return ResourceManager.GetString("EC_541", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_542() As String
            Get
                Return ResourceManager.GetString("EC_542", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_543() As String
            Get
                Return ResourceManager.GetString("EC_543", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_544() As String
            Get
                Return ResourceManager.GetString("EC_544", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_545() As String
            Get
                Return ResourceManager.GetString("EC_545", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_546() As String
            Get
                Return ResourceManager.GetString("EC_546", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_547() As String
            Get
                Return ResourceManager.GetString("EC_547", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_548() As String
            Get
                Return ResourceManager.GetString("EC_548", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_549() As String
            Get
                Return ResourceManager.GetString("EC_549", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_550() As String
            Get
                Return ResourceManager.GetString("EC_550", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_551() As String
            Get
                Return ResourceManager.GetString("EC_551", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_552() As String
            Get
                Return ResourceManager.GetString("EC_552", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_553() As String
            Get
                Return ResourceManager.GetString("EC_553", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_554() As String
            Get
                Return ResourceManager.GetString("EC_554", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_555() As String
            Get
                Return ResourceManager.GetString("EC_555", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_556() As String
            Get
                Return ResourceManager.GetString("EC_556", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_557() As String
            Get
                Return ResourceManager.GetString("EC_557", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_558() As String
            Get
                Return ResourceManager.GetString("EC_558", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_559() As String
            Get
                Return ResourceManager.GetString("EC_559", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_560() As String
            Get
                Return ResourceManager.GetString("EC_560", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_561() As String
            Get
                Return ResourceManager.GetString("EC_561", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_562() As String
            Get
                Return ResourceManager.GetString("EC_562", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_563() As String
            Get
                Return ResourceManager.GetString("EC_563", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_564() As String
            Get
                Return ResourceManager.GetString("EC_564", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_565() As String
            Get
                Return ResourceManager.GetString("EC_565", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_566() As String
            Get
                Return ResourceManager.GetString("EC_566", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_567() As String
            Get
                Return ResourceManager.GetString("EC_567", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_568() As String
            Get
                Return ResourceManager.GetString("EC_568", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_569() As String
            Get
                Return ResourceManager.GetString("EC_569", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_570() As String
            Get
                Return ResourceManager.GetString("EC_570", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_571() As String
            Get
                Return ResourceManager.GetString("EC_571", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_572() As String
            Get
                Return ResourceManager.GetString("EC_572", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_573() As String
            Get
                Return ResourceManager.GetString("EC_573", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_574() As String
            Get
                Return ResourceManager.GetString("EC_574", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_575() As String
            Get
                Return ResourceManager.GetString("EC_575", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_576() As String
            Get
                Return ResourceManager.GetString("EC_576", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_577() As String
            Get
                Return ResourceManager.GetString("EC_577", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_578() As String
            Get
                Return ResourceManager.GetString("EC_578", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_579() As String
            Get
                Return ResourceManager.GetString("EC_579", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_580() As String
            Get
                Return ResourceManager.GetString("EC_580", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_581() As String
            Get
                Return ResourceManager.GetString("EC_581", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_582() As String
            Get
                Return ResourceManager.GetString("EC_582", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_583() As String
            Get
                Return ResourceManager.GetString("EC_583", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_584() As String
            Get
                Return ResourceManager.GetString("EC_584", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_585() As String
            Get
                Return ResourceManager.GetString("EC_585", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_586() As String
            Get
                Return ResourceManager.GetString("EC_586", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_587() As String
            Get
                Return ResourceManager.GetString("EC_587", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_588() As String
            Get
                Return ResourceManager.GetString("EC_588", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_589() As String
            Get
                Return ResourceManager.GetString("EC_589", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_590() As String
            Get
                Return ResourceManager.GetString("EC_590", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_591() As String
            Get
                Return ResourceManager.GetString("EC_591", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_592() As String
            Get
                Return ResourceManager.GetString("EC_592", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_593() As String
            Get
                Return ResourceManager.GetString("EC_593", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_594() As String
            Get
                Return ResourceManager.GetString("EC_594", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_595() As String
            Get
                Return ResourceManager.GetString("EC_595", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_596() As String
            Get
                Return ResourceManager.GetString("EC_596", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_597() As String
            Get
                Return ResourceManager.GetString("EC_597", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_598() As String
            Get
                Return ResourceManager.GetString("EC_598", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_599() As String
            Get
                Return ResourceManager.GetString("EC_599", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_600() As String
            Get
                Return ResourceManager.GetString("EC_600", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_601() As String
            Get
                Return ResourceManager.GetString("EC_601", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_602() As String
            Get
                Return ResourceManager.GetString("EC_602", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_603() As String
            Get
                Return ResourceManager.GetString("EC_603", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_604() As String
            Get
                Return ResourceManager.GetString("EC_604", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_605() As String
            Get
                Return ResourceManager.GetString("EC_605", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_606() As String
            Get
                Return ResourceManager.GetString("EC_606", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EC_607() As String
            Get
                Return ResourceManager.GetString("EC_607", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EG_1() As String
            Get
                Return ResourceManager.GetString("EG_1", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EG_10() As String
            Get
                Return ResourceManager.GetString("EG_10", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EG_11() As String
            Get
                Return ResourceManager.GetString("EG_11", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EG_2() As String
            Get
                Return ResourceManager.GetString("EG_2", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EG_3() As String
            Get
                Return ResourceManager.GetString("EG_3", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EG_4() As String
            Get
                Return ResourceManager.GetString("EG_4", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EG_5() As String
            Get
                Return ResourceManager.GetString("EG_5", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EG_6() As String
            Get
                Return ResourceManager.GetString("EG_6", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EG_6_1() As String
            Get
                Return ResourceManager.GetString("EG_6_1", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EG_8() As String
            Get
                Return ResourceManager.GetString("EG_8", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EG_9() As String
            Get
                Return ResourceManager.GetString("EG_9", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property ErroreInserimentoSoglia() As String
            Get
                Return ResourceManager.GetString("ErroreInserimentoSoglia", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property INPUTOutOfRange() As String
            Get
                Return ResourceManager.GetString("INPUTOutOfRange", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property LimitiNotchDoppio() As String
            Get
                Return ResourceManager.GetString("LimitiNotchDoppio", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property LimitiNotchSingolo1() As String
            Get
                Return ResourceManager.GetString("LimitiNotchSingolo1", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property LimitiNotchSingolo2() As String
            Get
                Return ResourceManager.GetString("LimitiNotchSingolo2", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property OperatoreTroppiSlave() As String
            Get
                Return ResourceManager.GetString("OperatoreTroppiSlave", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property OUTPUTOutOfRange() As String
            Get
                Return ResourceManager.GetString("OUTPUTOutOfRange", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property ProblemaConf() As String
            Get
                Return ResourceManager.GetString("ProblemaConf", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property REPORT_1() As String
            Get
                Return ResourceManager.GetString("REPORT_1", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property REPORT_2() As String
            Get
                Return ResourceManager.GetString("REPORT_2", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property REPORT_OK() As String
            Get
                Return ResourceManager.GetString("REPORT_OK", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RTC_1() As String
            Get
                Return ResourceManager.GetString("RTC_1", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RTC_2() As String
            Get
                Return ResourceManager.GetString("RTC_2", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property ScalaNonAssegnata() As String
            Get
                Return ResourceManager.GetString("ScalaNonAssegnata", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM1() As String
            Get
                Return ResourceManager.GetString("SIM1", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM10() As String
            Get
                Return ResourceManager.GetString("SIM10", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM11() As String
            Get
                Return ResourceManager.GetString("SIM11", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM12() As String
            Get
                Return ResourceManager.GetString("SIM12", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM13() As String
            Get
                Return ResourceManager.GetString("SIM13", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM14() As String
            Get
                Return ResourceManager.GetString("SIM14", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM15() As String
            Get
                Return ResourceManager.GetString("SIM15", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM16() As String
            Get
                Return ResourceManager.GetString("SIM16", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM17() As String
            Get
                Return ResourceManager.GetString("SIM17", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM18() As String
            Get
                Return ResourceManager.GetString("SIM18", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM19() As String
            Get
                Return ResourceManager.GetString("SIM19", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM2() As String
            Get
                Return ResourceManager.GetString("SIM2", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM20() As String
            Get
                Return ResourceManager.GetString("SIM20", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM21() As String
            Get
                Return ResourceManager.GetString("SIM21", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM22() As String
            Get
                Return ResourceManager.GetString("SIM22", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM23() As String
            Get
                Return ResourceManager.GetString("SIM23", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM24() As String
            Get
                Return ResourceManager.GetString("SIM24", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM25() As String
            Get
                Return ResourceManager.GetString("SIM25", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM26() As String
            Get
                Return ResourceManager.GetString("SIM26", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM27() As String
            Get
                Return ResourceManager.GetString("SIM27", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM28() As String
            Get
                Return ResourceManager.GetString("SIM28", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM29() As String
            Get
                Return ResourceManager.GetString("SIM29", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM3() As String
            Get
                Return ResourceManager.GetString("SIM3", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM30() As String
            Get
                Return ResourceManager.GetString("SIM30", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM31() As String
            Get
                Return ResourceManager.GetString("SIM31", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM32() As String
            Get
                Return ResourceManager.GetString("SIM32", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM33() As String
            Get
                Return ResourceManager.GetString("SIM33", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM34() As String
            Get
                Return ResourceManager.GetString("SIM34", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM35() As String
            Get
                Return ResourceManager.GetString("SIM35", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM36() As String
            Get
                Return ResourceManager.GetString("SIM36", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM37() As String
            Get
                Return ResourceManager.GetString("SIM37", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM38() As String
            Get
                Return ResourceManager.GetString("SIM38", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM4() As String
            Get
                Return ResourceManager.GetString("SIM4", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM5() As String
            Get
                Return ResourceManager.GetString("SIM5", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM6() As String
            Get
                Return ResourceManager.GetString("SIM6", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM7() As String
            Get
                Return ResourceManager.GetString("SIM7", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM8() As String
            Get
                Return ResourceManager.GetString("SIM8", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SIM9() As String
            Get
                Return ResourceManager.GetString("SIM9", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SLAVEOutOfRange() As String
            Get
                Return ResourceManager.GetString("SLAVEOutOfRange", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property StatusOutOfRange() As String
            Get
                Return ResourceManager.GetString("StatusOutOfRange", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property TogliereModuli() As String
            Get
                Return ResourceManager.GetString("TogliereModuli", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property TogliereModulo() As String
            Get
                Return ResourceManager.GetString("TogliereModulo", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property TroppiSlave() As String
            Get
                Return ResourceManager.GetString("TroppiSlave", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property WarningErrorOut() As String
            Get
                Return ResourceManager.GetString("WarningErrorOut", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
