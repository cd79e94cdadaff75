/*
 * Declares kernel32 FormatMessage, which writes system message text into a caller-supplied
 * StringBuilder of the given size.
 */
using System.Runtime.InteropServices;
using System.Text;
namespace SelmeZo.NativeWin32
{
	internal sealed class Kernel32{

		[DllImport("kernel32.dll", EntryPoint = "FormatMessage")]
		public static extern int FormatMessage(
				int dwFlags, 
				int lpSource, 
				int dwMessageID, 
				int dwLanguageID, 
				StringBuilder lpBuffer,
				int nSize, 
				int lpsSource); 
	}
}
