/*
 * Declares the terminal control's COM coclass interface and the managed plumbing behind its
 * OnReflectionEvent. When a handler is added to the event, _R1winEvents_EventProvider looks up the
 * _R1winEvents connection point on the control, on first use only, and advises a new sink that
 * carries the handler. Removing a handler unadvises its sink. Removing the last one releases the
 * connection point, so a later add looks it up again.
 */
namespace R1AXCTRLLib
{
    using System;
    using System.Collections;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;

    /// <summary>
    /// The control's coclass interface: the IR1winCtrl methods and the OnReflectionEvent event.
    /// </summary>
    [ComImport, Guid("15B168AA-AD3C-11D1-A8D8-00A0C9200E61"), CoClass(typeof(R1winCtrlClass))]
    public interface R1winCtrl : IR1winCtrl, _R1winEvents_Event
    {
    }

    /// <summary>
    /// Managed view of the control's outgoing _R1winEvents interface.
    /// </summary>
    [ComVisible(false), ComEventInterface(typeof(_R1winEvents), typeof(_R1winEvents_EventProvider))]
    public interface _R1winEvents_Event
    {
        event _R1winEvents_OnReflectionEventEventHandler OnReflectionEvent;
    }

    /// <summary>
    /// Advises one _R1winEvents_SinkHelper on the control's connection point per handler added,
    /// and unadvises it again when the handler is removed.
    /// </summary>
    internal sealed class _R1winEvents_EventProvider : _R1winEvents_Event, IDisposable
    {
        private IConnectionPointContainer m_ConnectionPointContainer;
        private IConnectionPoint m_ConnectionPoint;
        private ArrayList m_aEventSinkHelpers;

        public _R1winEvents_EventProvider(object container)
        {
            // The cast throws when the object passed has no connection points. The container is
            // kept for the lazy lookup in Init.
            this.m_ConnectionPointContainer = (IConnectionPointContainer)container;
        }

        private void Init()
        {
            Guid iid = typeof(_R1winEvents).GUID;
            this.m_ConnectionPointContainer.FindConnectionPoint(ref iid, out this.m_ConnectionPoint);
            this.m_aEventSinkHelpers = new ArrayList();
        }

        public event _R1winEvents_OnReflectionEventEventHandler OnReflectionEvent
        {
            add
            {
                lock (this)
                {
                    // The connection point is looked up on the first add, and again after Dispose
                    // has cleared it.
                    if (this.m_ConnectionPoint == null) this.Init();
                    _R1winEvents_SinkHelper sink = new _R1winEvents_SinkHelper();
                    // Each add advises its own sink, so the same handler added twice gets two
                    // cookies and needs two removes.
                    this.m_ConnectionPoint.Advise(sink, out sink.m_dwCookie);
                    sink.m_OnReflectionEventDelegate = value;
                    this.m_aEventSinkHelpers.Add(sink);
                }
            }
            remove
            {
                lock (this)
                {
                    // The list is null before any add and after Dispose, so a remove at those
                    // times does nothing.
                    if (this.m_aEventSinkHelpers == null) return;
                    foreach (_R1winEvents_SinkHelper sink in this.m_aEventSinkHelpers)
                    {
                        if (sink.m_OnReflectionEventDelegate != null && sink.m_OnReflectionEventDelegate.Equals(value))
                        {
                            this.m_aEventSinkHelpers.Remove(sink);
                            this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                            if (this.m_aEventSinkHelpers.Count == 0) this.Dispose();
                            // The loop must end here because the list was just changed, and
                            // enumerating it further would throw.
                            break;
                        }
                    }
                }
            }
        }

        public void Dispose()
        {
            lock (this)
            {
                // Returns when nothing is advised or Dispose has already run, so calling it twice
                // does nothing.
                if (this.m_ConnectionPoint == null) return;
                foreach (_R1winEvents_SinkHelper sink in this.m_aEventSinkHelpers)
                    this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                this.m_ConnectionPoint = null;
                this.m_aEventSinkHelpers = null;
            }
        }
    }
}
