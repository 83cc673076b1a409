/*
 * Bridges events raised by a COM object through a connection point into .NET delegates. A provider
 * wraps the object's IConnectionPointContainer and looks up one connection point on the first
 * subscription. For each handler added it creates a separate sink object, advises that sink on the
 * point, and keeps it with its cookie in one list shared by all event kinds. When COM fires an
 * event on a sink, the sink passes the call and its by-reference arguments to the one delegate
 * stored for that event kind. Removing a handler unadvises its sink. When no sinks are left, or on
 * Dispose or finalization, the connection point is released and a later subscription starts over.
 */
namespace SolvaNix {
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    using System.Collections;
    /// <summary>
    /// Implements the event interface as the callback object handed to Advise.
    /// ClassInterfaceType.None stops COM from seeing an automatic class interface, so callers reach
    /// it only through the interfaces it implements. FHidden marks it hidden in the type library.
    /// Every add method in the provider fills a single delegate field, leaving the other thirteen
    /// null.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None),
     TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class __Esquema_SinkHelper : __Esquema
    {
        /// <summary>
        /// Called by the COM source when it raises Click, and forwards the call to the stored
        /// handler if this sink holds one. The connection point calls every advised sink, so this
        /// null check is what routes each event only to the sinks subscribed for that event kind;
        /// the rest ignore it.
        /// </summary>
        public void Click()
        {
            if (m_ClickDelegate != null) {
                m_ClickDelegate();
            }
        }

        /// <summary>
        /// Same routing as Click. A sink created for any other event kind has a null DblClick slot
        /// and does nothing here.
        /// </summary>
        public void DblClick()
        {
            if (m_DblClickDelegate != null) {
                m_DblClickDelegate();
            }
        }

        /// <summary>
        /// Both shorts reach the handler by reference, so a value it overwrites is carried back to
        /// the COM caller.
        /// </summary>
        public void KeyDown(ref short a, ref short b)
        {
            if (m_KeyDownDelegate != null) {
                m_KeyDownDelegate(ref a, ref b);
            }
        }

        /// <summary>
        /// The single key argument is by reference, so a handler may change it and the source sees
        /// the new value after the call returns.
        /// </summary>
        public void KeyPress(ref short a)
        {
            if (m_KeyPressDelegate != null) {
                m_KeyPressDelegate(ref a);
            }
        }

        /// <summary>
        /// Four by-reference arguments, two shorts followed by two floats, are passed on in the
        /// same order. MouseMove and MouseUp below have the same shape.
        /// </summary>
        public void MouseDown(ref short a, ref short b, ref float c, ref float d)
        {
            if (m_MouseDownDelegate != null) {
                m_MouseDownDelegate(ref a, ref b, ref c, ref d);
            }
        }

        /// <summary>
        /// Forwarded like MouseDown. This sink only reacts if it was created by add_MouseMove.
        /// </summary>
        public void MouseMove(ref short a, ref short b, ref float c, ref float d)
        {
            if (m_MouseMoveDelegate != null) {
                m_MouseMoveDelegate(ref a, ref b, ref c, ref d);
            }
        }

        /// <summary>
        /// Forwarded like MouseDown. This sink only reacts if it was created by add_MouseUp.
        /// </summary>
        public void MouseUp(ref short a, ref short b, ref float c, ref float d)
        {
            if (m_MouseUpDelegate != null) {
                m_MouseUpDelegate(ref a, ref b, ref c, ref d);
            }
        }

        /// <summary>
        /// Same two by-reference shorts as KeyDown, routed to the KeyUp slot.
        /// </summary>
        public void KeyUp(ref short a, ref short b)
        {
            if (m_KeyUpDelegate != null) {
                m_KeyUpDelegate(ref a, ref b);
            }
        }

        /// <summary>
        /// The only sink method that carries a string. The string and both ints are by reference,
        /// so a handler can replace any of them before control returns to the source.
        /// </summary>
        public void CreacionNuevoElemento(ref string a, ref int b, ref int c)
        {
            if (m_CreacionNuevoElementoDelegate != null) {
                m_CreacionNuevoElementoDelegate(ref a, ref b, ref c);
            }
        }

        /// <summary>
        /// Forwards one int by reference. EditarElemento, ElementoSeleccionado, AdjuntarArchivo and
        /// AdjuntarVer below have the same one-int signature and the same null guard.
        /// </summary>
        public void PeticionBorrado(ref int a)
        {
            if (m_PeticionBorradoDelegate != null) {
                m_PeticionBorradoDelegate(ref a);
            }
        }

        public void EditarElemento(ref int a)
        {
            if (m_EditarElementoDelegate != null) {
                m_EditarElementoDelegate(ref a);
            }
        }

        public void ElementoSeleccionado(ref int a)
        {
            if (m_ElementoSeleccionadoDelegate != null) {
                m_ElementoSeleccionadoDelegate(ref a);
            }
        }

        public void AdjuntarArchivo(ref int a)
        {
            if (m_AdjuntarArchivoDelegate != null) {
                m_AdjuntarArchivoDelegate(ref a);
            }
        }

        public void AdjuntarVer(ref int a)
        {
            if (m_AdjuntarVerDelegate != null) {
                m_AdjuntarVerDelegate(ref a);
            }
        }

        /// <summary>
        /// Starts the sink with cookie 0 and no handler. The provider sets the cookie from Advise
        /// and then exactly one delegate. The constructor is internal, so only code in this
        /// assembly creates sinks.
        /// </summary>
        internal __Esquema_SinkHelper()
        {
            m_dwCookie = 0;
            m_ClickDelegate = null;
            m_DblClickDelegate = null;
            m_KeyDownDelegate = null;
            m_KeyPressDelegate = null;
            m_MouseDownDelegate = null;
            m_MouseMoveDelegate = null;
            m_MouseUpDelegate = null;
            m_KeyUpDelegate = null;
            m_CreacionNuevoElementoDelegate = null;
            m_PeticionBorradoDelegate = null;
            m_EditarElementoDelegate = null;
            m_ElementoSeleccionadoDelegate = null;
            m_AdjuntarArchivoDelegate = null;
            m_AdjuntarVerDelegate = null;
        }
        /// <summary>
        /// One delegate slot per event of the interface. The slots are public so the provider can
        /// set one after construction and compare it when a handler is removed.
        /// </summary>
        public __Esquema_ClickEventHandler m_ClickDelegate;
        public __Esquema_DblClickEventHandler m_DblClickDelegate;
        public __Esquema_KeyDownEventHandler m_KeyDownDelegate;
        public __Esquema_KeyPressEventHandler m_KeyPressDelegate;
        public __Esquema_MouseDownEventHandler m_MouseDownDelegate;
        public __Esquema_MouseMoveEventHandler m_MouseMoveDelegate;
        public __Esquema_MouseUpEventHandler m_MouseUpDelegate;
        public __Esquema_KeyUpEventHandler m_KeyUpDelegate;
        public __Esquema_CreacionNuevoElementoEventHandler m_CreacionNuevoElementoDelegate;
        public __Esquema_PeticionBorradoEventHandler m_PeticionBorradoDelegate;
        public __Esquema_EditarElementoEventHandler m_EditarElementoDelegate;
        public __Esquema_ElementoSeleccionadoEventHandler m_ElementoSeleccionadoDelegate;
        public __Esquema_AdjuntarArchivoEventHandler m_AdjuntarArchivoDelegate;
        public __Esquema_AdjuntarVerEventHandler m_AdjuntarVerDelegate;
        /// <summary>
        /// Cookie returned by IConnectionPoint.Advise for this sink. Unadvise needs exactly this
        /// value to disconnect the sink, so it must stay unchanged while the sink is in the
        /// provider's list.
        /// </summary>
        public Int32 m_dwCookie;

    }

    sealed partial class __Esquema_EventProvider : __Esquema_Event, IDisposable
    {
        /// <summary>
        /// The source object as a connection point container. It is cast once in the constructor
        /// and used only by Init to find the connection point.
        /// </summary>
        IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Every sink currently advised, of all event kinds together. It is created in Init and set
        /// to null at the same points as m_ConnectionPoint.
        /// </summary>
        ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// The connection point for the event interface. It is null until the first add, and null
        /// again once the last sink is removed or the provider is released, which makes the next
        /// add call Init again.
        /// </summary>
        IConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// Finds the connection point for the interface identified by the GUID below and starts an
        /// empty sink list. Only the add methods call it, under the provider's lock and only while
        /// m_ConnectionPoint is null, so an existing list is never replaced while its sinks are
        /// still advised.
        /// </summary>
        private void Init()
        {
            // Get IConnectionPoint from IConnectionPointContainer.
            IConnectionPoint pConnectionPoint = null;

            // Interface ID passed to FindConnectionPoint. The ComTypes declaration turns a failure
            // result, such as the container offering no point for this ID, into an exception
            // thrown from the call.
            Guid guid = new Guid(0x01c52fda, 0x79, 0x462d, 0xa2, 0x17,
             0x54, 0x6a, 0xcc, 0x1c, 0x1b, 0xb7);
            m_ConnectionPointContainer.FindConnectionPoint(ref guid,
             out pConnectionPoint);
            // Both fields are assigned only after the lookup returns. If FindConnectionPoint
            // throws, the provider stays uninitialized and the next add tries again.
            m_ConnectionPoint = pConnectionPoint;
            m_aEventSinkHelpers = new ArrayList();
        }

        /// <summary>
        /// Subscribes one Click handler by giving it a sink of its own. Every other add method
        /// below repeats these steps and differs only in the delegate field it fills.
        /// </summary>
        public void add_Click(__Esquema_ClickEventHandler handler)
        {
            // The lock on the provider serializes every add, remove and release call. Init
            // therefore runs once per connection, and the list never changes while another call is
            // scanning it. Sink methods run their delegates without this lock.
            lock (this)
            {
                // This is the first subscription, or the first after the connection was released,
                // so the connection point is looked up and the list created.
                if (m_ConnectionPoint == null)
                    Init();

                __Esquema_SinkHelper aSinkHelper = new __Esquema_SinkHelper();
                Int32 cookie;
                // Advise connects the sink and returns its cookie. Advise runs before the delegate
                // is stored, so an event fired in that gap finds a null delegate and is dropped.
                // If Advise throws, the sink never enters the list and nothing needs undoing.
                m_ConnectionPoint.Advise(aSinkHelper, out cookie);
                aSinkHelper.m_dwCookie = cookie;
                aSinkHelper.m_ClickDelegate = handler;
                // Adding the same handler twice gives two sinks, two cookies and two calls per
                // event, and each later remove takes away one of them. A null handler still gets
                // an advised sink, whose events do nothing because of the sink's null check.
                m_aEventSinkHelpers.Add(aSinkHelper);
            }
        }

        /// <summary>
        /// Unsubscribes the first sink whose Click delegate equals the handler. The other remove
        /// methods below repeat this logic with their own field.
        /// </summary>
        public void remove_Click(__Esquema_ClickEventHandler handler)
        {
            lock (this)
            {
                // The list is null when nothing has been added yet or the connection was already
                // released, so the removal does nothing.
                if (m_aEventSinkHelpers == null)
                    return;

                // count is the list size before removal and includes sinks of every event kind.
                // For example, one Click sink and one KeyDown sink give count 2, so removing the
                // Click handler leaves the connection point open for the KeyDown sink.
                Int32 count = m_aEventSinkHelpers.Count;
                Int32 index;
                for (index = 0; index < count; index++)
                {
                    __Esquema_SinkHelper aSinkHelper = (__Esquema_SinkHelper)m_aEventSinkHelpers[index];
                    // Delegate.Equals compares target and method, and the whole invocation list
                    // for multicast delegates, so a newly built delegate for the same method and
                    // object still matches. A null handler never matches, because a sink is
                    // compared only when its delegate is non-null.
                    if ((aSinkHelper.m_ClickDelegate != null) && (aSinkHelper.m_ClickDelegate.Equals(handler)))
                    {
                        // The sink leaves the list and is disconnected with its own cookie. For
                        // example, with Click sinks holding cookies 4, 7 and 9, removing the
                        // second handler matches at index 1, removes it and calls Unadvise(7),
                        // leaving two sinks.
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(aSinkHelper.m_dwCookie);
                        // count == 1 means this was the only sink left. The runtime wrapper of the
                        // connection point is released and both fields are cleared, so the next
                        // add of any kind runs Init again.
                        if (count == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        // Only the first match is removed. Stopping here also keeps the loop from
                        // indexing past the list, which has shrunk while count has not.
                        break;
                    }
                }
            }
        }

        /// <summary>
        /// Same steps as add_Click. The new sink's DblClick slot holds the handler, so only
        /// DblClick events reach it.
        /// </summary>
        public void add_DblClick(__Esquema_DblClickEventHandler handler)
        {
            lock (this)
            {
                if (m_ConnectionPoint == null)
                    Init();

                __Esquema_SinkHelper aSinkHelper = new __Esquema_SinkHelper();
                Int32 cookie;
                m_ConnectionPoint.Advise(aSinkHelper, out cookie);
                aSinkHelper.m_dwCookie = cookie;
                aSinkHelper.m_DblClickDelegate = handler;
                m_aEventSinkHelpers.Add(aSinkHelper);
            }
        }

        /// <summary>
        /// Matches on m_DblClickDelegate. A DblClick handler added twice needs two calls here
        /// before both sinks are gone.
        /// </summary>
        public void remove_DblClick(__Esquema_DblClickEventHandler handler)
        {
            lock (this)
            {
                if (m_aEventSinkHelpers == null)
                    return;

                Int32 count = m_aEventSinkHelpers.Count;
                Int32 index;
                for (index = 0; index < count; index++)
                {
                    __Esquema_SinkHelper aSinkHelper = (__Esquema_SinkHelper)m_aEventSinkHelpers[index];
                    if ((aSinkHelper.m_DblClickDelegate != null) && (aSinkHelper.m_DblClickDelegate.Equals(handler)))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(aSinkHelper.m_dwCookie);
                        if (count == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
            }
        }

        /// <summary>
        /// Subscribes a KeyDown handler. Its sink passes the two by-reference shorts to it.
        /// </summary>
        public void add_KeyDown(__Esquema_KeyDownEventHandler handler)
        {
            lock (this)
            {
                if (m_ConnectionPoint == null)
                    Init();

                __Esquema_SinkHelper aSinkHelper = new __Esquema_SinkHelper();
                Int32 cookie;
                m_ConnectionPoint.Advise(aSinkHelper, out cookie);
                aSinkHelper.m_dwCookie = cookie;
                aSinkHelper.m_KeyDownDelegate = handler;
                m_aEventSinkHelpers.Add(aSinkHelper);
            }
        }

        /// <summary>
        /// Removes the first sink whose KeyDown delegate equals the handler. The connection point
        /// is released only if that sink was the last of any kind.
        /// </summary>
        public void remove_KeyDown(__Esquema_KeyDownEventHandler handler)
        {
            lock (this)
            {
                if (m_aEventSinkHelpers == null)
                    return;

                Int32 count = m_aEventSinkHelpers.Count;
                Int32 index;
                for (index = 0; index < count; index++)
                {
                    __Esquema_SinkHelper aSinkHelper = (__Esquema_SinkHelper)m_aEventSinkHelpers[index];
                    if ((aSinkHelper.m_KeyDownDelegate != null) && (aSinkHelper.m_KeyDownDelegate.Equals(handler)))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(aSinkHelper.m_dwCookie);
                        if (count == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
            }
        }

        /// <summary>
        /// Subscribes a KeyPress handler with its own sink and cookie.
        /// </summary>
        public void add_KeyPress(__Esquema_KeyPressEventHandler handler)
        {
            lock (this)
            {
                if (m_ConnectionPoint == null)
                    Init();

                __Esquema_SinkHelper aSinkHelper = new __Esquema_SinkHelper();
                Int32 cookie;
                m_ConnectionPoint.Advise(aSinkHelper, out cookie);
                aSinkHelper.m_dwCookie = cookie;
                aSinkHelper.m_KeyPressDelegate = handler;
                m_aEventSinkHelpers.Add(aSinkHelper);
            }
        }

        /// <summary>
        /// Searches the shared list in insertion order, so the oldest matching KeyPress sink is the
        /// one disconnected.
        /// </summary>
        public void remove_KeyPress(__Esquema_KeyPressEventHandler handler)
        {
            lock (this)
            {
                if (m_aEventSinkHelpers == null)
                    return;

                Int32 count = m_aEventSinkHelpers.Count;
                Int32 index;
                for (index = 0; index < count; index++)
                {
                    __Esquema_SinkHelper aSinkHelper = (__Esquema_SinkHelper)m_aEventSinkHelpers[index];
                    if ((aSinkHelper.m_KeyPressDelegate != null) && (aSinkHelper.m_KeyPressDelegate.Equals(handler)))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(aSinkHelper.m_dwCookie);
                        if (count == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
            }
        }

        /// <summary>
        /// Subscribes a MouseDown handler. MouseMove and MouseUp below are set up the same way.
        /// </summary>
        public void add_MouseDown(__Esquema_MouseDownEventHandler handler)
        {
            lock (this)
            {
                if (m_ConnectionPoint == null)
                    Init();

                __Esquema_SinkHelper aSinkHelper = new __Esquema_SinkHelper();
                Int32 cookie;
                m_ConnectionPoint.Advise(aSinkHelper, out cookie);
                aSinkHelper.m_dwCookie = cookie;
                aSinkHelper.m_MouseDownDelegate = handler;
                m_aEventSinkHelpers.Add(aSinkHelper);
            }
        }

        /// <summary>
        /// Matches on m_MouseDownDelegate and skips sinks created for any other event.
        /// </summary>
        public void remove_MouseDown(__Esquema_MouseDownEventHandler handler)
        {
            lock (this)
            {
                if (m_aEventSinkHelpers == null)
                    return;

                Int32 count = m_aEventSinkHelpers.Count;
                Int32 index;
                for (index = 0; index < count; index++)
                {
                    __Esquema_SinkHelper aSinkHelper = (__Esquema_SinkHelper)m_aEventSinkHelpers[index];
                    if ((aSinkHelper.m_MouseDownDelegate != null) && (aSinkHelper.m_MouseDownDelegate.Equals(handler)))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(aSinkHelper.m_dwCookie);
                        if (count == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
            }
        }

        /// <summary>
        /// Subscribes a MouseMove handler. A sink is advised per handler, so each one adds its own
        /// COM callback for every mouse move the source fires.
        /// </summary>
        public void add_MouseMove(__Esquema_MouseMoveEventHandler handler)
        {
            lock (this)
            {
                if (m_ConnectionPoint == null)
                    Init();

                __Esquema_SinkHelper aSinkHelper = new __Esquema_SinkHelper();
                Int32 cookie;
                m_ConnectionPoint.Advise(aSinkHelper, out cookie);
                aSinkHelper.m_dwCookie = cookie;
                aSinkHelper.m_MouseMoveDelegate = handler;
                m_aEventSinkHelpers.Add(aSinkHelper);
            }
        }

        /// <summary>
        /// Disconnects one MouseMove sink, and releases the connection point only when it was the
        /// last sink in the list.
        /// </summary>
        public void remove_MouseMove(__Esquema_MouseMoveEventHandler handler)
        {
            lock (this)
            {
                if (m_aEventSinkHelpers == null)
                    return;

                Int32 count = m_aEventSinkHelpers.Count;
                Int32 index;
                for (index = 0; index < count; index++)
                {
                    __Esquema_SinkHelper aSinkHelper = (__Esquema_SinkHelper)m_aEventSinkHelpers[index];
                    if ((aSinkHelper.m_MouseMoveDelegate != null) && (aSinkHelper.m_MouseMoveDelegate.Equals(handler)))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(aSinkHelper.m_dwCookie);
                        if (count == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
            }
        }

        /// <summary>
        /// Subscribes a MouseUp handler with its own sink.
        /// </summary>
        public void add_MouseUp(__Esquema_MouseUpEventHandler handler)
        {
            lock (this)
            {
                if (m_ConnectionPoint == null)
                    Init();

                __Esquema_SinkHelper aSinkHelper = new __Esquema_SinkHelper();
                Int32 cookie;
                m_ConnectionPoint.Advise(aSinkHelper, out cookie);
                aSinkHelper.m_dwCookie = cookie;
                aSinkHelper.m_MouseUpDelegate = handler;
                m_aEventSinkHelpers.Add(aSinkHelper);
            }
        }

        /// <summary>
        /// Matches on m_MouseUpDelegate and removes at most one sink per call.
        /// </summary>
        public void remove_MouseUp(__Esquema_MouseUpEventHandler handler)
        {
            lock (this)
            {
                if (m_aEventSinkHelpers == null)
                    return;

                Int32 count = m_aEventSinkHelpers.Count;
                Int32 index;
                for (index = 0; index < count; index++)
                {
                    __Esquema_SinkHelper aSinkHelper = (__Esquema_SinkHelper)m_aEventSinkHelpers[index];
                    if ((aSinkHelper.m_MouseUpDelegate != null) && (aSinkHelper.m_MouseUpDelegate.Equals(handler)))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(aSinkHelper.m_dwCookie);
                        if (count == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
            }
        }

        /// <summary>
        /// Subscribes a KeyUp handler. Its sink forwards the same two shorts as KeyDown.
        /// </summary>
        public void add_KeyUp(__Esquema_KeyUpEventHandler handler)
        {
            lock (this)
            {
                if (m_ConnectionPoint == null)
                    Init();

                __Esquema_SinkHelper aSinkHelper = new __Esquema_SinkHelper();
                Int32 cookie;
                m_ConnectionPoint.Advise(aSinkHelper, out cookie);
                aSinkHelper.m_dwCookie = cookie;
                aSinkHelper.m_KeyUpDelegate = handler;
                m_aEventSinkHelpers.Add(aSinkHelper);
            }
        }

        /// <summary>
        /// Removes the first KeyUp sink whose delegate equals the handler.
        /// </summary>
        public void remove_KeyUp(__Esquema_KeyUpEventHandler handler)
        {
            lock (this)
            {
                if (m_aEventSinkHelpers == null)
                    return;

                Int32 count = m_aEventSinkHelpers.Count;
                Int32 index;
                for (index = 0; index < count; index++)
                {
                    __Esquema_SinkHelper aSinkHelper = (__Esquema_SinkHelper)m_aEventSinkHelpers[index];
                    if ((aSinkHelper.m_KeyUpDelegate != null) && (aSinkHelper.m_KeyUpDelegate.Equals(handler)))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(aSinkHelper.m_dwCookie);
                        if (count == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
            }
        }

        /// <summary>
        /// Subscribes a CreacionNuevoElemento handler. Its sink forwards a string and two ints, all
        /// by reference.
        /// </summary>
        public void add_CreacionNuevoElemento(__Esquema_CreacionNuevoElementoEventHandler handler)
        {
            lock (this)
            {
                if (m_ConnectionPoint == null)
                    Init();

                __Esquema_SinkHelper aSinkHelper = new __Esquema_SinkHelper();
                Int32 cookie;
                m_ConnectionPoint.Advise(aSinkHelper, out cookie);
                aSinkHelper.m_dwCookie = cookie;
                aSinkHelper.m_CreacionNuevoElementoDelegate = handler;
                m_aEventSinkHelpers.Add(aSinkHelper);
            }
        }

        /// <summary>
        /// Matches on m_CreacionNuevoElementoDelegate. Sinks of other kinds stay connected.
        /// </summary>
        public void remove_CreacionNuevoElemento(__Esquema_CreacionNuevoElementoEventHandler handler)
        {
            lock (this)
            {
                if (m_aEventSinkHelpers == null)
                    return;

                Int32 count = m_aEventSinkHelpers.Count;
                Int32 index;
                for (index = 0; index < count; index++)
                {
                    __Esquema_SinkHelper aSinkHelper = (__Esquema_SinkHelper)m_aEventSinkHelpers[index];
                    if ((aSinkHelper.m_CreacionNuevoElementoDelegate != null) && (aSinkHelper.m_CreacionNuevoElementoDelegate.Equals(handler)))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(aSinkHelper.m_dwCookie);
                        if (count == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
            }
        }

        /// <summary>
        /// Subscribes a PeticionBorrado handler. Its sink forwards one int by reference.
        /// </summary>
        public void add_PeticionBorrado(__Esquema_PeticionBorradoEventHandler handler)
        {
            lock (this)
            {
                if (m_ConnectionPoint == null)
                    Init();

                __Esquema_SinkHelper aSinkHelper = new __Esquema_SinkHelper();
                Int32 cookie;
                m_ConnectionPoint.Advise(aSinkHelper, out cookie);
                aSinkHelper.m_dwCookie = cookie;
                aSinkHelper.m_PeticionBorradoDelegate = handler;
                m_aEventSinkHelpers.Add(aSinkHelper);
            }
        }

        /// <summary>
        /// Removes one PeticionBorrado sink, and releases the point when it was the only sink left.
        /// </summary>
        public void remove_PeticionBorrado(__Esquema_PeticionBorradoEventHandler handler)
        {
            lock (this)
            {
                if (m_aEventSinkHelpers == null)
                    return;

                Int32 count = m_aEventSinkHelpers.Count;
                Int32 index;
                for (index = 0; index < count; index++)
                {
                    __Esquema_SinkHelper aSinkHelper = (__Esquema_SinkHelper)m_aEventSinkHelpers[index];
                    if ((aSinkHelper.m_PeticionBorradoDelegate != null) && (aSinkHelper.m_PeticionBorradoDelegate.Equals(handler)))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(aSinkHelper.m_dwCookie);
                        if (count == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
            }
        }

        /// <summary>
        /// Subscribes an EditarElemento handler with the same one-int shape.
        /// </summary>
        public void add_EditarElemento(__Esquema_EditarElementoEventHandler handler)
        {
            lock (this)
            {
                if (m_ConnectionPoint == null)
                    Init();

                __Esquema_SinkHelper aSinkHelper = new __Esquema_SinkHelper();
                Int32 cookie;
                m_ConnectionPoint.Advise(aSinkHelper, out cookie);
                aSinkHelper.m_dwCookie = cookie;
                aSinkHelper.m_EditarElementoDelegate = handler;
                m_aEventSinkHelpers.Add(aSinkHelper);
            }
        }

        /// <summary>
        /// Matches on m_EditarElementoDelegate and stops at the first hit.
        /// </summary>
        public void remove_EditarElemento(__Esquema_EditarElementoEventHandler handler)
        {
            lock (this)
            {
                if (m_aEventSinkHelpers == null)
                    return;

                Int32 count = m_aEventSinkHelpers.Count;
                Int32 index;
                for (index = 0; index < count; index++)
                {
                    __Esquema_SinkHelper aSinkHelper = (__Esquema_SinkHelper)m_aEventSinkHelpers[index];
                    if ((aSinkHelper.m_EditarElementoDelegate != null) && (aSinkHelper.m_EditarElementoDelegate.Equals(handler)))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(aSinkHelper.m_dwCookie);
                        if (count == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
            }
        }

        /// <summary>
        /// Subscribes an ElementoSeleccionado handler with its own sink and cookie.
        /// </summary>
        public void add_ElementoSeleccionado(__Esquema_ElementoSeleccionadoEventHandler handler)
        {
            lock (this)
            {
                if (m_ConnectionPoint == null)
                    Init();

                __Esquema_SinkHelper aSinkHelper = new __Esquema_SinkHelper();
                Int32 cookie;
                m_ConnectionPoint.Advise(aSinkHelper, out cookie);
                aSinkHelper.m_dwCookie = cookie;
                aSinkHelper.m_ElementoSeleccionadoDelegate = handler;
                m_aEventSinkHelpers.Add(aSinkHelper);
            }
        }

        /// <summary>
        /// Removes the first ElementoSeleccionado sink whose delegate equals the handler.
        /// </summary>
        public void remove_ElementoSeleccionado(__Esquema_ElementoSeleccionadoEventHandler handler)
        {
            lock (this)
            {
                if (m_aEventSinkHelpers == null)
                    return;

                Int32 count = m_aEventSinkHelpers.Count;
                Int32 index;
                for (index = 0; index < count; index++)
                {
                    __Esquema_SinkHelper aSinkHelper = (__Esquema_SinkHelper)m_aEventSinkHelpers[index];
                    if ((aSinkHelper.m_ElementoSeleccionadoDelegate != null) && (aSinkHelper.m_ElementoSeleccionadoDelegate.Equals(handler)))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(aSinkHelper.m_dwCookie);
                        if (count == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
            }
        }

        /// <summary>
        /// Subscribes an AdjuntarArchivo handler. Its sink forwards one int by reference.
        /// </summary>
        public void add_AdjuntarArchivo(__Esquema_AdjuntarArchivoEventHandler handler)
        {
            lock (this)
            {
                if (m_ConnectionPoint == null)
                    Init();

                __Esquema_SinkHelper aSinkHelper = new __Esquema_SinkHelper();
                Int32 cookie;
                m_ConnectionPoint.Advise(aSinkHelper, out cookie);
                aSinkHelper.m_dwCookie = cookie;
                aSinkHelper.m_AdjuntarArchivoDelegate = handler;
                m_aEventSinkHelpers.Add(aSinkHelper);
            }
        }

        /// <summary>
        /// Matches on m_AdjuntarArchivoDelegate. The release rule on count == 1 is the same as in
        /// every other remove method.
        /// </summary>
        public void remove_AdjuntarArchivo(__Esquema_AdjuntarArchivoEventHandler handler)
        {
            lock (this)
            {
                if (m_aEventSinkHelpers == null)
                    return;

                Int32 count = m_aEventSinkHelpers.Count;
                Int32 index;
                for (index = 0; index < count; index++)
                {
                    __Esquema_SinkHelper aSinkHelper = (__Esquema_SinkHelper)m_aEventSinkHelpers[index];
                    if ((aSinkHelper.m_AdjuntarArchivoDelegate != null) && (aSinkHelper.m_AdjuntarArchivoDelegate.Equals(handler)))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(aSinkHelper.m_dwCookie);
                        if (count == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
            }
        }

        /// <summary>
        /// Subscribes an AdjuntarVer handler with its own sink and cookie.
        /// </summary>
        public void add_AdjuntarVer(__Esquema_AdjuntarVerEventHandler handler)
        {
            lock (this)
            {
                if (m_ConnectionPoint == null)
                    Init();

                __Esquema_SinkHelper aSinkHelper = new __Esquema_SinkHelper();
                Int32 cookie;
                m_ConnectionPoint.Advise(aSinkHelper, out cookie);
                aSinkHelper.m_dwCookie = cookie;
                aSinkHelper.m_AdjuntarVerDelegate = handler;
                m_aEventSinkHelpers.Add(aSinkHelper);
            }
        }

        /// <summary>
        /// Removes the first AdjuntarVer sink whose delegate equals the handler, and releases the
        /// point if it was the last sink.
        /// </summary>
        public void remove_AdjuntarVer(__Esquema_AdjuntarVerEventHandler handler)
        {
            lock (this)
            {
                if (m_aEventSinkHelpers == null)
                    return;

                Int32 count = m_aEventSinkHelpers.Count;
                Int32 index;
                for (index = 0; index < count; index++)
                {
                    __Esquema_SinkHelper aSinkHelper = (__Esquema_SinkHelper)m_aEventSinkHelpers[index];
                    if ((aSinkHelper.m_AdjuntarVerDelegate != null) && (aSinkHelper.m_AdjuntarVerDelegate.Equals(handler)))
                    {
                        m_aEventSinkHelpers.RemoveAt(index);
                        m_ConnectionPoint.Unadvise(aSinkHelper.m_dwCookie);
                        if (count == 1)
                        {
                            Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }
                        break;
                    }
                }
            }
        }

        /// <summary>
        /// Explicit implementations of the event interface's events. The += and -= operators on a
        /// reference typed as that interface go to the matching add_ and remove_ method, so every
        /// subscription shares the one lock and sink list.
        /// </summary>
        event __Esquema_ClickEventHandler __Esquema_Event.Click { add { add_Click(value); } remove { remove_Click(value); } }
        event __Esquema_DblClickEventHandler __Esquema_Event.DblClick { add { add_DblClick(value); } remove { remove_DblClick(value); } }
        event __Esquema_KeyDownEventHandler __Esquema_Event.KeyDown { add { add_KeyDown(value); } remove { remove_KeyDown(value); } }
        event __Esquema_KeyPressEventHandler __Esquema_Event.KeyPress { add { add_KeyPress(value); } remove { remove_KeyPress(value); } }
        event __Esquema_MouseDownEventHandler __Esquema_Event.MouseDown { add { add_MouseDown(value); } remove { remove_MouseDown(value); } }
        event __Esquema_MouseMoveEventHandler __Esquema_Event.MouseMove { add { add_MouseMove(value); } remove { remove_MouseMove(value); } }
        event __Esquema_MouseUpEventHandler __Esquema_Event.MouseUp { add { add_MouseUp(value); } remove { remove_MouseUp(value); } }
        event __Esquema_KeyUpEventHandler __Esquema_Event.KeyUp { add { add_KeyUp(value); } remove { remove_KeyUp(value); } }
        event __Esquema_CreacionNuevoElementoEventHandler __Esquema_Event.CreacionNuevoElemento { add { add_CreacionNuevoElemento(value); } remove { remove_CreacionNuevoElemento(value); } }
        event __Esquema_PeticionBorradoEventHandler __Esquema_Event.PeticionBorrado { add { add_PeticionBorrado(value); } remove { remove_PeticionBorrado(value); } }
        event __Esquema_EditarElementoEventHandler __Esquema_Event.EditarElemento { add { add_EditarElemento(value); } remove { remove_EditarElemento(value); } }
        event __Esquema_ElementoSeleccionadoEventHandler __Esquema_Event.ElementoSeleccionado { add { add_ElementoSeleccionado(value); } remove { remove_ElementoSeleccionado(value); } }
        event __Esquema_AdjuntarArchivoEventHandler __Esquema_Event.AdjuntarArchivo { add { add_AdjuntarArchivo(value); } remove { remove_AdjuntarArchivo(value); } }
        event __Esquema_AdjuntarVerEventHandler __Esquema_Event.AdjuntarVer { add { add_AdjuntarVer(value); } remove { remove_AdjuntarVer(value); } }

        /// <summary>
        /// Stores the source object as its connection point container. The cast throws
        /// InvalidCastException if the object does not support IConnectionPointContainer. No
        /// connection is made until the first handler is added.
        /// </summary>
        public __Esquema_EventProvider(Object container)
        {
            m_ConnectionPointContainer = (IConnectionPointContainer)container;
        }

        /// <summary>
        /// Runs only if Dispose has not suppressed it. Sinks still advised are disconnected and the
        /// connection point is released when the provider is collected.
        /// </summary>
        ~__Esquema_EventProvider()
        {
            ReleaseConnectionPoint();
        }

        /// <summary>
        /// Unadvises every sink still connected and releases the connection point.
        /// </summary>
        private void ReleaseConnectionPoint()
        {
            // Uses the same lock as add and remove. The null check makes a second call return at
            // once, whether it comes from a repeated Dispose or from the finalizer after Dispose.
            lock (this)
            {
                if (m_ConnectionPoint == null)
                    return;
                // Each remaining sink is unadvised with its own cookie before the connection point
                // is released, because Unadvise is called on that point.
                foreach (__Esquema_SinkHelper aSinkHelper in m_aEventSinkHelpers)
                    m_ConnectionPoint.Unadvise(aSinkHelper.m_dwCookie);
                // Decrements the reference count of the runtime wrapper. Both fields are then
                // cleared, so a later add would call Init and start a new connection.
                Marshal.ReleaseComObject(m_ConnectionPoint);
                m_ConnectionPoint = null;
                m_aEventSinkHelpers = null;
            }
        }

        /// <summary>
        /// Releases the connection without waiting for the finalizer. Handlers still subscribed
        /// stop receiving events from this point on.
        /// </summary>
        public void Dispose()
        {
            ReleaseConnectionPoint();
            // Keeps the runtime from calling the finalizer again after the release has already run
            // here.
            GC.SuppressFinalize(this);
        }
    }
}
