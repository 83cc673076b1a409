Partial Public Class Data

#Region "Tipos de elemento"
    ''' <summary>
    ''' Element type codes of TAuxEscElem.CodTipoElem. The aquifer kinds carry two names each: the
    ''' te… name of the scheme and the name of the model routine that builds their data.
    ''' </summary>
    Public Enum TipoElemento As Integer
        teNudo = 10
        teEmbalse = 12
        teAportacionesIntermedias = 20
        teDemandaConsuntiva = 30
        teTomaDemanda = 40
        teConduccion1 = 50
        teConduccion2 = 51
        teConduccion3 = 52
        teConduccion4 = 53
        teConduccion5 = 54
        teBombeoAdicional = 60
        teRecargaArtificial = 70
        teCentralHidroeléctrica = 80
        teRetorno = 90
        teAcuiferoDeposito = 110
        teAcuiferoManantial = 111
        teAcuiferoUnicelular = 112
        teAcuiferoPluricelular = 113
        teAcuifero3niveles = 114
        teAcuiferoRectangularHomogeneo1Rio = 115
        teAcuiferoRectangular2Rios = 116
        teAcuiferoAutovalores = 117
        Acuifero = 110
        AcuiferoDetritico = 111
        AcuiferoExplotacion = 112
        AcuiferoLluvia = 113
        Acuifero4 = 114
        RioRecarga = 115
        Acuifero2l = 116
    End Enum
#End Region

#Region "Propiedades"
    Public Property SinCambios() As Boolean
        Get
            Return mSinCambios
        End Get
        Set(ByVal value As Boolean)
            mSinCambios = value
        End Set
    End Property

    Public Property praBaseDatos() As String
        Get
            Return m_praBaseDatos
        End Get
        Set(ByVal value As String)
            m_praBaseDatos = value
        End Set
    End Property

    ''' <summary>
    ''' Folder of the project database, ending with a separator, so that praPathBaseDatos &amp;
    ''' praPathEscenario &amp; file name gives the path of a scenario file.
    ''' </summary>
    Public ReadOnly Property praPathBaseDatos() As String
        Get
            Return System.IO.Path.GetDirectoryName(m_praBaseDatos) & "\"
        End Get
    End Property

    ''' <summary>
    ''' The first scenario is stored as "escenario001" and copies as "escenarioN\"; both are kept
    ''' ending with a separator.
    ''' </summary>
    Public Property praPathEscenario() As String
        Get
            Return m_praPathEscenario
        End Get
        Set(ByVal value As String)
            If Not value.EndsWith("\") AndAlso Not value.EndsWith("/") Then value = value & "\"
            m_praPathEscenario = value
        End Set
    End Property

    ''' <summary>
    ''' Takes the topology file name of the scenario (Escenario.ArchTopo) and keeps it as a path in
    ''' the scenario folder, so praPathEscenario must be set first.
    ''' </summary>
    Public Property praTopologia() As String
        Get
            Return m_praTopologia
        End Get
        Set(ByVal value As String)
            m_praTopologia = praPathBaseDatos & praPathEscenario & value
        End Set
    End Property

    Public Property praArchResul() As String
        Get
            Return m_praArchResul
        End Get
        Set(ByVal value As String)
            m_praArchResul = value
        End Set
    End Property

    Public Property praArchAport() As String
        Get
            Return m_praArchAport
        End Get
        Set(ByVal value As String)
            m_praArchAport = value
        End Set
    End Property

    Public Property praArchGescal() As String
        Get
            Return m_praArchGescal
        End Get
        Set(ByVal value As String)
            m_praArchGescal = value
        End Set
    End Property

    Public Property praArchAportGescal() As String
        Get
            Return m_praArchAportGescal
        End Get
        Set(ByVal value As String)
            m_praArchAportGescal = value
        End Set
    End Property

    Public Property praModelarOptiGes() As Boolean
        Get
            Return m_praModelarOptiGes
        End Get
        Set(ByVal value As Boolean)
            m_praModelarOptiGes = value
        End Set
    End Property

    Public ReadOnly Property praCodEscenario() As Integer
        Get
            Return m_praCodEscenario
        End Get
    End Property

    Public ReadOnly Property praNombreModelo() As String
        Get
            Return m_praNombreModelo
        End Get
    End Property

    Public ReadOnly Property praNumEscenarios() As Integer
        Get
            Return m_praNumEscenarios
        End Get
    End Property

    ''' <summary>
    ''' Escenario.TipoModelo, the code of Main.eTipoModelo.
    ''' </summary>
    Public ReadOnly Property praTipoModelo() As Integer
        Get
            Return m_praTipoModelo
        End Get
    End Property

    Public ReadOnly Property DatosAportacionesSimGes() As Integer
        Get
            Return mDatosAportacionesSimGes
        End Get
    End Property

    Public ReadOnly Property DatosAportacionesGesCal() As Integer
        Get
            Return mDatosAportacionesGesCal
        End Get
    End Property
#End Region

End Class
