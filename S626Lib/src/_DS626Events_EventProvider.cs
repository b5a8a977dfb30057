/*
 * Bridges COM connection-point events from a COM source object to .NET event subscribers. The
 * constructor keeps the source's connection-point container. The first handler added to any of the
 * three events looks up the connection point, and each added handler gets its own sink object
 * advised on that point, with the returned cookie kept in the sink. Removing a handler finds its
 * sink and unadvises it; if it was the last sink, the connection point is released and the list
 * dropped, so a later add starts over. All add and remove work is serialized by locking the
 * provider instance.
 */
namespace S626Lib
{
    using System;
    using System.Collections;
    using System.Reflection;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    using System.Threading;

    internal sealed partial class _DS626Events_EventProvider : _DS626Events_Event, IDisposable
    {
        /// <summary>
        /// Supplied by the constructor and must be set before Init runs; it is used only to look up
        /// the connection point.
        /// </summary>
        private IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Null until the first handler is added and again after the last one is removed; add uses
        /// null to decide whether to call Init.
        /// </summary>
        private IConnectionPoint m_ConnectionPoint;
        /// <summary>
        /// Holds one sink per added handler across all three events; it is created by Init and set
        /// to null together with the connection point.
        /// </summary>
        private ArrayList m_aEventSinkHelpers;

        private void Init()
        {
            IConnectionPoint ppcp = null;
            // Interface ID of the outgoing event interface, passed to FindConnectionPoint.
            Guid riid = new Guid(new byte[] { 
                0xfc, 0x5c, 0x66, 0xc8, 0xa3, 0x4a, 0xa1, 0x4f, 0xa5, 0xae, 0xfe, 0, 0xb9, 0x9b, 0x2b, 0x87
             });
            this.m_ConnectionPointContainer.FindConnectionPoint(ref riid, out ppcp);
            this.m_ConnectionPoint = ppcp;
            // A fresh list is started on each Init, matching the newly found connection point.
            this.m_aEventSinkHelpers = new ArrayList();
        }

        public event _DS626Events_DIOEdgeCaptureEventHandler DIOEdgeCapture
        {
            add
            {
                // Locks on the provider so concurrent adds and removes cannot both call Init or
                // interleave list updates.
                Monitor.Enter(this);
                try
                {
                    _DS626Events_SinkHelper item;
                    if (this.m_ConnectionPoint == null)
                    {
                        this.Init();
                    }
                    item = new _DS626Events_SinkHelper();
                    int pdwCookie = 0;
                    // Each handler gets its own Advise, so two handlers mean two sinks and two
                    // callbacks from the source per event; the cookie identifies this connection
                    // for Unadvise.
                    this.m_ConnectionPoint.Advise(item, out pdwCookie);
                    item.m_dwCookie = pdwCookie;
                    // Only this event's delegate is set, so the sink's other two callbacks do
                    // nothing.
                    item.m_DIOEdgeCaptureDelegate = value;
                    this.m_aEventSinkHelpers.Add(item);
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
            remove
            {
                Monitor.Enter(this);
                try
                {
                    // Null when no handler is currently registered, in which case remove does
                    // nothing.
                    if (this.m_aEventSinkHelpers != null)
                    {
                        // Count is taken before removal, so a count of one below means the list is
                        // now empty.
                        int count = this.m_aEventSinkHelpers.Count;
                        for (int i = 0; i < count; i++)
                        {
                            _DS626Events_SinkHelper item = (_DS626Events_SinkHelper) this.m_aEventSinkHelpers[i];
                            // Delegate equality compares target and method, so passing an equal
                            // delegate detaches the first matching sink; a handler added twice
                            // needs two removes.
                            if ((item.m_DIOEdgeCaptureDelegate != null) && item.m_DIOEdgeCaptureDelegate.Equals(value))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(item.m_dwCookie);
                                // Releasing the connection point and nulling both fields returns
                                // the provider to its initial state, so the next add runs Init
                                // again.
                                if (count == 1)
                                {
                                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                // Stops after the first match; continuing would also index past
                                // the shortened list.
                                break;
                            }
                        }
                    }
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Same add and remove pattern as DIOEdgeCapture, but the handler goes into the sink's
        /// index-capture field.
        /// </summary>
        public event _DS626Events_IndexCaptureEventHandler IndexCapture
        {
            add
            {
                Monitor.Enter(this);
                try
                {
                    _DS626Events_SinkHelper item;
                    if (this.m_ConnectionPoint == null)
                    {
                        this.Init();
                    }
                    item = new _DS626Events_SinkHelper();
                    int pdwCookie = 0;
                    this.m_ConnectionPoint.Advise(item, out pdwCookie);
                    item.m_dwCookie = pdwCookie;
                    item.m_IndexCaptureDelegate = value;
                    this.m_aEventSinkHelpers.Add(item);
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
            remove
            {
                Monitor.Enter(this);
                try
                {
                    if (this.m_aEventSinkHelpers != null)
                    {
                        int count = this.m_aEventSinkHelpers.Count;
                        for (int i = 0; i < count; i++)
                        {
                            _DS626Events_SinkHelper item = (_DS626Events_SinkHelper) this.m_aEventSinkHelpers[i];
                            if ((item.m_IndexCaptureDelegate != null) && item.m_IndexCaptureDelegate.Equals(value))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(item.m_dwCookie);
                                if (count == 1)
                                {
                                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                        }
                    }
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Same pattern again, using the sink's overflow-capture field.
        /// </summary>
        public event _DS626Events_OverflowCaptureEventHandler OverflowCapture
        {
            add
            {
                Monitor.Enter(this);
                try
                {
                    _DS626Events_SinkHelper item;
                    if (this.m_ConnectionPoint == null)
                    {
                        this.Init();
                    }
                    item = new _DS626Events_SinkHelper();
                    int pdwCookie = 0;
                    this.m_ConnectionPoint.Advise(item, out pdwCookie);
                    item.m_dwCookie = pdwCookie;
                    item.m_OverflowCaptureDelegate = value;
                    this.m_aEventSinkHelpers.Add(item);
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
            remove
            {
                Monitor.Enter(this);
                try
                {
                    if (this.m_aEventSinkHelpers != null)
                    {
                        int count = this.m_aEventSinkHelpers.Count;
                        for (int i = 0; i < count; i++)
                        {
                            _DS626Events_SinkHelper item = (_DS626Events_SinkHelper) this.m_aEventSinkHelpers[i];
                            if ((item.m_OverflowCaptureDelegate != null) && item.m_OverflowCaptureDelegate.Equals(value))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(item.m_dwCookie);
                                if (count == 1)
                                {
                                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                        }
                    }
                }
                finally
                {
                    Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// The cast throws InvalidCastException if the object does not implement
        /// IConnectionPointContainer; no connection is made until a handler is added.
        /// </summary>
        public _DS626Events_EventProvider(object pointContainer)
        {
            this.m_ConnectionPointContainer = (IConnectionPointContainer) pointContainer;
        }

        public void Dispose()
        {
            // Finalize is invoked through reflection, then finalization is suppressed so the
            // garbage collector does not run it again for this instance.
            typeof(object).GetMethod("Finalize", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(this, null);
            GC.SuppressFinalize(this);
        }
    }
}
