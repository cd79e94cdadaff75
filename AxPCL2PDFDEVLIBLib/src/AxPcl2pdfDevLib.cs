namespace AxPCL2PDFDEVLIBLib
{
    using System;
    using System.ComponentModel;
    using System.Reflection;
    using System.Windows.Forms;
    using PCL2PDFDEVLIBLib;

    /// <summary>
    /// Arguments of the converter's PageEnd event: the page just finished and the characters read.
    /// </summary>
    public class _DPcl2pdfDevLibEvents_PageEndEvent
    {
        public int curPage;
        public int charsRead;

        public _DPcl2pdfDevLibEvents_PageEndEvent(int curPage, int charsRead)
        {
            this.curPage = curPage;
            this.charsRead = charsRead;
        }
    }

    public delegate void _DPcl2pdfDevLibEvents_PageEndEventHandler(object sender, _DPcl2pdfDevLibEvents_PageEndEvent e);

    /// <summary>
    /// Windows Forms wrapper of the PCL to PDF converter control. There is no ActiveX here: the
    /// converter object is created by its ProgId, as CreateObject does, and reached through
    /// PCL2PDFDEVLIBLib.Pcl2pdfDevLib. It has no window of its own.
    /// </summary>
    public class AxPcl2pdfDevLib : Control, ISupportInitialize
    {
        /// <summary>ProgId of the converter object.</summary>
        public const string ProgId = "PCL2PDFDEVLIB.Pcl2pdfDevLib";
        /// <summary>Assembly loaded when no loaded assembly holds a class with that ProgId.</summary>
        public const string ProgIdAssembly = "Pcl2Pdf";

        private Pcl2pdfDevLib ocx;
        private AxPcl2pdfDevLibEventMulticaster eventMulticaster;
        private AxHost.State ocxState;

        public event _DPcl2pdfDevLibEvents_PageEndEventHandler PageEnd;

        public AxPcl2pdfDevLib()
        {
            this.ocx = (Pcl2pdfDevLib)CreateByProgId(ProgId, ProgIdAssembly);
            this.eventMulticaster = new AxPcl2pdfDevLibEventMulticaster(this);
            this.ocx.PageEnd += this.eventMulticaster.PageEnd;
        }

        /// <summary>
        /// Creates the object whose class carries the ProgId; when none of the loaded assemblies
        /// holds it, loads the named assembly and tries again.
        /// </summary>
        internal static object CreateByProgId(string progId, string assemblyName)
        {
            try
            {
                return Microsoft.VisualBasic.Interaction.CreateObject(progId, "");
            }
            catch (Exception)
            {
                Assembly.Load(assemblyName);
                return Microsoft.VisualBasic.Interaction.CreateObject(progId, "");
            }
        }

        /// <summary>Saved state of the ActiveX control; kept, not used.</summary>
        [Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public AxHost.State OcxState
        {
            get { return this.ocxState; }
            set { this.ocxState = value; }
        }

        public void BeginInit() { }

        public void EndInit() { }

        public virtual string Compression { get { return this.ocx.Compression; } set { this.ocx.Compression = value; } }

        public virtual bool MultipleMaster { get { return this.ocx.MultipleMaster; } set { this.ocx.MultipleMaster = value; } }

        public virtual string DocInfoTitle { get { return this.ocx.DocInfoTitle; } set { this.ocx.DocInfoTitle = value; } }

        public virtual string Options { get { return this.ocx.Options; } set { this.ocx.Options = value; } }

        public virtual string PageSize { get { return this.ocx.PageSize; } set { this.ocx.PageSize = value; } }

        public virtual string GetVersion() { return this.ocx.GetVersion(); }

        public virtual int ConvertPcl2Pdf(string inPclFilename, string outPdfFilename)
        {
            return this.ocx.ConvertPcl2Pdf(inPclFilename, outPdfFilename);
        }

        public virtual void StopProcessing() { this.ocx.StopProcessing(); }

        public virtual void ResetDefaults() { this.ocx.ResetDefaults(); }

        public virtual void UseMutexWithTimeout(uint dwMilliseconds) { this.ocx.UseMutexWithTimeout(dwMilliseconds); }

        public virtual void AddPrecompilationFormId(int formId) { this.ocx.AddPrecompilationFormId(formId); }

        public virtual void AboutBox() { this.ocx.AboutBox(); }

        internal void RaiseOnPageEnd(object sender, _DPcl2pdfDevLibEvents_PageEndEvent e)
        {
            _DPcl2pdfDevLibEvents_PageEndEventHandler handler = this.PageEnd;
            if (handler != null) handler(sender, e);
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && this.ocx != null)
            {
                this.ocx.PageEnd -= this.eventMulticaster.PageEnd;
                this.ocx = null;
            }
            base.Dispose(disposing);
        }
    }
}
