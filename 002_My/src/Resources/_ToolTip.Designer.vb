Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  Classe di risorse fortemente tipizzata per la ricerca di stringhe localizzate e così via.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Class _ToolTip
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Mosaic.Designer.Resources._ToolTip", GetType(_ToolTip).Assembly)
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
        
        Public Shared ReadOnly Property Adder() As String
            Get
                Return ResourceManager.GetString("Adder", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property AnalogComparator() As String
            Get
                Return ResourceManager.GetString("AnalogComparator", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property AnalogCurrentInput() As String
            Get
                Return ResourceManager.GetString("AnalogCurrentInput", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property AnalogRatioInput() As String
            Get
                Return ResourceManager.GetString("AnalogRatioInput", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property AND_() As String
            Get
                Return ResourceManager.GetString("AND_", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property AZIONEMANTENUTA() As String
            Get
                Return ResourceManager.GetString("AZIONEMANTENUTA", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property CLOCKING() As String
            Get
                Return ResourceManager.GetString("CLOCKING", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property ComparatorCounter() As String
            Get
                Return ResourceManager.GetString("ComparatorCounter", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property ComparatoreAnalogUguali() As String
            Get
                Return ResourceManager.GetString("ComparatoreAnalogUguali", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property COUNTER() As String
            Get
                Return ResourceManager.GetString("COUNTER", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DELAY() As String
            Get
                Return ResourceManager.GetString("DELAY", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DFLIPFLOP() As String
            Get
                Return ResourceManager.GetString("DFLIPFLOP", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property DigitalComparator() As String
            Get
                Return ResourceManager.GetString("DigitalComparator", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property E_GATE() As String
            Get
                Return ResourceManager.GetString("E_GATE", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property E_STOP() As String
            Get
                Return ResourceManager.GetString("E_STOP", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property ENABLE() As String
            Get
                Return ResourceManager.GetString("ENABLE", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property ESPE() As String
            Get
                Return ResourceManager.GetString("ESPE", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property FEEDBACK() As String
            Get
                Return ResourceManager.GetString("FEEDBACK", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property FIELDBUS() As String
            Get
                Return ResourceManager.GetString("FIELDBUS", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property FLIPFLOP() As String
            Get
                Return ResourceManager.GetString("FLIPFLOP", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property FOOTSWITCH() As String
            Get
                Return ResourceManager.GetString("FOOTSWITCH", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property IngressoRestart() As String
            Get
                Return ResourceManager.GetString("IngressoRestart", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property InterpaginaIn() As String
            Get
                Return ResourceManager.GetString("InterpaginaIn", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property InterpaginaOut() As String
            Get
                Return ResourceManager.GetString("InterpaginaOut", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property LINEARITARDO() As String
            Get
                Return ResourceManager.GetString("LINEARITARDO", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property LL0() As String
            Get
                Return ResourceManager.GetString("LL0", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property LL1() As String
            Get
                Return ResourceManager.GetString("LL1", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property LongDelayComparator() As String
            Get
                Return ResourceManager.GetString("LongDelayComparator", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MACRO_RESTART() As String
            Get
                Return ResourceManager.GetString("MACRO_RESTART", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MACROLOGICA() As String
            Get
                Return ResourceManager.GetString("MACROLOGICA", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MarkerIn() As String
            Get
                Return ResourceManager.GetString("MarkerIn", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MarkerOut() As String
            Get
                Return ResourceManager.GetString("MarkerOut", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MODSEL() As String
            Get
                Return ResourceManager.GetString("MODSEL", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MONOSTABLE() As String
            Get
                Return ResourceManager.GetString("MONOSTABLE", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MONOSTABLE_P() As String
            Get
                Return ResourceManager.GetString("MONOSTABLE_P", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MULTIPLEXER() As String
            Get
                Return ResourceManager.GetString("MULTIPLEXER", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MUTING_CON() As String
            Get
                Return ResourceManager.GetString("MUTING_CON", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MUTING_L() As String
            Get
                Return ResourceManager.GetString("MUTING_L", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MUTING_OVERRIDE() As String
            Get
                Return ResourceManager.GetString("MUTING_OVERRIDE", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MUTING_SEQ() As String
            Get
                Return ResourceManager.GetString("MUTING_SEQ", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MUTING_T() As String
            Get
                Return ResourceManager.GetString("MUTING_T", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property NAND_() As String
            Get
                Return ResourceManager.GetString("NAND_", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Network() As String
            Get
                Return ResourceManager.GetString("Network", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property NETWORK_IN() As String
            Get
                Return ResourceManager.GetString("NETWORK_IN", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property NOR_() As String
            Get
                Return ResourceManager.GetString("NOR_", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property NOT_() As String
            Get
                Return ResourceManager.GetString("NOT_", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property OR_() As String
            Get
                Return ResourceManager.GetString("OR_", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property OSSD() As String
            Get
                Return ResourceManager.GetString("OSSD", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Ossd_Edm() As String
            Get
                Return ResourceManager.GetString("Ossd_Edm", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property OSSDConfigurabile() As String
            Get
                Return ResourceManager.GetString("OSSDConfigurabile", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property PASSING_MAKE_CONTACT() As String
            Get
                Return ResourceManager.GetString("PASSING_MAKE_CONTACT", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property PasswordMostra() As String
            Get
                Return ResourceManager.GetString("PasswordMostra", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property PasswordNascondi() As String
            Get
                Return ResourceManager.GetString("PasswordNascondi", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property PHOTOCELL() As String
            Get
                Return ResourceManager.GetString("PHOTOCELL", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property PreReset() As String
            Get
                Return ResourceManager.GetString("PreReset", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property PROBE() As String
            Get
                Return ResourceManager.GetString("PROBE", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property RELAY() As String
            Get
                Return ResourceManager.GetString("RELAY", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property ResetM1() As String
            Get
                Return ResourceManager.GetString("ResetM1", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SENSOR() As String
            Get
                Return ResourceManager.GetString("SENSOR", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SENSOREGENERICO() As String
            Get
                Return ResourceManager.GetString("SENSOREGENERICO", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SerialOutput() As String
            Get
                Return ResourceManager.GetString("SerialOutput", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SERRATURA() As String
            Get
                Return ResourceManager.GetString("SERRATURA", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SMAT() As String
            Get
                Return ResourceManager.GetString("SMAT", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SSD() As String
            Get
                Return ResourceManager.GetString("SSD", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property STATUS() As String
            Get
                Return ResourceManager.GetString("STATUS", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SWITCH() As String
            Get
                Return ResourceManager.GetString("SWITCH", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property Terminatore() As String
            Get
                Return ResourceManager.GetString("Terminatore", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property TESTO() As String
            Get
                Return ResourceManager.GetString("TESTO", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property TFLIPFLOP() As String
            Get
                Return ResourceManager.GetString("TFLIPFLOP", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property TITOLO() As String
            Get
                Return ResourceManager.GetString("TITOLO", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property TWO_HAND() As String
            Get
                Return ResourceManager.GetString("TWO_HAND", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property USER_RESTART_MANUAL() As String
            Get
                Return ResourceManager.GetString("USER_RESTART_MANUAL", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property USER_RESTART_MONITORED() As String
            Get
                Return ResourceManager.GetString("USER_RESTART_MONITORED", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property V2_SpeedControl_H() As String
            Get
                Return ResourceManager.GetString("V2_SpeedControl_H", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property V2_SpeedControl_LH() As String
            Get
                Return ResourceManager.GetString("V2_SpeedControl_LH", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property V2_StandStill() As String
            Get
                Return ResourceManager.GetString("V2_StandStill", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property V2_StandStillAndSpeedControl() As String
            Get
                Return ResourceManager.GetString("V2_StandStillAndSpeedControl", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property XNOR_() As String
            Get
                Return ResourceManager.GetString("XNOR_", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property XOR_() As String
            Get
                Return ResourceManager.GetString("XOR_", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
