Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  Classe di risorse fortemente tipizzata per la ricerca di stringhe localizzate e così via.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Class DescriptionLabels
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Mosaic.Designer.Resources.DescriptionLabels", GetType(DescriptionLabels).Assembly)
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
        
        Public Shared ReadOnly Property BUSDescription() As String
            Get
                Return ResourceManager.GetString("BUSDescription", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property BUSdiCampo() As String
            Get
                Return ResourceManager.GetString("BUSdiCampo", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property CommandToolTipSblocco() As String
            Get
                Return ResourceManager.GetString("CommandToolTipSblocco", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property EULA() As String
            Get
                Return ResourceManager.GetString("EULA", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MA2CDescription() As String
            Get
                Return ResourceManager.GetString("MA2CDescription", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MA4CDescription() As String
            Get
                Return ResourceManager.GetString("MA4CDescription", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MasterDescription() As String
            Get
                Return ResourceManager.GetString("MasterDescription", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MasterM0Description() As String
            Get
                Return ResourceManager.GetString("MasterM0Description", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MasterSDescription() As String
            Get
                Return ResourceManager.GetString("MasterSDescription", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MCMDisabled() As String
            Get
                Return ResourceManager.GetString("MCMDisabled", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MCMLeggi() As String
            Get
                Return ResourceManager.GetString("MCMLeggi", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MCMNO() As String
            Get
                Return ResourceManager.GetString("MCMNO", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MCMNoLeggi() As String
            Get
                Return ResourceManager.GetString("MCMNoLeggi", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MCMSI() As String
            Get
                Return ResourceManager.GetString("MCMSI", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MI12Description() As String
            Get
                Return ResourceManager.GetString("MI12Description", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MI16Description() As String
            Get
                Return ResourceManager.GetString("MI16Description", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MI8Description() As String
            Get
                Return ResourceManager.GetString("MI8Description", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MI8O2Description() As String
            Get
                Return ResourceManager.GetString("MI8O2Description", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MI8O4Description() As String
            Get
                Return ResourceManager.GetString("MI8O4Description", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MO2Description() As String
            Get
                Return ResourceManager.GetString("MO2Description", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MO4Description() As String
            Get
                Return ResourceManager.GetString("MO4Description", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MO4SDescription() As String
            Get
                Return ResourceManager.GetString("MO4SDescription", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MO4SS8Description() As String
            Get
                Return ResourceManager.GetString("MO4SS8Description", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MOR4Description() As String
            Get
                Return ResourceManager.GetString("MOR4Description", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MOR4S8Description() As String
            Get
                Return ResourceManager.GetString("MOR4S8Description", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MOS16Description() As String
            Get
                Return ResourceManager.GetString("MOS16Description", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MOS8Description() As String
            Get
                Return ResourceManager.GetString("MOS8Description", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MV0Description() As String
            Get
                Return ResourceManager.GetString("MV0Description", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MV1Description() As String
            Get
                Return ResourceManager.GetString("MV1Description", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property MV2Description() As String
            Get
                Return ResourceManager.GetString("MV2Description", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property PLCgiaConnesso() As String
            Get
                Return ResourceManager.GetString("PLCgiaConnesso", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property PLCnoConf() As String
            Get
                Return ResourceManager.GetString("PLCnoConf", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property PLCNonCompatibile() As String
            Get
                Return ResourceManager.GetString("PLCNonCompatibile", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property PLCnonComunica() As String
            Get
                Return ResourceManager.GetString("PLCnonComunica", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property PLCnonConnesso() As String
            Get
                Return ResourceManager.GetString("PLCnonConnesso", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property PLCnonRilevato() As String
            Get
                Return ResourceManager.GetString("PLCnonRilevato", resourceCulture)
            End Get
        End Property
        
        Public Shared ReadOnly Property SchemiNO() As String
            Get
                Return ResourceManager.GetString("SchemiNO", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
