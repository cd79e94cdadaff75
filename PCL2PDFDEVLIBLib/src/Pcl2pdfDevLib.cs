namespace PCL2PDFDEVLIBLib
{
    using System;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The control's default interface: the conversion methods of _DPcl2pdfDevLib plus the
    /// properties that the report queue sets before each conversion.
    /// </summary>
    [ComImport]
    [Guid("708FC610-F129-11D3-844D-0080C88C9740")]
    [CoClass(typeof(Pcl2pdfDevLibClass))]
    public interface Pcl2pdfDevLib : _DPcl2pdfDevLib, _DPcl2pdfDevLibEvents_Event
    {
        string Compression { get; set; }
        bool MultipleMaster { get; set; }
        string DocInfoTitle { get; set; }
        string Options { get; set; }
        string PageSize { get; set; }
    }

    /// <summary>
    /// Managed view of the outgoing event interface, served by _DPcl2pdfDevLibEvents_EventProvider.
    /// </summary>
    [ComVisible(false)]
    [ComEventInterface(typeof(_DPcl2pdfDevLibEvents), typeof(_DPcl2pdfDevLibEvents_EventProvider))]
    public interface _DPcl2pdfDevLibEvents_Event
    {
        event _DPcl2pdfDevLibEvents_PageEndEventHandler PageEnd;
    }

    sealed internal partial class _DPcl2pdfDevLibEvents_EventProvider
    {
#pragma warning disable 0465
        /// <summary>
        /// Unadvises every sink still connected and releases the connection point; Dispose calls it.
        /// </summary>
        public void Finalize()
        {
            lock (this)
            {
                if (this.m_ConnectionPoint == null) return;
                foreach (_DPcl2pdfDevLibEvents_SinkHelper sink in this.m_aEventSinkHelpers)
                    this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                this.m_ConnectionPoint = null;
                this.m_aEventSinkHelpers = null;
            }
        }
#pragma warning restore 0465
    }
}
