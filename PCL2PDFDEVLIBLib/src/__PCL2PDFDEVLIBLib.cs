/*
 * Declares the dispatch interfaces for the converter and its events, plus the managed pieces that
 * turn native event calls into .NET delegate calls. The native object calls PageEnd on an object
 * implementing _DPcl2pdfDevLibEvents. _DPcl2pdfDevLibEvents_SinkHelper is such an object, and it
 * forwards each call to its stored handler delegate. Both interfaces are IDispatch-based, so calls
 * are matched by DispId rather than by member name or declaration order.
 */
namespace PCL2PDFDEVLIBLib
{
	using System;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;

	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	public sealed class _DPcl2pdfDevLibEvents_SinkHelper : _DPcl2pdfDevLibEvents
	{
		/// <summary>
		/// Starts at 0 and is public, and nothing in this class reads or changes it afterward.
		/// </summary>
		public int m_dwCookie;

		public _DPcl2pdfDevLibEvents_PageEndEventHandler m_PageEndDelegate = null;

		internal _DPcl2pdfDevLibEvents_SinkHelper()
		{
			m_dwCookie = 0;
		}

		public void PageEnd(int a, int b)
		{
			// When no delegate is assigned, the callback is dropped silently, so PageEnd events
			// raised before a handler is attached are lost.
			if (m_PageEndDelegate != null)
			{
				// a and b are passed through in order and become CurPage and CharsRead of the
				// delegate.
				m_PageEndDelegate(a, b);
				return;
			}
		}
	}

	[ComImport]
	[InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	[Guid("708FC610-F129-11D3-844D-0080C88C9740")]
	[TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
	public interface _DPcl2pdfDevLib
	{
		[DispId(31)]
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		string GetVersion();

		/// <summary>
		/// Changing any DispId here breaks the match with the native type library, because
		/// IDispatch invokes members by these numbers.
		/// </summary>
		[DispId(32)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		int ConvertPcl2Pdf([MarshalAs(UnmanagedType.BStr)] string InPclFilename, [MarshalAs(UnmanagedType.BStr)] string OutPdfFilename);

		[DispId(33)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void StopProcessing();

		[DispId(34)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void ResetDefaults();

		[DispId(35)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void UseMutexWithTimeout(uint dwMilliseconds);

		[DispId(37)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void AddPrecompilationFormId(int FormId);

		[DispId(-552)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void AboutBox();
	}

	[ComImport]
	[InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	[Guid("708FC611-F129-11D3-844D-0080C88C9740")]
	[TypeLibType(TypeLibTypeFlags.FDispatchable)]
	public interface _DPcl2pdfDevLibEvents
	{
		[DispId(1)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		void PageEnd(int CurPage, int CharsRead);
	}

	/// <summary>
	/// Hidden from COM, this delegate type holds PageEnd handlers on the managed side, both in the
	/// sink helper and in the class's event.
	/// </summary>
	[ComVisible(false)]
	public delegate void _DPcl2pdfDevLibEvents_PageEndEventHandler(int CurPage, int CharsRead);
}
