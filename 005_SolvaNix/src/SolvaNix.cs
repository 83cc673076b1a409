/*
 * Declares managed wrappers for a set of COM coclasses so that managed code can create and drive
 * them as ordinary objects. Each class's Guid attribute is its CLSID, and constructing a class
 * with new asks COM to create the registered component. No method has a managed body: the runtime
 * forwards each call to the COM object's interfaces and converts arguments as their MarshalAs
 * attributes describe. Collection classes turn a COM enumerator into IEnumerator for foreach, item
 * classes expose properties as get_/set_ methods that share a dispatch id, and EsquemaClass adds
 * events that the component raises through its source interface.
 */
namespace SolvaNix
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Collections;

    /// <summary>
    /// ClassInterfaceType.None generates no class interface of its own, so callers reach these
    /// members through _Panels, Panels or IEnumerable.
    /// </summary>
    [ComImport, Guid("1EB7EB8A-70B1-4E97-B9B8-86963F73E1DB"), ClassInterface(ClassInterfaceType.None)]
    public class PanelsClass : _Panels, Panels, IEnumerable
    {
        // Methods
        [DispId(0x60030001), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Panel Add([MarshalAs(UnmanagedType.BStr), In, Out] ref string Key, [MarshalAs(UnmanagedType.IDispatch), In, Out] ref object Control, [MarshalAs(UnmanagedType.BStr), Optional, In, Out] ref string sKey);
        /// <summary>
        /// The argument travels as a VARIANT, so any value type the component accepts can be
        /// passed. Because it is by reference, the caller must supply a variable, and any value the
        /// component writes back lands in that variable.
        /// </summary>
        [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Remove([MarshalAs(UnmanagedType.Struct), In, Out] ref object vntIndexKey);
        /// <summary>
        /// DispId -4 is the standard COM id for a collection's enumerator member. The custom
        /// marshaler wraps the IEnumVARIANT that comes back as an IEnumerator, which is what lets a
        /// foreach loop walk the collection.
        /// </summary>
        [TypeLibFunc(0x40), DispId(-4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();
    }

    /// <summary>
    /// Only one member of the Panel interfaces is declared on this coclass. It takes its VARIANT by
    /// value with [In] alone, so nothing is copied back to the caller.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("FA86635B-C679-49FE-AC1D-40B6647C2D4B")]
    public class PanelClass : _Panel, Panel
    {
        #region _Panel Members
        // Properties
        [DispId(0x68030001), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void let_Texto([MarshalAs(UnmanagedType.Struct), In] object p0);
        #endregion
    }

    /// <summary>
    /// Marks the component's Punto coclass for creation through COM and for calls through _Punto or
    /// Punto.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("EDDFDE45-B0B6-4B34-A547-1B5644EE59F2")]
    public class PuntoClass : _Punto, Punto
    {
        /// <summary>
        /// SoloCoordenadas is marked Optional with a default of false, so a caller that omits it
        /// gets false. Since it is by reference, a caller who does pass it must pass a variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030003)]
        public virtual extern void CopiaPropiedades([MarshalAs(UnmanagedType.Interface), In, Out] ref Punto Origen, [Optional, DefaultParameterValue(false), In, Out] ref bool SoloCoordenadas);
    }

    /// <summary>
    /// FCanCreate flags this coclass in the type library as one that clients may instantiate
    /// directly.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("8245AC90-F1E0-429B-9C80-97558979A923"), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class ElementosClass : _Elementos, Elementos, IEnumerable
    {
        // Methods
        [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AddObjetoElemento([MarshalAs(UnmanagedType.Struct), In, Out] ref object aElemento, [Optional, MarshalAs(UnmanagedType.Struct), In, Out] ref object ClaveColeccion);
        /// <summary>
        /// Every one of the seventeen parameters is by reference, so literals cannot be passed and
        /// each argument needs a local variable. The last four are optional VARIANTs that the
        /// caller can omit with Type.Missing. The two Puntos arguments cross as interface pointers,
        /// and the new item returns as an Elemento interface.
        /// </summary>
        [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Elemento Add([In, Out] ref TipoElemento aTipo, [MarshalAs(UnmanagedType.BStr), In, Out] ref string aNombre, [In, Out] ref int agfCodSig, [In, Out] ref short aKeyPant, [In, Out] ref float aXPos, [In, Out] ref float aYPos, [In, Out] ref int aElemIni, [In, Out] ref int aElemFin, [MarshalAs(UnmanagedType.Interface), In, Out] ref Puntos aTrazado, [MarshalAs(UnmanagedType.Interface), In, Out] ref Puntos aTrazado2, [MarshalAs(UnmanagedType.BStr), In, Out] ref string Identificador, [In, Out] ref float aEtPosX, [In, Out] ref float aEtPosY, [Optional, MarshalAs(UnmanagedType.Struct), In, Out] ref object aTamanyo, [Optional, MarshalAs(UnmanagedType.Struct), In, Out] ref object aEtTamanyo, [Optional, MarshalAs(UnmanagedType.Struct), In, Out] ref object aColorIcono, [Optional, MarshalAs(UnmanagedType.Struct), In, Out] ref object aColorLinea);
        /// <summary>
        /// SpecialName together with the get_ prefix makes this the read accessor of a
        /// parameterized property. It is called as a method, with the code passed by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), SpecialName, DispId(0x68030001)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Elemento get_ItemCodSIG([In, Out] ref int codigo);
        /// <summary>
        /// When Corrige is omitted it defaults to false. The short result passes back whatever the
        /// component returns, unchanged.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030004)]
        public virtual extern short VerificaIntegridad([Optional, DefaultParameterValue(false), In, Out] ref bool Corrige);
        /// <summary>
        /// Uses the same VARIANT by-reference pattern as Remove on PanelsClass.
        /// </summary>
        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Remove([MarshalAs(UnmanagedType.Struct), In, Out] ref object vntIndexKey);
        /// <summary>
        /// Passes the code by reference and returns the component's int result directly.
        /// </summary>
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int RemoveCodSIG([In, Out] ref int codigo);
        /// <summary>
        /// Uses the same DISPID -4 enumerator bridge as PanelsClass, so ElementosClass also works
        /// in foreach.
        /// </summary>
        [DispId(-4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(0x40)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();
    }

    /// <summary>
    /// Like ElementosClass, this coclass is flagged creatable, so an Elemento can be built directly
    /// as well as obtained from Add or get_ItemCodSIG.
    /// </summary>
    [ComImport, Guid("AAD8C424-4237-4002-894D-3DD24B9B8061"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate)]
    public class ElementoClass : _Elemento, Elemento
    {
        /// <summary>
        /// Unlike PuntoClass.CopiaPropiedades, the source here travels as an untyped VARIANT rather
        /// than as a typed interface.
        /// </summary>
        [DispId(0x60030017), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void CopiaPropiedades([MarshalAs(UnmanagedType.Struct), In, Out] ref object Origen);
        /// <summary>
        /// A set_ and get_ pair with the same DispId forms one COM property. The setter takes its
        /// value by reference, so it needs a variable rather than a literal.
        /// </summary>
        [DispId(0x68030016), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_ConecSec1([In, Out] ref int p0);
        [DispId(0x68030016), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_ConecSec1();
        /// <summary>
        /// ConecSec2 has its own dispatch id, 0x68030015, one below ConecSec1, and follows the same
        /// by-reference setter pattern.
        /// </summary>
        [DispId(0x68030015), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_ConecSec2([In, Out] ref int p0);
        [DispId(0x68030015), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_ConecSec2();
        /// <summary>
        /// A bool property whose setter takes the value by reference, like the int properties above
        /// it.
        /// </summary>
        [DispId(0x68030014), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_EtiquetaTamanyoRelativo([In, Out] ref bool p0);
        [DispId(0x68030014), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_EtiquetaTamanyoRelativo();
        /// <summary>
        /// The float properties EtiquetaGiro and Valor, below, use the same get_ and set_ accessor
        /// pairing.
        /// </summary>
        [DispId(0x68030013), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_EtiquetaGiro([In, Out] ref float p0);
        [DispId(0x68030013), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern float get_EtiquetaGiro();
        [DispId(0x68030012), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_Valor([In, Out] ref float p0);
        [DispId(0x68030012), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern float get_Valor();
        /// <summary>
        /// Another bool accessor pair, matching EtiquetaTamanyoRelativo in shape.
        /// </summary>
        [DispId(0x68030011), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_EtiquetaMovida([In, Out] ref bool p0);
        [DispId(0x68030011), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_EtiquetaMovida();
        /// <summary>
        /// Trazado crosses as a Puntos interface pointer in both directions, so the getter returns
        /// the component's object rather than a managed copy.
        /// </summary>
        [DispId(0x68030009), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_Trazado([MarshalAs(UnmanagedType.Interface), In, Out] ref Puntos p0);
        [DispId(0x68030009), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Puntos get_Trazado();
        /// <summary>
        /// Trazado2 mirrors Trazado under its own dispatch id, 0x68030008.
        /// </summary>
        [DispId(0x68030008), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_Trazado2([MarshalAs(UnmanagedType.Interface), In, Out] ref Puntos p0);
        [DispId(0x68030008), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Puntos get_Trazado2();
    }

    /// <summary>
    /// FControl flags the coclass as a control. ComSourceInterfaces names its event interface in a
    /// list ended by two nulls, and implementing __Esquema_Event is what exposes those COM events
    /// as the .NET events at the end of the class.
    /// </summary>
    [ComImport, ClassInterface(ClassInterfaceType.None), Guid("AF6CB58B-2B37-4E06-86D4-8F8AE7765C7A"), ComSourceInterfaces("SolvaNix.__Esquema\0\0"), TypeLibType(TypeLibTypeFlags.FControl)]
    public class EsquemaClass : _Esquema, Esquema, __Esquema_Event
    {
        /// <summary>
        /// The code is passed by value with [In] only, so a literal is accepted here, unlike the
        /// by-reference methods elsewhere.
        /// </summary>
        [DispId(0x60030018), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int Seleccionar([In] int agfCodSig);
        [DispId(0x60030019), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int SeleccionarCentrarElemento([In] int agfCodSig);
        /// <summary>
        /// Takes no arguments and returns the component's short result without change.
        /// </summary>
        [DispId(0x6003001a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern short BorrarElemento();
        [DispId(0x6003001b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AnulaAgregarElementos();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003001c)]
        public virtual extern void ResizeGrafo();
        /// <summary>
        /// All four VARIANTs are optional and by reference. To omit one, pass a variable that holds
        /// Type.Missing.
        /// </summary>
        [DispId(0x6003001d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AjustarAVentana([MarshalAs(UnmanagedType.Struct), Optional, In, Out] ref object fLeft, [MarshalAs(UnmanagedType.Struct), Optional, In, Out] ref object fTop, [MarshalAs(UnmanagedType.Struct), Optional, In, Out] ref object fWidth, [MarshalAs(UnmanagedType.Struct), Optional, In, Out] ref object fHeight);
        /// <summary>
        /// Like the Elemento properties, the ScaleHeight getter and setter share one dispatch id,
        /// and the setter takes its float by reference.
        /// </summary>
        [DispId(0x6803000a), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_ScaleHeight([In, Out] ref float p0);
        [DispId(0x6803000a), SpecialName, MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern float get_ScaleHeight();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003008a)]
        public virtual extern void Refresh();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003008b)]
        public virtual extern void Cls();
        /// <summary>
        /// The four coordinates follow the same pattern as AjustarAVentana: optional, by-reference
        /// VARIANTs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003008c)]
        public virtual extern void Scale_([MarshalAs(UnmanagedType.Struct), Optional, In, Out] ref object x1, [MarshalAs(UnmanagedType.Struct), Optional, In, Out] ref object y1, [MarshalAs(UnmanagedType.Struct), Optional, In, Out] ref object x2, [MarshalAs(UnmanagedType.Struct), Optional, In, Out] ref object y2);
        /// <summary>
        /// FromScale and ToScale are by-value [In] VARIANTs, so they accept constants or
        /// Type.Missing and are never written back. ScaleY takes the same pair.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003008d)]
        public virtual extern float ScaleX([In] float Width, [MarshalAs(UnmanagedType.Struct), Optional, In] object FromScale, [MarshalAs(UnmanagedType.Struct), Optional, In] object ToScale);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003008e)]
        public virtual extern float ScaleY([In] float Height, [MarshalAs(UnmanagedType.Struct), Optional, In] object FromScale, [MarshalAs(UnmanagedType.Struct), Optional, In] object ToScale);
        /// <summary>
        /// The file name crosses as a BSTR by reference, as it also does for ArchivoGuardar.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030097)]
        public virtual extern void ArchivoAbrir([MarshalAs(UnmanagedType.BStr), In, Out] ref string archNombre);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030098)]
        public virtual extern void ArchivoGuardar([MarshalAs(UnmanagedType.BStr), In, Out] ref string archNombre);
        /// <summary>
        /// Arrays passed to COM methods marshal as SAFEARRAYs by default. Because both are by
        /// reference, the component may hand back replacement arrays.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300a1)]
        public virtual extern bool ModificaVarios_NumUser([In, Out] ref int[] aiCodSig, [In, Out] ref int[] aiNums);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300a2)]
        public virtual extern bool ModificaVarios_Nombres([In, Out] ref int[] aiCodGIS, [In, Out] ref string[] asNoms);
        /// <summary>
        /// The string result returns as a BSTR. aBorraAnteriores is optional, and when it is
        /// omitted it defaults to true, unlike the false defaults elsewhere.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x600300a3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string ModificaVarios_ConecSec([In, Out] ref int[] aivOrigen, [In, Out] ref int[] aivDestino, [Optional, DefaultParameterValue(true), In, Out] ref bool aBorraAnteriores);
        /// <summary>
        /// For an extern event the runtime supplies add and remove. Adding a handler subscribes to
        /// the component's source interface, and the handler then runs when the component raises
        /// the matching event.
        /// </summary>
        public virtual extern event __Esquema_ClickEventHandler Click;
        public virtual extern event __Esquema_DblClickEventHandler DblClick;
        public virtual extern event __Esquema_KeyDownEventHandler KeyDown;
        public virtual extern event __Esquema_KeyPressEventHandler KeyPress;
        public virtual extern event __Esquema_MouseDownEventHandler MouseDown;
        public virtual extern event __Esquema_MouseMoveEventHandler MouseMove;
        public virtual extern event __Esquema_MouseUpEventHandler MouseUp;
        public virtual extern event __Esquema_KeyUpEventHandler KeyUp;
        /// <summary>
        /// This event and the ones after it follow the same subscription path as the input events
        /// above.
        /// </summary>
        public virtual extern event __Esquema_CreacionNuevoElementoEventHandler CreacionNuevoElemento;
        public virtual extern event __Esquema_PeticionBorradoEventHandler PeticionBorrado;
        public virtual extern event __Esquema_EditarElementoEventHandler EditarElemento;
        public virtual extern event __Esquema_ElementoSeleccionadoEventHandler ElementoSeleccionado;
        public virtual extern event __Esquema_AdjuntarArchivoEventHandler AdjuntarArchivo;
        public virtual extern event __Esquema_AdjuntarVerEventHandler AdjuntarVer;
    }
}
