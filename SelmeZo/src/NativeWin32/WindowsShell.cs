using System;
using System.Runtime.InteropServices;

namespace SelmeZo.NativeWin32
{
	/// <summary>
	/// Reads the shlwapi version once in the static constructor and gates SHAutoComplete on it.
	/// </summary>
	internal sealed class WindowsShell
	{
		//Utility class. Use static accessors to get bindings to window shell DLL's.
		
		private struct DllVersionInfo
		{
			public int cbSize;
			public int dwMajorVersion;
			public int dwMinorVersion;
			public int dwBuildNumber;
			public int dwPlatformID;
		}
		private const int WM_USER = 0x0400;

		private const int CBEM_GETEDITCONTROL = (WM_USER + 7);

		private const int SHACF_AUTOSUGGEST_FORCE_ON = 0x10000000; // Ignore the registry...
		private const int SHACF_AUTOSUGGEST_FORCE_OFF = unchecked((int)0x20000000); // Ignore the registry...
		private const int SHACF_AUTOAPPEND_FORCE_ON = unchecked((int)0x40000000); // Ignore the registry...
		private const int SHACF_AUTOAPPEND_FORCE_OFF = unchecked((int)0x80000000); // Ignore the registry...
		
		
		/// <summary>
		/// Zero means no explicit source flags are passed.
		/// </summary>
		public const int SHACF_DEFAULT = 0x000000000; // Currently (SHACF_FILESYSTEM | SHACF_URLALL)
		private const int SHACF_FILESYSTEM = 0x00000001; // This includes the File System as well as the rest of the shell (Desktop\My Computer\Control Panel\)
		private const int SHACF_URLHISTORY = 0x00000002; // URLs in the User's History
		private const int SHACF_URLMRU = 0x00000004; // URLs in the User's Recently Used list.
		private const int SHACF_URLALL =(SHACF_URLHISTORY | SHACF_URLMRU);

		
		private const int DLLVER_PLATFORM_WINDOWS = 0x00000001; // Windows 95
		private const int DLLVER_PLATFORM_NT      = 0x00000002; // Windows NT
		
		private static int _versionMajor;
		private static int _versionMinor;
		private static int _versionBuild;
		
		
		[DllImport("shlwapi.dll")]
		private static extern int SHAutoComplete(nint hwndEdit,int dwFlags);
		
		[DllImport("shlwapi.dll")]
        private static extern int DllGetVersion(ref DllVersionInfo dwVersion);
            	
		public static int VersionMajor
		{
			get{
				return _versionMajor;
			}
		}
		public static int VersionMinor
		{
			get{
				return _versionMinor;
			}
		}
		public static int VersionBuild
		{
			get{
				return _versionBuild;
			}
		}
		
		private WindowsShell(){}
		
		/// <summary>
		/// If DllGetVersion fails, all versions stay 0 and autocomplete is then never applied.
		/// </summary>
		static WindowsShell()
		{
			DllVersionInfo vInfo = new DllVersionInfo();
			vInfo.cbSize = Marshal.SizeOf(vInfo);
			
			int result = DllGetVersion(ref vInfo);
			
			// DllGetVersion returns 0 on success.
			if(result == 0){
				_versionBuild = vInfo.dwBuildNumber;
				_versionMajor = vInfo.dwMajorVersion;
				_versionMinor = vInfo.dwMinorVersion;
			}
		}
		
    	public static void EditControlAutoComplete(nint hWnd, int flags)
    	{
    		// Only applied when the reported shlwapi major version is 5 or higher.
    		if(VersionMajor >= 5){
		    	SHAutoComplete(hWnd, flags);
    		}
    	}
	}
}
