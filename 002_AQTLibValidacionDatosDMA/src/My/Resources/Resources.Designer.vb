Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("AQTLibValidacionDatosDMA.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property AvisoArchApoRepetido() As String
            Get
                Return ResourceManager.GetString("AvisoArchApoRepetido", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property AvisoCambiaArchivo() As String
            Get
                Return ResourceManager.GetString("AvisoCambiaArchivo", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property cad1() As String
            Get
                Return ResourceManager.GetString("cad1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e0() As String
            Get
                Return ResourceManager.GetString("e0", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e1() As String
            Get
                Return ResourceManager.GetString("e1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e10() As String
            Get
                Return ResourceManager.GetString("e10", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e11() As String
            Get
                Return ResourceManager.GetString("e11", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e12() As String
            Get
                Return ResourceManager.GetString("e12", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e13() As String
            Get
                Return ResourceManager.GetString("e13", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e14() As String
            Get
                Return ResourceManager.GetString("e14", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e15() As String
            Get
                Return ResourceManager.GetString("e15", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e16() As String
            Get
                Return ResourceManager.GetString("e16", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e17() As String
            Get
                Return ResourceManager.GetString("e17", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e18() As String
            Get
                Return ResourceManager.GetString("e18", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e19() As String
            Get
                Return ResourceManager.GetString("e19", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e2() As String
            Get
                Return ResourceManager.GetString("e2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e20() As String
            Get
                Return ResourceManager.GetString("e20", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e21() As String
            Get
                Return ResourceManager.GetString("e21", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e22() As String
            Get
                Return ResourceManager.GetString("e22", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e23() As String
            Get
                Return ResourceManager.GetString("e23", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e24() As String
            Get
                Return ResourceManager.GetString("e24", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e25() As String
            Get
                Return ResourceManager.GetString("e25", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e26() As String
            Get
                Return ResourceManager.GetString("e26", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e27() As String
            Get
                Return ResourceManager.GetString("e27", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e28() As String
            Get
                Return ResourceManager.GetString("e28", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e29() As String
            Get
                Return ResourceManager.GetString("e29", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e3() As String
            Get
                Return ResourceManager.GetString("e3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e30() As String
            Get
                Return ResourceManager.GetString("e30", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e31() As String
            Get
                Return ResourceManager.GetString("e31", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e32() As String
            Get
                Return ResourceManager.GetString("e32", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e33() As String
            Get
                Return ResourceManager.GetString("e33", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e34() As String
            Get
                Return ResourceManager.GetString("e34", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e35() As String
            Get
                Return ResourceManager.GetString("e35", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e36() As String
            Get
                Return ResourceManager.GetString("e36", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e37() As String
            Get
                Return ResourceManager.GetString("e37", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e38() As String
            Get
                Return ResourceManager.GetString("e38", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e39() As String
            Get
                Return ResourceManager.GetString("e39", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e4() As String
            Get
                Return ResourceManager.GetString("e4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e40() As String
            Get
                Return ResourceManager.GetString("e40", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e41() As String
            Get
                Return ResourceManager.GetString("e41", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e42() As String
            Get
                Return ResourceManager.GetString("e42", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e43() As String
            Get
                Return ResourceManager.GetString("e43", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e44() As String
            Get
                Return ResourceManager.GetString("e44", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e45() As String
            Get
                Return ResourceManager.GetString("e45", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e46() As String
            Get
                Return ResourceManager.GetString("e46", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e47() As String
            Get
                Return ResourceManager.GetString("e47", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e48() As String
            Get
                Return ResourceManager.GetString("e48", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e49() As String
            Get
                Return ResourceManager.GetString("e49", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e5() As String
            Get
                Return ResourceManager.GetString("e5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e50() As String
            Get
                Return ResourceManager.GetString("e50", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e501() As String
            Get
                Return ResourceManager.GetString("e501", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e51() As String
            Get
                Return ResourceManager.GetString("e51", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e511() As String
            Get
                Return ResourceManager.GetString("e511", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e512() As String
            Get
                Return ResourceManager.GetString("e512", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e513() As String
            Get
                Return ResourceManager.GetString("e513", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e52() As String
            Get
                Return ResourceManager.GetString("e52", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e521() As String
            Get
                Return ResourceManager.GetString("e521", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e522() As String
            Get
                Return ResourceManager.GetString("e522", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e523() As String
            Get
                Return ResourceManager.GetString("e523", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e524() As String
            Get
                Return ResourceManager.GetString("e524", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e525() As String
            Get
                Return ResourceManager.GetString("e525", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e526() As String
            Get
                Return ResourceManager.GetString("e526", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e53() As String
            Get
                Return ResourceManager.GetString("e53", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e531() As String
            Get
                Return ResourceManager.GetString("e531", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e532() As String
            Get
                Return ResourceManager.GetString("e532", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e533() As String
            Get
                Return ResourceManager.GetString("e533", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e534() As String
            Get
                Return ResourceManager.GetString("e534", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e535() As String
            Get
                Return ResourceManager.GetString("e535", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e536() As String
            Get
                Return ResourceManager.GetString("e536", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e537() As String
            Get
                Return ResourceManager.GetString("e537", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e538() As String
            Get
                Return ResourceManager.GetString("e538", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e539() As String
            Get
                Return ResourceManager.GetString("e539", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e54() As String
            Get
                Return ResourceManager.GetString("e54", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e540() As String
            Get
                Return ResourceManager.GetString("e540", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e541() As String
            Get
                Return ResourceManager.GetString("e541", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e542() As String
            Get
                Return ResourceManager.GetString("e542", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e543() As String
            Get
                Return ResourceManager.GetString("e543", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e544() As String
            Get
                Return ResourceManager.GetString("e544", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e55() As String
            Get
                Return ResourceManager.GetString("e55", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e550() As String
            Get
                Return ResourceManager.GetString("e550", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e551() As String
            Get
                Return ResourceManager.GetString("e551", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e552() As String
            Get
                Return ResourceManager.GetString("e552", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e553() As String
            Get
                Return ResourceManager.GetString("e553", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e554() As String
            Get
                Return ResourceManager.GetString("e554", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e555() As String
            Get
                Return ResourceManager.GetString("e555", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e556() As String
            Get
                Return ResourceManager.GetString("e556", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e557() As String
            Get
                Return ResourceManager.GetString("e557", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e558() As String
            Get
                Return ResourceManager.GetString("e558", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e559() As String
            Get
                Return ResourceManager.GetString("e559", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e56() As String
            Get
                Return ResourceManager.GetString("e56", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e560() As String
            Get
                Return ResourceManager.GetString("e560", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e561() As String
            Get
                Return ResourceManager.GetString("e561", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e562() As String
            Get
                Return ResourceManager.GetString("e562", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e563() As String
            Get
                Return ResourceManager.GetString("e563", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e564() As String
            Get
                Return ResourceManager.GetString("e564", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e565() As String
            Get
                Return ResourceManager.GetString("e565", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e566() As String
            Get
                Return ResourceManager.GetString("e566", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e567() As String
            Get
                Return ResourceManager.GetString("e567", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e568() As String
            Get
                Return ResourceManager.GetString("e568", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e569() As String
            Get
                Return ResourceManager.GetString("e569", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e57() As String
            Get
                Return ResourceManager.GetString("e57", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e570() As String
            Get
                Return ResourceManager.GetString("e570", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e571() As String
            Get
                Return ResourceManager.GetString("e571", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e58() As String
            Get
                Return ResourceManager.GetString("e58", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e580() As String
            Get
                Return ResourceManager.GetString("e580", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e581() As String
            Get
                Return ResourceManager.GetString("e581", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e582() As String
            Get
                Return ResourceManager.GetString("e582", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e583() As String
            Get
                Return ResourceManager.GetString("e583", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e584() As String
            Get
                Return ResourceManager.GetString("e584", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e585() As String
            Get
                Return ResourceManager.GetString("e585", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e587() As String
            Get
                Return ResourceManager.GetString("e587", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e588() As String
            Get
                Return ResourceManager.GetString("e588", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e589() As String
            Get
                Return ResourceManager.GetString("e589", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e59() As String
            Get
                Return ResourceManager.GetString("e59", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e590() As String
            Get
                Return ResourceManager.GetString("e590", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e591() As String
            Get
                Return ResourceManager.GetString("e591", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e592() As String
            Get
                Return ResourceManager.GetString("e592", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e6() As String
            Get
                Return ResourceManager.GetString("e6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e60() As String
            Get
                Return ResourceManager.GetString("e60", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e601() As String
            Get
                Return ResourceManager.GetString("e601", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e602() As String
            Get
                Return ResourceManager.GetString("e602", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e603() As String
            Get
                Return ResourceManager.GetString("e603", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e604() As String
            Get
                Return ResourceManager.GetString("e604", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e605() As String
            Get
                Return ResourceManager.GetString("e605", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e606() As String
            Get
                Return ResourceManager.GetString("e606", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e607() As String
            Get
                Return ResourceManager.GetString("e607", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e608() As String
            Get
                Return ResourceManager.GetString("e608", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e61() As String
            Get
                Return ResourceManager.GetString("e61", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e62() As String
            Get
                Return ResourceManager.GetString("e62", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e63() As String
            Get
                Return ResourceManager.GetString("e63", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e64acuifNinguno() As String
            Get
                Return ResourceManager.GetString("e64acuifNinguno", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e65accelemFiltNinguna() As String
            Get
                Return ResourceManager.GetString("e65accelemFiltNinguna", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e7() As String
            Get
                Return ResourceManager.GetString("e7", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e75() As String
            Get
                Return ResourceManager.GetString("e75", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e78() As String
            Get
                Return ResourceManager.GetString("e78", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e8() As String
            Get
                Return ResourceManager.GetString("e8", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property e9() As String
            Get
                Return ResourceManager.GetString("e9", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrCambiaArchivo() As String
            Get
                Return ResourceManager.GetString("ErrCambiaArchivo", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrNoAbreFichBD() As String
            Get
                Return ResourceManager.GetString("ErrNoAbreFichBD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrNoEncuentraTabla() As String
            Get
                Return ResourceManager.GetString("ErrNoEncuentraTabla", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrOPnivelesDemanda() As String
            Get
                Return ResourceManager.GetString("ErrOPnivelesDemanda", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ErrOPnivelesQmin() As String
            Get
                Return ResourceManager.GetString("ErrOPnivelesQmin", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
