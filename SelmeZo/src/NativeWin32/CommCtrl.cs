using System;
using System.Drawing;
using System.Runtime.InteropServices;

namespace SelmeZo.NativeWin32
{
	/// <summary>
	/// Declarations from comctl32.dll used by the tool tip.
	/// </summary>
	internal sealed class CommCtrl{
		[DllImport("comctl32.dll")]
		public static extern bool InitCommonControlsEx(ref INITCOMMONCONTROLSEX lpInitCtrls);
		/// <summary>
		/// Message numbers below are offsets from WM_USER, the base for control-private messages.
		/// </summary>
		private const int WM_USER = 0x0400;
		
		/// <summary>
		/// Window class name passed to CreateParams.ClassName to create a native tooltip window.
		/// </summary>
		public const string TOOLTIPS_CLASS = "tooltips_class32";
		public const int ICC_TAB_CLASSES = 0x00000008; // Load tab, tooltip, trackbar classes
		public const int ICC_WIN95_CLASSES = 0x000000FF; // Load  standard set of controls
		
		/// <summary>
		/// Ansi layout with LPStr text matches the ANSI SendMessage overloads in User32, so the
		/// message numbers here must stay the ANSI variants.
		/// </summary>
		[StructLayout(LayoutKind.Sequential, CharSet = CharSet.Ansi)]
		public struct TOOLINFO
		{
			/// <summary>
			/// Must be set to Marshal.SizeOf(TOOLINFO) before sending, as GetBasicToolInfo does.
			/// </summary>
			public int cbSize;
			public int uFlags;
			public IntPtr hWnd;
	        /// <summary>
	        /// With TTF_IDISHWND set, this holds the control's window handle rather than an
	        /// arbitrary id.
	        /// </summary>
	        public IntPtr uId;
			public RECT rect;
			public IntPtr hinst;
			[MarshalAs(UnmanagedType.LPStr)]
			public string lpszText;
			public uint lParam;
		};
		
		/// <summary>
		/// Not passed to any message in the shown code.
		/// </summary>
		public struct TTHITTESTINFO
		{
			public int hWnd;
	        public Point pt;
	        public TOOLINFO ti;
		}

		/// <summary>
		/// Each value is WM_USER plus an offset; for example, TTM_ADDTOOL is 0x0400 + 4 = 0x0404.
		/// </summary>
		public enum ToolTipMessages : int
		{
			TTM_SETTOOLINFO = (WM_USER + 9),
			
			TTM_ADDTOOL           = (WM_USER + 4),
			TTM_DELTOOL           = (WM_USER + 5),
			TTM_NEWTOOLRECT       = (WM_USER + 6),
			TTM_RELAYEVENT        = (WM_USER + 7),
			TTM_GETTOOLCOUNT      = (WM_USER + 13),
			TTM_ENUMTOOLS         = (WM_USER + 14),
			TTM_GETCURRENTTOOL    = (WM_USER + 15),
			TTM_WINDOWFROMPOINT   = (WM_USER + 16),
			TTM_TRACKACTIVATE     = (WM_USER + 17),
			TTM_TRACKPOSITION     = (WM_USER + 18),
			TTM_ACTIVATE          = (WM_USER + 1),
			
			TTM_HITTEST           = (WM_USER + 10),
			TTM_GETTEXT           = (WM_USER + 11),
			TTM_UPDATETIPTEXT     = (WM_USER + 12),
			TTM_GETTOOLINFO       = (WM_USER + 8),
			TTM_UPDATE            = (WM_USER + 29),
			TTM_GETBUBBLESIZE     = (WM_USER + 30),
			TTM_ADJUSTRECT        = (WM_USER + 31),
			
			TTM_SETDELAYTIME      = (WM_USER + 3),
			TTM_GETDELAYTIME      = (WM_USER + 21),
			    // lParam contains time in milliseconds
			    // the timer resolution is the resolution of the system timer

			TTM_POP               = (WM_USER + 28),
			    // forces the tooltip to pop
			    // ignored if the tip is not presently showing due to
			    //    showing for the maximum duration
			    // forces a recalc of the duration to show the next time

			TTM_SETTITLE          = (WM_USER + 32),
			    // wParam - index of the icon
			    // lParam - pointer to the string
			    // index   Corresponding Icon
			    //   0  None
			    //   1  Info
			    //   2  Warning
			    //   3  Error

			TTM_GETTITLE          = (WM_USER + 35), // wParam = 0, lParam = PTTGETTITLE
			TTM_SETTIPBKCOLOR     = (WM_USER + 19),
			TTM_SETTIPTEXTCOLOR   = (WM_USER + 20),
			TTM_GETTIPBKCOLOR     = (WM_USER + 22),
			TTM_GETTIPTEXTCOLOR   = (WM_USER + 23),
			TTM_SETMAXTIPWIDTH    = (WM_USER + 24),
			TTM_GETMAXTIPWIDTH    = (WM_USER + 25),
			TTM_SETMARGIN         = (WM_USER + 26),
			TTM_GETMARGIN         = (WM_USER + 27),
			    //lParam = lprc
			
			TTM_POPUP             = (WM_USER + 34),
			    // display the tooltip
		 
		}

		/// <summary>
		/// Style bits combined with WS_POPUP in ExToolTip.WindowCreateParams or toggled later
		/// through GWL_STYLE.
		/// </summary>
		public enum ToolTipStyles : int
		{
			TTS_ALWAYSTIP           = 0x01,
			TTS_NOPREFIX            = 0x02,
			TTS_NOANIMATE           = 0x10,
			TTS_NOFADE              = 0x20,
			TTS_BALLOON             = 0x40,
			TTS_CLOSE               = 0x80,	
		}
		
		/// <summary>
		/// Flag bits for TOOLINFO.uFlags.
		/// </summary>
		public enum ToolTipFlags : int
		{

			TTF_IDISHWND            = 0x0001,
			TTF_CENTERTIP           = 0x0002,
			TTF_RTLREADING          = 0x0004,
			TTF_SUBCLASS            = 0x0010,
			TTF_TRACK               = 0x0020,
			TTF_ABSOLUTE            = 0x0080,
			TTF_TRANSPARENT         = 0x0100,
			TTF_PARSELINKS          = 0x1000,
			TTF_DI_SETITEM          = 0x8000,      // valid only on the TTN_NEEDTEXT callback
		}
	    
		/// <summary>
		/// The value doubles as the index into ExToolTip._delayTimes, so the numbering must stay 0
		/// to 3.
		/// </summary>
		public enum ToolTipDelayTimes : int
		{
			TTDT_AUTOMATIC = 0,
			TTDT_RESHOW = 1,
			TTDT_AUTOPOP = 2,
			TTDT_INITIAL = 3,
		}
	}
}
