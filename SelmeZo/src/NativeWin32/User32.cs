/*
 * Declares the user32 calls used to drive the tooltip window: SendMessage overloads for its
 * messages, plus window style, position and client rectangle access, with related constants.
 */
using System;
using System.Runtime.InteropServices;

namespace SelmeZo.NativeWin32
{
	internal sealed class User32{
		
		[DllImport("user32.dll")]
		public static extern int SendMessage(
            nint hWndControl,
			int Msg,	
			int wParam,	
			int lParam);	

        /// <summary>
        /// Marshals the TOOLINFO by reference, so lParam points at the structure and the control
        /// may read or fill it.
        /// </summary>
        [DllImport("user32.dll")]
        public static extern int SendMessage(
            nint hWndControl,
            int Msg,
            int wParam,
            ref CommCtrl.TOOLINFO lParam);

		/// <summary>
		/// The title string is marshalled as an ANSI pointer in lParam.
		/// </summary>
		[DllImport("user32.dll")]
		public static extern int SendMessage(nint hWndControl,
			int Msg,
			int wParam,	
			[MarshalAs(UnmanagedType.LPStr)]string pszTitle);
	
		/// <summary>
		/// SetLastError lets the failing call's error code be read from Marshal.GetLastWin32Error.
		/// </summary>
		[DllImport("User32.dll", SetLastError=true)]
		public static extern int GetClientRect(nint hWnd,ref RECT lpRect); 

		[DllImport("User32.dll", SetLastError=true)]
		public static extern bool SetWindowPos(
			nint hWnd, 
			nint hWndInsertAfter, 
			int X, 
			int Y, 
			int cx, 
			int cy, 
			int uFlags);
		[DllImport("User32.dll", SetLastError=true)]
		public static extern int SetWindowLong(
			nint hWnd, 
			int nIndex,
			int dwNewLong);
		[DllImport("User32.dll", SetLastError=true)]

		public static extern int GetWindowLong(
			nint hWnd,
			int nIndex
		);
		/// <summary>
		/// The unchecked cast turns 0x80000000 into int.MinValue, the bit pattern CreateWindowEx
		/// expects.
		/// </summary>
		public const int CW_USEDEFAULT = unchecked ((int)0x80000000);
		public const int SWP_NOSIZE         = 0x0001;
		public const int SWP_NOMOVE         = 0x0002;
		public const int SWP_NOACTIVATE     = 0x0010;
		public struct WindowStyles
		{
			public const int WS_POPUP               = unchecked((int)0x80000000);
			/// <summary>
			/// This unchecked value is -1.
			/// </summary>
			public const int HWNT_TOPMOST           = unchecked((int)0xFFFFFFFF);
			public const int WS_EX_TOPMOST          = 0x00000008;
			
		}
	}
}
