/*
 * Connects .NET handlers to a COM object's PageEnd event through COM connection points. The
 * constructor only stores the container, and the first handler added calls Init, which looks up
 * the connection point for a fixed event interface ID and creates the helper list. Each added
 * handler gets its own sink helper, advised separately so that its cookie can later be unadvised.
 * Removing the last handler releases the connection point and clears the list, so a later add runs
 * Init again. Add and remove both lock on the instance.
 */
namespace PCL2PDFDEVLIBLib
{
    sealed internal partial class _DPcl2pdfDevLibEvents_EventProvider : _DPcl2pdfDevLibEvents_Event, System.IDisposable
    {
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Holds one sink helper per added handler, in add order. It is null until Init runs and
        /// becomes null again after the last handler is removed.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
        /// <summary>
        /// Relies on the container stored by the constructor.
        /// </summary>
        private void Init()
        {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint pCP = null;
            System.Guid m_uuidDIID = new System.Guid(new byte[] {(byte)17, (byte)198, (byte)143, (byte)112, (byte)41, (byte)241, (byte)211, (byte)17, (byte)132, (byte)77, (byte)0, (byte)128, (byte)200, (byte)140, (byte)151, (byte)64});
            this.m_ConnectionPointContainer.FindConnectionPoint(ref m_uuidDIID, out pCP);
            this.m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)pCP;
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        public event _DPcl2pdfDevLibEvents_PageEndEventHandler PageEnd
        {
            add
            {
                lock (this)
                {
                    // This is null before the first add and again after the last remove, so this
                    // check re-creates the connection point and an empty list.
                    if (this.m_ConnectionPoint == null)
                    {
                        this.Init();
                    }
                    PCL2PDFDEVLIBLib._DPcl2pdfDevLibEvents_SinkHelper _DPcl2pdfDevLibEvents_sinkHelper = new PCL2PDFDEVLIBLib._DPcl2pdfDevLibEvents_SinkHelper();
                    int cookie = 0;
                    // Advise returns a cookie for this sink. It is kept on the helper because
                    // Unadvise needs it.
                    this.m_ConnectionPoint.Advise((object)_DPcl2pdfDevLibEvents_sinkHelper, out cookie);
                    _DPcl2pdfDevLibEvents_sinkHelper.m_dwCookie = cookie;
                    _DPcl2pdfDevLibEvents_sinkHelper.m_PageEndDelegate = value;
                    this.m_aEventSinkHelpers.Add((object)_DPcl2pdfDevLibEvents_sinkHelper);
                }
            }
            remove
            {
                lock (this)
                {
                    if (this.m_aEventSinkHelpers != null)
                    {
                        int count = this.m_aEventSinkHelpers.Count;
                        int index = 0;
                        if (0 < count)
                        {
                            do
                            {
                                PCL2PDFDEVLIBLib._DPcl2pdfDevLibEvents_SinkHelper _DPcl2pdfDevLibEvents_sinkHelper = (PCL2PDFDEVLIBLib._DPcl2pdfDevLibEvents_SinkHelper)this.m_aEventSinkHelpers[index];
                                // Only the first helper whose delegate equals the removed one is
                                // detached. If none matches, the loop runs to count and nothing
                                // changes.
                                if (_DPcl2pdfDevLibEvents_sinkHelper.m_PageEndDelegate != null && _DPcl2pdfDevLibEvents_sinkHelper.m_PageEndDelegate.Equals((object)value))
                                {
                                    this.m_aEventSinkHelpers.RemoveAt(index);
                                    this.m_ConnectionPoint.Unadvise(_DPcl2pdfDevLibEvents_sinkHelper.m_dwCookie);
                                    // count was read before RemoveAt, so a count of 1 means the
                                    // list is now empty. With two handlers, removing one sees
                                    // count 2 and keeps the connection, and removing the other
                                    // sees count 1 and tears it down.
                                    if (count > 1)
                                    {
                                        break;
                                    }
                                    else
                                    {
                                        System.Runtime.InteropServices.Marshal.ReleaseComObject((object)this.m_ConnectionPoint);
                                        this.m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)null;
                                        this.m_aEventSinkHelpers = (System.Collections.ArrayList)null;
                                        break;
                                    }
                                }
                                else
                                {
                                    ++index;
                                }
                            }
                            while (index < count);
                        }
                    }
                }
            }
        }
        /// <summary>
        /// A container that is not an IConnectionPointContainer throws InvalidCastException here.
        /// No connection point is looked up until a handler is added.
        /// </summary>
        public _DPcl2pdfDevLibEvents_EventProvider(object container)
        {
            this.m_ConnectionPointContainer = (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)container;
        }
        public void Dispose()
        {
            this.Finalize();
            System.GC.SuppressFinalize((object)this);
        }
    }
}
