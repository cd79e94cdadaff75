namespace AxR1AXCTRLLib
{
    using System;
    using System.ComponentModel;
    using System.Reflection;
    using System.Windows.Forms;
    using R1AXCTRLLib;

    /// <summary>
    /// Arguments of the control's OnReflectionEvent: the event number and its text.
    /// </summary>
    public class _R1winEvents_OnReflectionEventEvent
    {
        public int v1;
        public string v2;

        public _R1winEvents_OnReflectionEventEvent(int v1, string v2)
        {
            this.v1 = v1;
            this.v2 = v2;
        }
    }

    public delegate void _R1winEvents_OnReflectionEventEventHandler(object sender, _R1winEvents_OnReflectionEventEvent e);

    /// <summary>
    /// Windows Forms wrapper of the terminal control. There is no ActiveX here: the control object
    /// is created by its ProgId, as CreateObject does, and reached through IR1winCtrl. When that
    /// object is itself a Control, it is shown filling this one.
    /// </summary>
    [DesignTimeVisible(true)]
    public class AxR1winCtrl : Control, ISupportInitialize
    {
        /// <summary>ProgId of the terminal control object.</summary>
        public const string ProgId = "R1AXCTRL.R1winCtrl";
        /// <summary>Assembly loaded when no loaded assembly holds a class with that ProgId.</summary>
        public const string ProgIdAssembly = "Reflection";

        private IR1winCtrl ocx;
        private AxR1winCtrlEventMulticaster eventMulticaster;
        private AxHost.State ocxState;

        public event _R1winEvents_OnReflectionEventEventHandler OnReflectionEvent;

        public AxR1winCtrl()
        {
            this.ocx = (IR1winCtrl)CreateByProgId(ProgId, ProgIdAssembly);
            this.eventMulticaster = new AxR1winCtrlEventMulticaster(this);
            ((_R1winEvents_Event)this.ocx).OnReflectionEvent += this.eventMulticaster.OnReflectionEvent;
            Control window = this.ocx as Control;
            if (window != null)
            {
                window.Dock = DockStyle.Fill;
                this.Controls.Add(window);
            }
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

        public virtual object GetActiveSession()
        {
            return this.ocx.GetActiveSession();
        }

        public virtual void RunMacro(string macroName, object macroData)
        {
            this.ocx.RunMacro(macroName, macroData);
        }

        public virtual void Command(string commands)
        {
            this.ocx.Command(commands);
        }

        internal void RaiseOnOnReflectionEvent(object sender, _R1winEvents_OnReflectionEventEvent e)
        {
            _R1winEvents_OnReflectionEventEventHandler handler = this.OnReflectionEvent;
            if (handler != null) handler(sender, e);
        }

        protected override void OnGotFocus(EventArgs e)
        {
            base.OnGotFocus(e);
            if (this.Controls.Count > 0) this.Controls[0].Focus();
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && this.ocx != null)
            {
                ((_R1winEvents_Event)this.ocx).OnReflectionEvent -= this.eventMulticaster.OnReflectionEvent;
                this.ocx = null;
            }
            base.Dispose(disposing);
        }
    }
}
