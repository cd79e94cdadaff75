/*
 * Receives PageEnd callbacks through the _DPcl2pdfDevLibEvents interface, packs the page number
 * and character count into a _DPcl2pdfDevLibEvents_PageEndEvent, and forwards it to the owning
 * AxPcl2pdfDevLib.
 */
#pragma warning disable 1591

namespace AxPCL2PDFDEVLIBLib {
    
    
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class AxPcl2pdfDevLibEventMulticaster : PCL2PDFDEVLIBLib._DPcl2pdfDevLibEvents {
        private AxPcl2pdfDevLib parent;
        
        public AxPcl2pdfDevLibEventMulticaster(AxPcl2pdfDevLib parent) {
            this.parent = parent;
        }
        
        public virtual void PageEnd(int curPage, int charsRead) {
            _DPcl2pdfDevLibEvents_PageEndEvent e = new _DPcl2pdfDevLibEvents_PageEndEvent(curPage, charsRead);
            // The parent control, not this multicaster, is passed as the event sender.
            this.parent.RaiseOnPageEnd(this.parent, e);
        }
    }
}

#pragma warning restore 1591
