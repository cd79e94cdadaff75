/*
 * Extends any WinForms control with a caption shown in a native comctl32 tooltip window, with the
 * captions kept in a Hashtable keyed by control. The native window is created lazily, parented to
 * the top-level form of a registered control, either when a control's handle appears or when the
 * private Handle property is read. It is torn down and rebuilt as that top-level form's handle is
 * destroyed and recreated. Property setters store their value in a field and push it to the native
 * window only outside design mode and once the window exists; CreateHandle then replays the stored
 * values.
 */
using System;
using System.Drawing;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using System.ComponentModel;
using SelmeZo.NativeWin32;

namespace SelmeZo.WinForms.ExControls
{
	/// <summary>
	/// The ExToolTip provides a mechanism to present simple usage information to the user.
	/// Notably the ExToolTip allows the developer to extend a predefined set of functionality 
	/// so as to allow the toolTip balloon to appear as a traditional tool tip (rectangle) or in balloon form.
	/// </summary>
	[ProvideProperty("ExToolTip", typeof(System.Windows.Forms.Control))]
	[ToolboxBitmap(typeof(System.Windows.Forms.ToolTip))]
	public sealed class ExToolTip : System.ComponentModel.Component , IExtenderProvider
	{
		#region Nested types - ExToolTipWindow

		/// <summary>
		/// NativeWindow subclass that owns the native tooltip HWND and hands every message it
		/// receives back to the owning ExToolTip.
		/// </summary>
		private class ExToolTipWindow : NativeWindow
		{
			private ExToolTip _toolTip;
			
			public ExToolTipWindow(ExToolTip toolTip)
			{
				_toolTip = toolTip;
			}
			/// <summary>
			/// Maintains the window message pump.
			/// </summary>
			/// <param name="m">Message to process.</param>
			protected override void WndProc(ref Message m)
			{
				// With an owner, messages go through ExToolTip.WndProc, which passes them to
				// DefWndProc and so to the tooltip class's own window procedure.
				if (_toolTip != null)
                {
                    _toolTip.WndProc(ref m);
                }
                else
                {
                  	base.WndProc(ref m);
                }

			}
		}
		#endregion
		
		/// <summary>
		/// Selects whether CreateParams and SetStyle add the TTS_BALLOON bit (Balloon) or clear it
		/// (Traditional).
		/// </summary>
		public enum ToolTipStyle
		{
			Traditional, //Old style yellow default tooltip.
			Balloon //Cartoon-type "balloon".
		}
		
		/// <summary>
		/// Values are sent unchanged as the TTM_SETTITLE icon index (0 none, 1 info, 2 warning, 3
		/// error); Icon_16x16_Info is an alias with the same value 1.
		/// </summary>
		public enum ToolTipIcons
		{
			None = 0,
			Info = 1,
			Warning = 2,
			Error = 3,
			Icon_16x16_Info = Info
		}
		
		/// <summary>
		/// Indexed by CommCtrl.ToolTipDelayTimes (0 automatic, 1 reshow, 2 autopop, 3 initial),
		/// hence four slots; values are in milliseconds.
		/// </summary>
		private int[] _delayTimes;
		private bool _active;
		private bool _showAlways;
		private string _title;
		/// <summary>
		/// Null until CreateHandle first runs; afterwards it stays set even when its handle is
		/// destroyed, so IsHandleCreated also checks the handle.
		/// </summary>
		private ExToolTipWindow _window;
		/// <summary>
		/// Maps each extended Control to its caption string; only non-empty captions are stored.
		/// </summary>
		private System.Collections.Hashtable _controls;
		/// <summary>
		/// Cached by the TopLevelControl getter, which also hooks this form's handle events once
		/// when it fills the cache.
		/// </summary>
		private System.Windows.Forms.Control _topLevelControl;
		private ToolTipIcons _icon;
		private ToolTipStyle _style;
		private Color _bkColor;
		private Color _foreColor;
		private bool _mnemonic;
		private int _maxWidth;

		#region Constructors

		/// <summary>
		/// Registers with the designer container after the parameterless constructor has set every
		/// default.
		/// </summary>
		public ExToolTip(System.ComponentModel.IContainer container) : this()
		{
			container.Add(this);
		}
		
		public ExToolTip():base()
		{
			InitializeComponent();
			
			_active = true;
			_delayTimes = new int[4];
			_topLevelControl = null;
			_window = null;
			_controls = new System.Collections.Hashtable(7);
			// Only the automatic delay is seeded; AutoAdjustDelayTimes then derives the other
			// three from it: 500 gives autopop 5000, initial 500 and reshow 100, matching the
			// DefaultValue attributes below.
			_delayTimes[(int)CommCtrl.ToolTipDelayTimes.TTDT_AUTOMATIC] = 500;
			_icon = ToolTipIcons.None;
			_title = String.Empty;
			_style = ToolTipStyle.Balloon;
			_bkColor = SystemColors.Info;
			_foreColor = SystemColors.InfoText;
			_mnemonic = true;
			_maxWidth = 200;
			
			AutoAdjustDelayTimes();
			
		}
		
		#endregion
		
		#region Public Properties
		
		[Description("Determines whether the tool tip has the appearance of a cartoon \"balloon\", with rounded corners and a stem pointing to the item."),
		DefaultValue(ExToolTip.ToolTipStyle.Balloon)]
		public ToolTipStyle Style
		{
			get
			{
				return _style;
			}
			set
			{
				_style = value;
				// Toggles TTS_BALLOON on an existing window; before the window exists the field
				// alone decides the creation style.
				SetStyle();
			}
			
		}
		
		[Description("Determines if the tool tip is active.  A tool tip will only appear if the tool tip has been activated."),
		DefaultValue(true)]
		public bool Active
		{
			get
			{
				return _active;
			}
			set
			{
				_active = value;
				
				SetActive();
			}
		}
		
		[Description("Sets the values of the AutoPopDelay, InitialDelay, and ReshowDelay to their appropriate values."),
		DefaultValue(500)]
		public int AutomaticDelay
		{
			get
			{
				return _delayTimes[(int)CommCtrl.ToolTipDelayTimes.TTDT_AUTOMATIC];
			}
			set
			{
				// Goes through SetDelayTime so the other three delays are recalculated or read
				// back from the native window.
				SetDelayTime(CommCtrl.ToolTipDelayTimes.TTDT_AUTOMATIC, value);
			}
		}
		
		[Description("Determines the length of time the tool tip window remains visible if the pointer is stationary inside a tool tip region."),
		DefaultValue(5000)]
		public int AutoPopupDelay
		{
			get
			{
				return _delayTimes[(int)CommCtrl.ToolTipDelayTimes.TTDT_AUTOPOP];				
			}
			set
			{
				// Negative values are rejected before anything is stored or sent.
				if (value<0)
				{
					throw new System.ArgumentException("The value for this property must be greater than or equal to zero.", "AutoPopupDelay");
				}
				 				
				SetDelayTime(CommCtrl.ToolTipDelayTimes.TTDT_AUTOPOP, value);
			}
		}

		[Description("Determines the length of time the pointer must remain stationary within a tool tip region before the tool tip window appears."),
		DefaultValue(500)]
		public int InitialDelay
		{
			get
			{
				return _delayTimes[(int)CommCtrl.ToolTipDelayTimes.TTDT_INITIAL];
			}
			set
			{
				if (value<0)
				{
					throw new System.ArgumentException("The value for this property must be greater than or equal to zero.", "InitialDelay");
				}
				
				SetDelayTime(CommCtrl.ToolTipDelayTimes.TTDT_INITIAL, value);
			}
		}

		[Description("Determines the length of time it takes for subsequent tool tip windows to appear as the pointer moves from one tool tip region to another."),
		DefaultValue(100)]
		public int ReshowDelay
		{
			get
			{
				return _delayTimes[(int)CommCtrl.ToolTipDelayTimes.TTDT_RESHOW];
			}
			set
			{
				if (value<0)
				{
					throw new System.ArgumentException("The value for this property must be greater than or equal to zero.", "ReshowDelay");
				}
				
				SetDelayTime(CommCtrl.ToolTipDelayTimes.TTDT_RESHOW, value);
			}
		}
		
		[Description("Determines if the tool tip will be displayed always, even if the parent window is not active."),
		DefaultValue(true)]
		public bool ShowAlways
		{
			get
			{
				return _showAlways;
			}
			set
			{
				_showAlways = value;
			}
		}
		
		[Description("Determines the icon that will be displayed along side the tool tip window's title."),
		DefaultValue(ExToolTip.ToolTipIcons.None)]
		public ToolTipIcons Icon
		{
			get
			{
				return _icon;
			}
			set
			{
				_icon = value;
				SetTitle();
			}
		}
		
		[Description("Determines the text that will be displayed along side the tool tip window's icon in bold."),
		DefaultValue("")]
		public string Title
		{
			get
			{
				return _title;
			}
			set
			{
				_title = value;
				SetTitle();
			}
		}
		
		[ExtenderProvidedProperty]
		[DefaultValue("")]
		public string GetExToolTip(Control control)
		{
			// The Hashtable indexer returns null for an unregistered control, which becomes an
			// empty string here.
			if (_controls[control] != null)
			{
				return ((string)(_controls[control]));
			}
			else
			{
				return String.Empty;
			}
		}
		
		[ExtenderProvidedProperty]
		public void SetExToolTip(Control control, string caption)
		{
			if (control == null)
        	{
				throw new ArgumentNullException("control","You must provide a valid instance of a control.");
        	}
			
			// Captured before any change, so the code below can tell a new registration from a
			// caption update.
			bool exists = _controls.ContainsKey(control);
			
			// An empty or null caption unregisters the control: its handlers are detached, its
			// native tool is deleted if both handles exist, and its entry is removed.
			if (caption == null || caption.Length == 0)
			{
				if (!DesignMode)
        		{
					if (exists){
						// Removing a new delegate works because delegates built from the same
						// target and method compare equal.
						control.HandleCreated -= new EventHandler(_controls_HandleCreated);
						control.HandleDestroyed -= new EventHandler(_controls_HandleDestroyed);
						_controls_HandleDestroyed(control, EventArgs.Empty);
					}
        		}
				_controls.Remove(control);
				return;
			}
			
			// Stored first so GetToolInfo, reached through AddTool or the update below, reads the
			// new caption.
			_controls[control] = caption; 

			if (!exists && !DesignMode)
        	{
        		// Handle events keep the native tool in step with the control: added on creation,
        		// deleted on destruction.
        		control.HandleCreated += new EventHandler(_controls_HandleCreated);
        		control.HandleDestroyed += new EventHandler(_controls_HandleDestroyed);
        		
        		if (control.IsHandleCreated){
        			// A control that already has a handle gets its tool at once; AddTool may also
        			// create the tooltip window here.
        			_controls_HandleCreated(control,EventArgs.Empty);
        		}
        		
        		// if the tooltip hasn't been created yet.
        		if (! this.IsHandleCreated){
        			return;
        		}
        	}
			
			// For a control already registered, only the text and rectangle are refreshed; reading
			// Handle creates the tooltip window on demand if it is missing.
			if(exists && !DesignMode){
				CommCtrl.TOOLINFO ti  = GetToolInfo(control);
				User32.SendMessage(this.Handle, (int)CommCtrl.ToolTipMessages.TTM_SETTOOLINFO, 0, ref ti); 
			}
		}
		
		[Description("Determines the tool tip window's background color."),
		DefaultValue(typeof(Color), "Info")]
		public Color BackColor
		{
			get
			{
				return _bkColor;
			}
			set
			{
				_bkColor = value;
				SetBackColor();
			}
		}
				
		[Description("Determines the tool tip window's border (If style is ballon) and text color."),
		DefaultValue(typeof(Color),"InfoText")]
		public Color ForeColor
		{
			get
			{
				return _foreColor;
			}
			set
			{
				_foreColor = value;
				SetTextColor();
			}
		}
		
		[Description("Determines whether or not the system will strip single occurrences of the ampersand (&&) character from the description."), DefaultValue(true)]
		public bool UseMnemonic
		{
			get
			{
				return _mnemonic;
			}
			set
			{
				_mnemonic = value;
				SetMneMonic();
			}
		}
		
		[Description("Determines the tool tip's maximum width before the text is wrapped to a new line."), DefaultValue(200)]
		public int MaxWidth
		{
			get
			{
				return _maxWidth;
			}
			set
			{
				_maxWidth = value;
				SetMaxWidth();
			}
			
		}
		
		#endregion

		#region Private functions

		private void SetMaxWidth()
		{
			if (!DesignMode && IsHandleCreated){
				// Width is passed in pixels as lParam; text wider than this wraps onto new lines.
				User32.SendMessage(this.Handle,(int)CommCtrl.ToolTipMessages.TTM_SETMAXTIPWIDTH,0,_maxWidth);
			}
		}
						
		private void SetMneMonic()
		{
			if (!DesignMode && IsHandleCreated)
			{
				// TTS_NOPREFIX is 0x02; with it set, ampersands are shown literally instead of
				// being stripped.
				int native_mnemonic = (int)CommCtrl.ToolTipStyles.TTS_NOPREFIX;
				int windowStyle = GetStyle();
				
				// GetWindowLong returns 0 on failure, so a zero style is never written back.
				if(windowStyle != 0){
					//Stripping the ampersand means TTS_NOPREFIX must not be set.
					if(UseMnemonic)
						windowStyle &= ~native_mnemonic;
					else
						windowStyle |= native_mnemonic;
				
					// -16 selects the window style; the whole style word is rewritten with just
					// the one bit changed.
					User32.SetWindowLong(Handle, -16 /* GWL_STYLE */, windowStyle);	
				}
			}
		}
		
		private int GetStyle()
		{
			return User32.GetWindowLong(this.Handle, -16 /* GWL_STYLE */);
		}
		
		private void SetStyle()
		{
			if (!DesignMode && IsHandleCreated)
			{
			
				// TTS_BALLOON is 0x40; for example a style of 0x80000081 becomes 0x800000C1 when
				// Balloon is selected.
				int native_balloon = (int)CommCtrl.ToolTipStyles.TTS_BALLOON;
				
				int windowStyle = GetStyle();

				if(windowStyle !=0){
					if (Style == ToolTipStyle.Balloon)
						windowStyle |= native_balloon;
					else
						windowStyle &= ~native_balloon;
				
					User32.SetWindowLong(Handle, -16 /* GWL_STYLE */, windowStyle);
				}		}
		}
		
		private void SetTextColor()
		{
			if (!DesignMode && IsHandleCreated)
			{
				// ToWin32 yields a COLORREF laid out as 0x00BBGGRR, which is what
				// TTM_SETTIPTEXTCOLOR expects in wParam; Color.Red gives 0x000000FF.
				int OleColor = ColorTranslator.ToWin32(_foreColor);				
				User32.SendMessage(this.Handle,(int)CommCtrl.ToolTipMessages.TTM_SETTIPTEXTCOLOR,OleColor,0);
			}
		}
		
		private void SetBackColor()
		{
			if (!DesignMode && IsHandleCreated)
			{
				// Same COLORREF conversion as the text color, sent as wParam of TTM_SETTIPBKCOLOR.
				int OleColor = ColorTranslator.ToWin32(_bkColor);
				User32.SendMessage(this.Handle,(int)CommCtrl.ToolTipMessages.TTM_SETTIPBKCOLOR,OleColor,0);
			}
		}

		private void SetActive()
		{
			if (!DesignMode && IsHandleCreated)
			{
				// Convert.ToInt32 maps true to 1 and false to 0, the wParam TTM_ACTIVATE uses to
				// enable or disable the tooltip.
				int act = Convert.ToInt32(_active);
				User32.SendMessage(this.Handle,(int)CommCtrl.ToolTipMessages.TTM_ACTIVATE,act,0);
			}
		}

		private int GetDelayTime(CommCtrl.ToolTipDelayTimes type)
		{
			int ttdt = (int)type;
			// Reads one delay in milliseconds from the native window; reading Handle creates that
			// window if it does not exist yet.
			return User32.SendMessage(this.Handle,(int)CommCtrl.ToolTipMessages.TTM_GETDELAYTIME,ttdt,0);
		}
		
		private void SetDelayTime(CommCtrl.ToolTipDelayTimes type, int delayTime)
		{
			int ttdt = (int)type;
			// The field is always updated, so the value survives until CreateHandle replays it.
			_delayTimes[ttdt] = delayTime;
			if (!DesignMode && IsHandleCreated)
			{
				User32.SendMessage(this.Handle,(int)CommCtrl.ToolTipMessages.TTM_SETDELAYTIME,ttdt,delayTime);
				
				// With TTDT_AUTOMATIC the native control derives the other three delays itself, so
				// they are read back to keep the fields matching what it uses.
				if (type == CommCtrl.ToolTipDelayTimes.TTDT_AUTOMATIC){
					//get back the actual values from the native object.
					_delayTimes[(int)CommCtrl.ToolTipDelayTimes.TTDT_AUTOPOP] = GetDelayTime(CommCtrl.ToolTipDelayTimes.TTDT_AUTOPOP);
					_delayTimes[(int)CommCtrl.ToolTipDelayTimes.TTDT_INITIAL] = GetDelayTime(CommCtrl.ToolTipDelayTimes.TTDT_INITIAL);
					_delayTimes[(int)CommCtrl.ToolTipDelayTimes.TTDT_RESHOW] = GetDelayTime(CommCtrl.ToolTipDelayTimes.TTDT_RESHOW);
				}
			}
			else
			{
				// Without a native window the same derivation is done locally by
				// AutoAdjustDelayTimes.
				if (type == CommCtrl.ToolTipDelayTimes.TTDT_AUTOMATIC)
					AutoAdjustDelayTimes();
			}
		}

		private void AutoAdjustDelayTimes()
		{
			int theValue = _delayTimes[(int)CommCtrl.ToolTipDelayTimes.TTDT_AUTOMATIC];

			// Autopop is ten times, initial equal to and reshow one fifth of the automatic delay,
			// using integer division: 333 gives 3330, 333 and 66.
			_delayTimes[(int)CommCtrl.ToolTipDelayTimes.TTDT_AUTOPOP] = theValue * 10;
			_delayTimes[(int)CommCtrl.ToolTipDelayTimes.TTDT_INITIAL] = theValue;
			_delayTimes[(int)CommCtrl.ToolTipDelayTimes.TTDT_RESHOW] = theValue / 5;
		}
		
		private Control TopLevelControl
		{
			get
			{
				// Once found, the form is reused for every later call and is not looked up again.
				if (_topLevelControl != null)
				{
					return _topLevelControl;
				}
				
				if (_controls.Keys.Count < 1)
					return null;

				Control[] controlKeys = new Control[_controls.Keys.Count];
				_controls.Keys.CopyTo(controlKeys, 0);
				
				if (controlKeys.Length < 1 ) return null;
				
				// Keys come in Hashtable order; the first control that has a top-level control
				// decides the parent.
				for (int i = 0; i < controlKeys.Length; i++)
        		{
        			_topLevelControl = controlKeys[i].TopLevelControl;
        			if (_topLevelControl != null)
        			{
        				break;
        			}
        		}
				
				if (_topLevelControl == null) return null;
				
				// These subscriptions happen only when the cache is filled, so the form's handlers
				// are attached once per lookup that succeeds.
				_topLevelControl.HandleCreated += new EventHandler(_controls_TopLevelHandleCreated);
				_topLevelControl.HandleDestroyed += new EventHandler(_controls_TopLevelHandleDestroyed);

				return _topLevelControl;
			}
		}
		
		private bool IsHandleCreated
		{
			get
			{
				if (_window == null)
				{
					return false;
				}
				// A destroyed NativeWindow reports a zero handle, which counts as not created.
				return _window.Handle != IntPtr.Zero;
			}
		}
		
		private void SetTitle()
		{
			if (!DesignMode && IsHandleCreated)
			{
				// wParam carries the icon index and lParam the title, marshalled as an ANSI string
				// by the string overload of SendMessage.
				int titleVal = User32.SendMessage(this.Handle,(int)CommCtrl.ToolTipMessages.TTM_SETTITLE,((int)Icon),(this.Title));
				// TTM_SETTITLE returns zero on failure, so a setter of Title or Icon can throw
				// once the window exists.
				if(titleVal == 0)
				{
					throw new System.InvalidOperationException("Unable to set title/icon for this tool tip.");
				}
			}
		}
		
		private CreateParams WindowCreateParams
		{
			get
			{
				CreateParams cp = new CreateParams();
				// Reading TopLevelControl here assumes a registered control already has a
				// top-level form; a null result would throw at this line.
				cp.Parent = TopLevelControl.Handle;
				cp.ClassName = CommCtrl.TOOLTIPS_CLASS;
				// WS_EX_TOPMOST keeps the tip above other windows.
				cp.ExStyle = User32.WindowStyles.WS_EX_TOPMOST;
				cp.Caption = null;
				// CW_USEDEFAULT lets the system choose position and size; the tooltip control
				// places itself when shown.
				cp.X = User32.CW_USEDEFAULT;
				cp.Y = User32.CW_USEDEFAULT;
				cp.Height = User32.CW_USEDEFAULT;
				cp.Width = User32.CW_USEDEFAULT;
				// WS_POPUP makes it an owned popup of the form; TTS_ALWAYSTIP shows tips even when
				// the form is inactive; TTS_CLOSE adds a close button on balloon tips.
				cp.Style = User32.WindowStyles.WS_POPUP | (int)CommCtrl.ToolTipStyles.TTS_ALWAYSTIP | (int)CommCtrl.ToolTipStyles.TTS_CLOSE;
				
				if (Style == ToolTipStyle.Balloon)
				{
					cp.Style |= (int)CommCtrl.ToolTipStyles.TTS_BALLOON;
				}

				if (!UseMnemonic)
				{
					cp.Style |= (int)CommCtrl.ToolTipStyles.TTS_NOPREFIX;
					
				}
				
				
				return cp;
			}

		}
		
		private void CreateHandle()
		{
			INITCOMMONCONTROLSEX initCommonControls;
			initCommonControls = new INITCOMMONCONTROLSEX();
			// ICC_WIN95_CLASSES (0xFF) includes the tooltip class, which must be registered before
			// a window of class tooltips_class32 can be created.
			initCommonControls.dwICC = CommCtrl.ICC_WIN95_CLASSES;
			// The structure is two ints, so this is 8; the size tells comctl32 which layout it was
			// given.
			initCommonControls.dwSize = Marshal.SizeOf(initCommonControls);
			
			// FALSE where comctl32 has no tooltip class (Mono maps it so, see SelmeZo.dll.config): no tooltip window then.
			if (!CommCtrl.InitCommonControlsEx(ref initCommonControls)) return;

			_window = new ExToolTipWindow(this);
			CreateParams cp = WindowCreateParams;
			cp.Parent = TopLevelControl.Handle;
			// Creating the handle here makes IsHandleCreated true, which every setter below checks
			// before sending anything.
			_window.CreateHandle(cp);
			
			User32.SendMessage(Handle, (int)CommCtrl.ToolTipMessages.TTM_TRACKPOSITION, 0, SystemInformation.MaxWindowTrackSize.Width);
			
			// Self-assignments run each property setter again, which sends the stored delay to the
			// new native window.
			AutoPopupDelay = AutoPopupDelay;
			InitialDelay = InitialDelay;
			ReshowDelay = ReshowDelay;
			
			// Title, activation, colors and width are replayed; style and mnemonic need no resend
			// because CreateParams already includes their bits.
			SetTitle();
			SetActive();
			SetBackColor();
			SetTextColor();
			SetMaxWidth();
						
			
		}
		
		private void DestroyHandle()
		{
			if (IsHandleCreated)
			{
				// After this, IsHandleCreated is false while _window stays non-null, so a later
				// CreateHandle builds a fresh window object.
				_window.DestroyHandle();
			}
		}
		
		private CommCtrl.TOOLINFO GetToolInfo(Control control)
		{
			CommCtrl.TOOLINFO ti = GetBasicToolInfo(control);
			// ToString on the stored caption; the control must still be registered, or the
			// indexer's null would throw here.
			ti.lpszText = _controls[control].ToString();
			// TTF_SUBCLASS makes the tooltip subclass the control to see its mouse messages
			// itself, and TTF_TRANSPARENT forwards mouse messages to the window under the tip;
			// with TTF_IDISHWND the flags total 0x0111.
			ti.uFlags |= (int)(CommCtrl.ToolTipFlags.TTF_TRANSPARENT | CommCtrl.ToolTipFlags.TTF_SUBCLASS);
			// The tool area is the control's client rectangle, in its own client coordinates.
			User32.GetClientRect(control.Handle, ref ti.rect);
			return ti;					
		}
		
		private CommCtrl.TOOLINFO GetBasicToolInfo(Control ctrl)
		{
			CommCtrl.TOOLINFO ti = new CommCtrl.TOOLINFO();
			// cbSize must hold the marshalled size of TOOLINFO so comctl32 recognises the
			// structure version.
			ti.cbSize = Marshal.SizeOf(ti);
			// TTF_IDISHWND means uId holds the control's handle, so the whole control window is
			// the tool.
			ti.uFlags = (int)CommCtrl.ToolTipFlags.TTF_IDISHWND;
			
			ti.hWnd = ctrl.Handle;
			// The same handle as hWnd and uId is what identifies this tool again in TTM_DELTOOL
			// and TTM_SETTOOLINFO.
			ti.uId = (ctrl.Handle);
			return ti;
		}
		
		private void DeleteAllTools()
		{
			// Keys are copied into an array before the loop runs.
			Control[] controlKeys = new Control[_controls.Keys.Count];
			_controls.Keys.CopyTo(controlKeys, 0);
			
			for (int i = 0; i < controlKeys.Length; i++)
        	{
        		DeleteTool(controlKeys[i]);
        	}
		}
		
		private void DeleteTool(Control ctrl)
		{
			// Without both handles, nothing is sent; the control stays in _controls so its tool
			// is added again when its handle is recreated.
			if (ctrl.IsHandleCreated == true && this.IsHandleCreated == true && DesignMode == false)
			{
				CommCtrl.TOOLINFO ti = GetBasicToolInfo(ctrl);
				// Only hWnd and uId are needed to identify the tool to delete, so the basic info
				// is enough.
				User32.SendMessage(this.Handle,(int)CommCtrl.ToolTipMessages.TTM_DELTOOL,0,ref ti);
			}
		}

		private void AddAllTools()
		{
			// The loop works on an array copy of the keys rather than enumerating the Hashtable
			// directly.
			Control[] controlKeys = new Control[_controls.Keys.Count];
			_controls.Keys.CopyTo(controlKeys, 0);
			
			for (int i = 0; i < controlKeys.Length; i++)
        	{
        		AddTool(controlKeys[i]);
        	}
		}

		private void AddTool(Control control)
		{
			//auto-create tool tip handle.
			if (!IsHandleCreated && control.IsHandleCreated && TopLevelControl != null)
			{
				CreateHandle();
			}
			
			// Checked again because CreateHandle returns early when InitCommonControlsEx fails,
			// leaving no window.
			if (!control.IsHandleCreated || TopLevelControl == null || !IsHandleCreated)
        	{
        		return;
        	}
        		
			if (!DesignMode)
        	{
				CommCtrl.TOOLINFO tInfo = GetToolInfo(control);
				// TTM_ADDTOOL returns nonzero on success; zero is turned into an exception naming
				// the control.
				int retval = User32.SendMessage(Handle,(int)CommCtrl.ToolTipMessages.TTM_ADDTOOL, 0, ref tInfo);
				
				if (retval == 0)
				{
					throw new InvalidOperationException("Unable to create the tool tip for control " + control.Name);
				}
        	}
		}
		#endregion

		#region Event handling
		
		private void _controls_TopLevelHandleCreated(object source, EventArgs e)
		{
			// Order matters: the window must exist before AddAllTools can register each control's
			// tool.
			CreateHandle();
			AddAllTools();
		}
		
		private void _controls_TopLevelHandleDestroyed(object source, EventArgs e)
		{
			// Tools are deleted first, because DeleteTool sends nothing once the tooltip handle is
			// gone.
			DeleteAllTools();
			DestroyHandle();
		}
		
		private void _controls_HandleCreated(object source, EventArgs e)
		{
			// The sender is the extended control whose handle was just created.
			AddTool((Control)source);
		}

		private void _controls_HandleDestroyed(object source, EventArgs e)
		{
			DeleteTool((Control)source);
		}

		#endregion
		
		#region Misc ToolTip Functions

		/// <summary>
        /// Forces the tool tip to display at the coordinates of the last mouse message.
        /// </summary>
		[Description("Forces the tool tip to display at the coordinates of the last mouse message.")]
		public void Show()
        {
            // Only do this if we are not DesignMode ( No sense to Pop a ToolTip on the form designer )
            // and that we already have a Window handle.
            if(!DesignMode && IsHandleCreated)
            {
                // TTM_POPUP shows the tip for the tool under the last mouse position; it is sent
                // only once the window exists.
                User32.SendMessage(Handle,(int)CommCtrl.ToolTipMessages.TTM_POPUP,0,0);
            }
        }

		private nint Handle
		{
			get
			{
	        	if (!IsHandleCreated)
	        	{
	        		// Reading Handle creates the native window on demand, which applies all stored
	        		// settings via CreateHandle.
	        		CreateHandle();
	        	}
				return _window.Handle;
	    	}
	  	}
		
		private void WndProc(ref Message m) 
        {
	        // Gives each message the tooltip class's default processing.
	        _window.DefWndProc(ref m);
		}

		public bool CanExtend(object extendee)
		{
			// The public method forwards to the explicit interface implementation so both give the
			// same answer.
			return ((IExtenderProvider)(this)).CanExtend(extendee);
		}

		bool IExtenderProvider.CanExtend(object extendee)
		{
			// Any Control can carry an ExToolTip caption; every other object is refused.
			if (extendee is Control)
			{
				return true;
			}
			
			return false;
		}
		
		#endregion

		private System.ComponentModel.Container components;
		
		private void InitializeComponent()
		{
			components = new System.ComponentModel.Container();
		}
	}
}
