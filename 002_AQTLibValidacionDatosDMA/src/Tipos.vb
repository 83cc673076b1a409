''' <summary>
''' Values 0 to 3 rise with severity; ErrorInterno is -1, outside that range.
''' </summary>
Public Enum TipoResultadoRevision
    SinErrores = 0
    Avisos = 1
    FaltaDatos = 2
    ErroresFatales = 3
    ErrorInterno = -1
    ' Names the main program uses for the same values.
    Ninguno = SinErrores
    Warning = Avisos
    Informacion = FaltaDatos
    ErrorFatal = ErroresFatales
    MensajeInformativo = ErrorInterno
End Enum

Public Enum eModelos
    SimGes = 1
    OPTIGES = 2
    SIMRISK = 3
    OPTIRISK = 4
    MULTIRISK = 5
    Gescal = 6
End Enum
