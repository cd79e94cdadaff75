/*
 * Sequential-layout struct for InitCommonControlsEx: byte size and control-class flags.
 */
using System.Runtime.InteropServices;
using System.Windows.Forms;


namespace SelmeZo.NativeWin32
{
	[StructLayout(LayoutKind.Sequential)]
	internal struct INITCOMMONCONTROLSEX
	{
		public int dwSize;
		public int dwICC;
	}
}
