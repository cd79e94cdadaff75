/*
 * Declares the managed view of a creatable, control-flagged COM class whose member bodies live in
 * the native component. Each extern member is forwarded to the COM object, and each method's
 * DispId matches the one declared on _DPcl2pdfDevLib (0x1f is 31, 0x20 is 32, and so on).
 * ClassInterfaceType.None means no class interface is generated, so callers reach the members
 * through the implemented interfaces. Native PageEnd notifications come in through the
 * _DPcl2pdfDevLibEvents source interface and surface as the PageEnd event.
 */
namespace PCL2PDFDEVLIBLib
{
	using System;
	using System.Runtime.CompilerServices;
	using System.Runtime.InteropServices;

    [TypeLibType(TypeLibTypeFlags.FControl | TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("708FC612-F129-11D3-844D-0080C88C9740")]
    [ComSourceInterfaces("PCL2PDFDEVLIBLib._DPcl2pdfDevLibEvents\0\0")]
    [ComImport]
    public class Pcl2pdfDevLibClass : _DPcl2pdfDevLib, Pcl2pdfDevLib, _DPcl2pdfDevLibEvents_Event
    {
        [DispId(0x1f)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern string GetVersion();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x20)]
        public virtual extern int ConvertPcl2Pdf([MarshalAs(UnmanagedType.BStr)] string InPclFilename, [MarshalAs(UnmanagedType.BStr)] string OutPdfFilename);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x21)]
        public virtual extern void StopProcessing();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x22)]
        public virtual extern void ResetDefaults();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x23)]
        public virtual extern void UseMutexWithTimeout(uint dwMilliseconds);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x25)]
        public virtual extern void AddPrecompilationFormId(int FormId);

        /// <summary>
        /// -552 is the standard dispatch id for an ActiveX About box, so it does not follow the
        /// 0x1f-based numbering of the other methods.
        /// </summary>
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void AboutBox();

        public virtual extern string Compression { get; set; }
        public virtual extern bool MultipleMaster { get; set; }
        public virtual extern string DocInfoTitle { get; set; }
        public virtual extern string Options { get; set; }
        public virtual extern string PageSize { get; set; }
        /// <summary>
        /// Handlers receive the two ints of the native PageEnd callback, in the order CurPage then
        /// CharsRead.
        /// </summary>
        public virtual extern event _DPcl2pdfDevLibEvents_PageEndEventHandler PageEnd;
    }
}
