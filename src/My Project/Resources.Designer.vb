Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("GARRITIX.AUTOMACAO.CRI.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property BarMid() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BarMid", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BarRight() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BarRight", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BarSelRg() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BarSelRg", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property eip_save() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("eip_save", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property en_centrifugal_pumps_by_pass() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("en_centrifugal_pumps_by_pass", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property en_centrifugal_pumps_valve() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("en_centrifugal_pumps_valve", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property en_fan_centrifugal_fan_input_damper() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("en_fan_centrifugal_fan_input_damper", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property en_fan_centrifugal_fan_output_damper() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("en_fan_centrifugal_fan_output_damper", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property es_bombas_centrifugas_by_pass() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("es_bombas_centrifugas_by_pass", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property es_bombas_centrifugas_valvula() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("es_bombas_centrifugas_valvula", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property es_ventilador_extractor_de_aire_damper_en_la_entrada() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("es_ventilador_extractor_de_aire_damper_en_la_entrada", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property es_ventilador_extractor_de_aire_damper_en_la_salida() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("es_ventilador_extractor_de_aire_damper_en_la_salida", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property folderopen() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("folderopen", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GARRITIX() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GARRITIX", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property grid() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("grid", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Grid_de_Impressão() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Grid_de_Impressão", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo_english() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logo_english", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo_portuguese() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logo_portuguese", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo_spanish() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logo_spanish", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MenuLeftBotton() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MenuLeftBotton", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MenuLeftTopo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MenuLeftTopo", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MenuRightBotton() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MenuRightBotton", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MenuRightTopo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MenuRightTopo", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MenuSeparador() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MenuSeparador", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PathLeft() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PathLeft", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PathMiddle() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PathMiddle", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PathRight() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PathRight", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pt_bomba_centrifuga_by_pass() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pt_bomba_centrifuga_by_pass", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pt_bomba_centrifuga_valvula() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pt_bomba_centrifuga_valvula", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pt_ventilador_exaustor_damper_na_entrada() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pt_ventilador_exaustor_damper_na_entrada", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pt_ventilador_exaustor_damper_na_saida() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pt_ventilador_exaustor_damper_na_saida", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Resultados() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Resultados", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property navcancl() As String
            Get
                Return ResourceManager.GetString("navcancl", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
