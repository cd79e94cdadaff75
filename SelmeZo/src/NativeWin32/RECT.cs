/*
 * Sequential Win32 RECT layout, filled by GetClientRect and embedded in TOOLINFO.
 */
using System.Runtime.InteropServices;
using System.Windows.Forms;

namespace SelmeZo.NativeWin32
{
	// Defines a RECT object.
	[StructLayout(LayoutKind.Sequential)]
	internal struct RECT
	{
		public int Left;
        public int Top;
        public int Right;
        public int Bottom;

        /// <summary>
        /// Arguments come left, right, top, bottom, not in field order.
        /// </summary>
        public RECT(int left, int right, int top, int bottom)
		{
			Left = left;
			Right = right;
			Top = top;
			Bottom = bottom;
		}
	}
}
