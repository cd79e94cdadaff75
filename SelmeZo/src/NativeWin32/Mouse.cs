/*
 * Nests the WM_MOUSEMOVE message number inside a constants-only struct.
 */
using System.Windows.Forms;

namespace SelmeZo.NativeWin32
{
	internal class Mouse
	{
		public struct Messages
		{

			public const int WM_MOUSEMOVE   = 0x0200;
			
		}
		
		public Mouse()
		{}
	}
}
