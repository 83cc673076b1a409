/*
 * Declares COM interop types: a point-collection coclass, interfaces for an element, an element
 * collection, a schema and panels, and an element-type enum. No member has a managed body; the
 * runtime forwards every call to the COM object and marshals arguments each way. Point collections
 * (Puntos) flow into element creation through _Elementos.Add and into an element's Trazado and
 * Trazado2 properties. The collection types expose COM enumeration under DispId -4, so foreach
 * works over them. Managed code keeps no shared state here; all state lives in the COM objects.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Collections;

namespace SolvaNix
{
    /// <summary>
    /// Creating this class with new asks COM to create the object, using the Guid attribute as its
    /// class id. ClassInterfaceType.None means no class interface is generated, so calls are routed
    /// through the interfaces the class lists.
    /// </summary>
    [ComImport]
    [Guid("CB9A6495-7303-4bf2-B8CE-3E23F59F248F")]
    [ClassInterface(ClassInterfaceType.None)]
    public class PuntosClass : _Puntos, Puntos, IEnumerable
    {
        /// <summary>
        /// A property's setter and getter share one DispId, here 0x68030004, which is how a
        /// property put and get are declared under one id. Keep them paired when editing. The
        /// setter takes its value by ref with [In][Out], so the COM side may write back into the
        /// caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030004)]
        public virtual extern void set_Flecha([In] [Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030004)]
        public virtual extern bool get_Flecha();

        /// <summary>
        /// Valor, Valor2 and Valor3 are 4-byte floats, each with its own DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030003)]
        public virtual extern void set_Valor([In] [Out] ref float p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030003)]
        public virtual extern float get_Valor();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030002)]
        public virtual extern void set_Valor2([In] [Out] ref float p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030002)]
        public virtual extern float get_Valor2();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030001)]
        public virtual extern void set_Valor3([In] [Out] ref float p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030001)]
        public virtual extern float get_Valor3();

        /// <summary>
        /// The point is passed as an interface pointer. SoloCoordenadas defaults to false, and the
        /// collection key travels as a VARIANT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030005)]
        public virtual extern void AddObjetoPunto([In] [MarshalAs(UnmanagedType.Interface)] Punto aPunto, [Optional] [In] [Out] [DefaultParameterValue(false)] ref bool SoloCoordenadas, [Optional] [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object ClaveColeccion);

        /// <summary>
        /// aValor and aClaveColeccion are optional. The new point comes back as a Punto interface
        /// pointer, not a copy of the coordinates.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030006)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern Punto Add([In] [Out] ref float aXPos, [In] [Out] ref float aYPos, [Optional] [In] [Out] ref float aValor, [Optional] [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object aClaveColeccion);

        /// <summary>
        /// vntIndexKey is marshaled as a VARIANT whose type follows the boxed value's runtime type.
        /// For example, a boxed int goes as VT_I4 and a string as VT_BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030007)]
        public virtual extern void Remove([In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object vntIndexKey);

        /// <summary>
        /// DispId -4 is the standard COM new-enum id. The custom marshaler wraps the IEnumVARIANT
        /// the object returns in a managed IEnumerator. Its assembly-qualified name must resolve at
        /// runtime, or the call fails.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        public virtual extern IEnumerator GetEnumerator();
    }

    /// <summary>
    /// No InterfaceType attribute is set, so the runtime treats the interface as dual and calls
    /// through vtable slots in declaration order. Reordering, inserting or removing members shifts
    /// every later slot and routes calls to the wrong method.
    /// </summary>
    [ComImport]
    [Guid("91B35A40-4275-48F2-821B-AC1F3C601FE6")]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _Elemento
    {

        /// <summary>
        /// Origen is a VARIANT passed by ref, so any value type the COM side accepts can be
        /// supplied.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030017)]
        void CopiaPropiedades([In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object Origen);

        /// <summary>
        /// ConecSec1 and ConecSec2 are 4-byte ints. Like every setter here, each takes its value by
        /// ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030016)]
        void set_ConecSec1([In] [Out] ref int p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030016)]
        int get_ConecSec1();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030015)]
        void set_ConecSec2([In] [Out] ref int p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030015)]
        int get_ConecSec2();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030014)]
        void set_EtiquetaTamanyoRelativo([In] [Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030014)]
        bool get_EtiquetaTamanyoRelativo();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030013)]
        void set_EtiquetaGiro([In] [Out] ref float p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030013)]
        float get_EtiquetaGiro();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030012)]
        void set_Valor([In] [Out] ref float p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030012)]
        float get_Valor();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030011)]
        void set_EtiquetaMovida([In] [Out] ref bool p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030011)]
        bool get_EtiquetaMovida();

        /// <summary>
        /// Trazado and Trazado2 hold Puntos interface pointers. Assigning one passes the same COM
        /// object, so later changes made through either reference are visible through both.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030009)]
        void set_Trazado([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref Puntos p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030009)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Puntos get_Trazado();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030008)]
        void set_Trazado2([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref Puntos p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030008)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Puntos get_Trazado2();
    }

    /// <summary>
    /// The numeric values cross the COM boundary as 4-byte integers and must match what the COM
    /// side expects, so members must not be renumbered.
    /// </summary>
    [Guid("8ABDAD4C-5413-4105-856A-8695E5F64AED")]
    public enum TipoElemento
    {
        /// <summary>
        /// ctFlecha is -1, below the contiguous run from ctNudo = 0 to ctRetorno = 14.
        /// </summary>
        ctFlecha = -1,
        ctNudo = 0,
        ctEmbalse = 1,
        ctDemanda = 2,
        ctAcuifero = 3,
        ctConduccion1 = 4,
        ctConduccion2 = 5,
        ctConduccion3 = 6,
        ctConduccion4 = 7,
        ctConduccion5 = 8,
        ctRecarga = 9,
        ctBombeo = 10,
        ctToma = 11,
        ctCentralHidroelectrica = 12,
        ctAportacion = 13,
        ctRetorno = 14
    }

    /// <summary>
    /// Extends IEnumerable but redeclares GetEnumerator below so the COM enumeration marshaler is
    /// used.
    /// </summary>
    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [Guid("C74FD25D-4146-41B0-952C-257CCCB6CC3B")]
    public interface _Elementos : IEnumerable
    {

        /// <summary>
        /// Unlike Add, the element arrives as a VARIANT rather than an interface pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030002)]
        void AddObjetoElemento([In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object aElemento, [Optional] [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object ClaveColeccion);

        /// <summary>
        /// Takes 17 arguments: 13 required and 4 optional VARIANTs. aNombre and Identificador are
        /// BSTRs, and aTipo is a TipoElemento passed as an int. C# allows omitting the ref keyword
        /// on ComImport interface calls; a temporary then receives any value written back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030003)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Elemento Add([In] [Out] ref TipoElemento aTipo, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string aNombre, [In] [Out] ref int agfCodSig, [In] [Out] ref short aKeyPant, [In] [Out] ref float aXPos, [In] [Out] ref float aYPos, [In] [Out] ref int aElemIni, [In] [Out] ref int aElemFin, [In] [Out] [MarshalAs(UnmanagedType.Interface)] ref Puntos aTrazado, [In] [Out] [MarshalAs(UnmanagedType.Interface)] ref Puntos aTrazado2, [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Identificador, [In] [Out] ref float aEtPosX, [In] [Out] ref float aEtPosY, [Optional] [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object aTamanyo, [Optional] [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object aEtTamanyo, [Optional] [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object aColorIcono, [Optional] [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object aColorLinea);

        /// <summary>
        /// Looks up an element by the integer codigo, which is passed by ref, and returns an
        /// Elemento interface pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030001)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Elemento get_ItemCodSIG([In] [Out] ref int codigo);

        /// <summary>
        /// Corrige defaults to false when omitted. The result is a 2-byte short.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030004)]
        short VerificaIntegridad([Optional] [DefaultParameterValue(false)] [In] [Out] ref bool Corrige);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030005)]
        void Remove([In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object vntIndexKey);

        /// <summary>
        /// Removes by integer code and returns an int, unlike Remove, which takes a VARIANT key and
        /// returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030006)]
        int RemoveCodSIG([In] [Out] ref int codigo);

        /// <summary>
        /// The new modifier hides IEnumerable.GetEnumerator, so foreach over this interface goes
        /// through DispId -4 and the custom marshaler.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
    }

    /// <summary>
    /// Dual interface like the others, so vtable order is significant here too.
    /// </summary>
    [ComImport]
    [Guid("C1FA5B9A-138F-41C6-A570-10F7FC049736")]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _Esquema
    {

        /// <summary>
        /// agfCodSig is passed by value with [In] only, so nothing is written back, unlike the ref
        /// parameters elsewhere.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030018)]
        int Seleccionar([In] int agfCodSig);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030019)]
        int SeleccionarCentrarElemento([In] int agfCodSig);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003001a)]
        short BorrarElemento();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003001b)]
        void AnulaAgregarElementos();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003001c)]
        void ResizeGrafo();

        /// <summary>
        /// When an optional VARIANT is omitted, Type.Missing is passed, which COM receives as
        /// VT_ERROR with DISP_E_PARAMNOTFOUND.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003001d)]
        void AjustarAVentana([Optional] [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object fLeft, [Optional] [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object fTop, [Optional] [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object fWidth, [Optional] [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object fHeight);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6803000a)]
        void set_ScaleHeight([In] [Out] ref float p0);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6803000a)]
        float get_ScaleHeight();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003008a)]
        void Refresh();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003008b)]
        void Cls();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003008c)]
        void Scale_([Optional] [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object x1, [Optional] [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object y1, [Optional] [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object x2, [Optional] [In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object y2);

        /// <summary>
        /// FromScale and ToScale are by-value VARIANTs. Omitting them passes Type.Missing as
        /// described above.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003008d)]
        float ScaleX([In] float Width, [Optional] [MarshalAs(UnmanagedType.Struct)] [In] object FromScale, [Optional] [MarshalAs(UnmanagedType.Struct)] [In] object ToScale);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x6003008e)]
        float ScaleY([In] float Height, [Optional] [MarshalAs(UnmanagedType.Struct)] [In] object FromScale, [Optional] [MarshalAs(UnmanagedType.Struct)] [In] object ToScale);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030097)]
        void ArchivoAbrir([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string archNombre);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030098)]
        void ArchivoGuardar([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string archNombre);

        /// <summary>
        /// Each int[] is marshaled by ref as a SAFEARRAY of 4-byte ints. The COM side may replace
        /// either array, so the caller's reference can change after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300a1)]
        bool ModificaVarios_NumUser([In] [Out] ref int[] aiCodSig, [In] [Out] ref int[] aiNums);

        /// <summary>
        /// asNoms is marshaled by ref as a SAFEARRAY of BSTRs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300a2)]
        bool ModificaVarios_Nombres([In] [Out] ref int[] aiCodGIS, [In] [Out] ref string[] asNoms);

        /// <summary>
        /// aBorraAnteriores defaults to true when omitted. The result comes back as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x600300a3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string ModificaVarios_ConecSec([In] [Out] ref int[] aivOrigen, [In] [Out] ref int[] aivDestino, [Optional] [DefaultParameterValue(true)] [In] [Out] ref bool aBorraAnteriores);
    }

    /// <summary>
    /// Declares only a setter for Texto. There is no getter, so the text cannot be read back
    /// through this interface.
    /// </summary>
    [ComImport]
    [Guid("4CAA10CB-106E-4C41-B0C5-9BC7EDD22A85")]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _Panel
    {

        /// <summary>
        /// let_ takes its VARIANT by value rather than by ref, so the caller's value is never
        /// written back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x68030001)]
        void let_Texto([MarshalAs(UnmanagedType.Struct)][In] object p0);
    }

    [ComImport]
    [Guid("18E50CAB-3EDB-435C-978E-09C72FCF066B")]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _Panels : IEnumerable
    {

        /// <summary>
        /// Control is marshaled as an IDispatch pointer, so the object passed must support COM
        /// automation. sKey is an optional BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030001)]
        [return: MarshalAs(UnmanagedType.Interface)]
        Panel Add([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string Key, [In] [Out][MarshalAs(UnmanagedType.IDispatch)] ref object Control, [Optional] [In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string sKey);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(0x60030002)]
        void Remove([In] [Out] [MarshalAs(UnmanagedType.Struct)] ref object vntIndexKey);

        /// <summary>
        /// The same new-enum pattern as _Elementos: DispId -4, wrapped as an IEnumerator by the
        /// custom marshaler.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-4)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new IEnumerator GetEnumerator();
    }
}
