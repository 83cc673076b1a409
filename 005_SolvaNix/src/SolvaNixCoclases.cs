/*
 * Declares COM interop types so managed code can create and use these COM classes through
 * interfaces. Each coclass interface pairs its class interface Guid with the class that a C# new
 * expression on the interface creates. Esquema also merges in __Esquema_Event, whose events the
 * named provider connects to the COM source interface.
 */
using System.Runtime.InteropServices;

namespace SolvaNix
{
    /// <summary>
    /// Coclass interfaces: each carries the Guid of its class interface and names the class that
    /// "new" creates through COM.
    /// </summary>
    [ComImport, Guid("9E75821F-0C3D-4A2A-8333-5990804964D4"), CoClass(typeof(PuntoClass))]
    public interface Punto : _Punto { }

    [ComImport, Guid("3644437E-263E-436A-B297-6B449B5DF5B1"), CoClass(typeof(PuntosClass))]
    public interface Puntos : _Puntos { }

    [ComImport, Guid("91B35A40-4275-48F2-821B-AC1F3C601FE6"), CoClass(typeof(ElementoClass))]
    public interface Elemento : _Elemento { }

    [ComImport, Guid("C74FD25D-4146-41B0-952C-257CCCB6CC3B"), CoClass(typeof(ElementosClass))]
    public interface Elementos : _Elementos { }

    [ComImport, Guid("4CAA10CB-106E-4C41-B0C5-9BC7EDD22A85"), CoClass(typeof(PanelClass))]
    public interface Panel : _Panel { }

    [ComImport, Guid("18E50CAB-3EDB-435C-978E-09C72FCF066B"), CoClass(typeof(PanelsClass))]
    public interface Panels : _Panels { }

    /// <summary>
    /// Only this coclass interface inherits __Esquema_Event, so an object created through it
    /// exposes the COM events as ordinary .NET events alongside the _Esquema members.
    /// </summary>
    [ComImport, Guid("C1FA5B9A-138F-41C6-A570-10F7FC049736"), CoClass(typeof(EsquemaClass))]
    public interface Esquema : _Esquema, __Esquema_Event { }

    /// <summary>
    /// The events of the __Esquema source interface; __Esquema_EventProvider connects them.
    /// </summary>
    [ComEventInterface(typeof(__Esquema), typeof(__Esquema_EventProvider)), TypeLibType(TypeLibTypeFlags.FHidden), ComVisible(false)]
    public interface __Esquema_Event
    {
        /// <summary>
        /// Adding or removing a handler on any of these events goes through
        /// __Esquema_EventProvider; each handler delegate type fixes that event's argument list.
        /// </summary>
        event __Esquema_ClickEventHandler Click;
        event __Esquema_DblClickEventHandler DblClick;
        event __Esquema_KeyDownEventHandler KeyDown;
        event __Esquema_KeyPressEventHandler KeyPress;
        event __Esquema_MouseDownEventHandler MouseDown;
        event __Esquema_MouseMoveEventHandler MouseMove;
        event __Esquema_MouseUpEventHandler MouseUp;
        event __Esquema_KeyUpEventHandler KeyUp;
        event __Esquema_CreacionNuevoElementoEventHandler CreacionNuevoElemento;
        event __Esquema_PeticionBorradoEventHandler PeticionBorrado;
        event __Esquema_EditarElementoEventHandler EditarElemento;
        event __Esquema_ElementoSeleccionadoEventHandler ElementoSeleccionado;
        event __Esquema_AdjuntarArchivoEventHandler AdjuntarArchivo;
        event __Esquema_AdjuntarVerEventHandler AdjuntarVer;
    }
}
