/*
 * Declares COM interop interfaces and delegates that .NET code uses to call into a COM component
 * and to receive its events. `_Punto` and `_Puntos` are dual interfaces, so the runtime calls them
 * through vtable slots. `_Puntos` also exposes a COM collection to `foreach` through a standard
 * enumerator. `__Esquema` is a dispatch-only interface whose DispIds identify event callbacks.
 * Each `__Esquema_*EventHandler` delegate repeats the signature of one `__Esquema` method, so
 * handlers receive the same by-reference arguments.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace SolvaNix
{
	#region Punto Interface
	/// <summary>
	/// The Guid is the interface ID used in QueryInterface, so changing it makes the cast to this
	/// interface fail at run time. With FDual set, members bind by vtable slot, so their declared
	/// order must follow the type library.
	/// </summary>
	[Guid("9E75821F-0C3D-4A2A-8333-5990804964D4")]
	[TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	[ComImport]
	public interface _Punto
	{
		/// <summary>
		/// The body is supplied by the runtime's COM call path (InternalCall), not by managed code.
		/// Both arguments are passed by reference in and out, so the component may write back into
		/// `Origen` and `SoloCoordenadas`. `SoloCoordenadas` defaults to false when omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030003)]
		void CopiaPropiedades([Out, In, MarshalAs(UnmanagedType.Interface)] ref Punto Origen, [Out, Optional, In, DefaultParameterValue(false)] ref bool SoloCoordenadas);
	}
	#endregion
	#region Puntos Interface
	[TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	[Guid("3644437E-263E-436A-B297-6B449B5DF5B1")]
	[ComImport]
	public interface _Puntos : IEnumerable
	{
		/// <summary>
		/// Each property is split into a set_ and get_ method that share one DispId. IDispatch
		/// tells them apart by invoke kind (put versus get), not by id. The pairs must stay
		/// adjacent and in this order to keep the vtable layout.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(0x68030004)]
		void set_Flecha([Out, In] ref bool p0);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(0x68030004)]
		bool get_Flecha();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(0x68030003)]
		void set_Valor([Out, In] ref float p0);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(0x68030003)]
		float get_Valor();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(0x68030002)]
		void set_Valor2([Out, In] ref float p0);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(0x68030002)]
		float get_Valor2();
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(0x68030001)]
		void set_Valor3([Out, In] ref float p0);
		[MethodImpl(MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(0x68030001)]
		float get_Valor3();
		/// <summary>
		/// `aPunto` is input only. `SoloCoordenadas` and `ClaveColeccion` are optional by-reference
		/// values. `ClaveColeccion` is marshalled as a VARIANT, so any key type the component
		/// accepts can be passed.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030005)]
		void AddObjetoPunto([In, MarshalAs(UnmanagedType.Interface)] Punto aPunto, [Out, Optional, In, DefaultParameterValue(false)] ref bool SoloCoordenadas, [MarshalAs(UnmanagedType.Struct), Optional, Out, In] ref object ClaveColeccion);
		/// <summary>
		/// The new `Punto` is returned as a COM interface pointer. Coordinates are passed by
		/// reference, so values the component changes come back in the caller's variables.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030006)]
		[return: MarshalAs(UnmanagedType.Interface)]
		Punto Add([Out, In] ref float aXPos, [Out, In] ref float aYPos, [Optional, Out, In] ref float aValor, [Out, Optional, In, MarshalAs(UnmanagedType.Struct)] ref object aClaveColeccion);
		/// <summary>
		/// `vntIndexKey` is a VARIANT, which lets one call accept whatever index or key form the
		/// component supports.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60030007)]
		void Remove([MarshalAs(UnmanagedType.Struct), In, Out] ref object vntIndexKey);
		/// <summary>
		/// DispId -4 is the standard DISPID_NEWENUM. The custom marshaler wraps the returned
		/// IEnumVARIANT as an IEnumerator, so `foreach` over a `_Puntos` walks the COM collection.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(-4)]
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		IEnumerator GetEnumerator();
	}
	#endregion
	#region Esquema Interface
	/// <summary>
	/// InterfaceIsIDispatch means every call goes through IDispatch::Invoke by DispId. Member order
	/// does not matter here, but each DispId must match the one the component fires.
	/// </summary>
	[InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("01C52FDA-0079-462D-A217-546ACC1C1BB7")]
	[TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	[ComImport]
	public interface __Esquema
	{
		/// <summary>
		/// PreserveSig keeps the signature as written, with no HRESULT-to-exception translation for
		/// these callbacks.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1)]
		void Click();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(2)]
		void DblClick();

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(3)]
		void KeyDown([In, Out] ref short KeyCode, [In, Out] ref short Shift);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(4)]
		void KeyPress([In, Out] ref short KeyAscii);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(5)]
		void MouseDown([In, Out] ref short Button, [In, Out] ref short Shift, [In, Out] ref float X, [In, Out] ref float Y);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(6)]
		void MouseMove([In, Out] ref short Button, [In, Out] ref short Shift, [In, Out] ref float X, [In, Out] ref float Y);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(7)]
		void MouseUp([In, Out] ref short Button, [In, Out] ref short Shift, [In, Out] ref float X, [In, Out] ref float Y);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(8)]
		void KeyUp([In, Out] ref short KeyCode, [In, Out] ref short Shift);

		/// <summary>
		/// `Tipo` is a BSTR passed by reference together with `ElemIni` and `ElemFin`, so a handler
		/// can return changed values to the component.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(9)]
		void CreacionNuevoElemento([In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Tipo, [In, Out] ref int ElemIni, [In, Out] ref int ElemFin);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(10)]
		void PeticionBorrado([In, Out] ref int gfCodSIG);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(11)]
		void EditarElemento([In, Out] ref int gfCodSIG);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(12)]
		void ElementoSeleccionado([In, Out] ref int gfCodSIG);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(13)]
		void AdjuntarArchivo([In, Out] ref int gfCodSIG);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(14)]
		void AdjuntarVer([In, Out] ref int gfCodSIG);
	}
	#endregion
	#region Esquema Event Handlers
	/// <summary>
	/// Marked ComVisible(false) so the delegate is not exported to COM. Its by-reference parameter
	/// matches `AdjuntarArchivo` in `__Esquema`, and the same pairing holds for every delegate
	/// below.
	/// </summary>
	[ComVisible(false)]
	public delegate void __Esquema_AdjuntarArchivoEventHandler([In, Out] ref int gfCodSIG);

	[ComVisible(false)]
	public delegate void __Esquema_AdjuntarVerEventHandler([In, Out] ref int gfCodSIG);

	[ComVisible(false)]
	public delegate void __Esquema_ClickEventHandler();

	[ComVisible(false)]
	public delegate void __Esquema_CreacionNuevoElementoEventHandler([In, Out] [MarshalAs(UnmanagedType.BStr)] ref string Tipo, [In, Out] ref int ElemIni, [In, Out] ref int ElemFin);

	[ComVisible(false)]
	public delegate void __Esquema_DblClickEventHandler();

	[ComVisible(false)]
	public delegate void __Esquema_EditarElementoEventHandler([In, Out] ref int gfCodSIG);

	[ComVisible(false)]
	public delegate void __Esquema_ElementoSeleccionadoEventHandler([In, Out] ref int gfCodSIG);

	[ComVisible(false)]
	public delegate void __Esquema_KeyDownEventHandler([In, Out] ref short KeyCode, [In, Out] ref short Shift);

	[ComVisible(false)]
	public delegate void __Esquema_KeyPressEventHandler([In, Out] ref short KeyAscii);

	[ComVisible(false)]
	public delegate void __Esquema_KeyUpEventHandler([In, Out] ref short KeyCode, [In, Out] ref short Shift);

	[ComVisible(false)]
	public delegate void __Esquema_MouseDownEventHandler([In, Out] ref short Button, [In, Out] ref short Shift, [In, Out] ref float X, [In, Out] ref float Y);

	[ComVisible(false)]
	public delegate void __Esquema_MouseMoveEventHandler([In, Out] ref short Button, [In, Out] ref short Shift, [In, Out] ref float X, [In, Out] ref float Y);

	[ComVisible(false)]
	public delegate void __Esquema_MouseUpEventHandler([In, Out] ref short Button, [In, Out] ref short Shift, [In, Out] ref float X, [In, Out] ref float Y);

	[ComVisible(false)]
	public delegate void __Esquema_PeticionBorradoEventHandler([In, Out] ref int gfCodSIG);
	#endregion
}
