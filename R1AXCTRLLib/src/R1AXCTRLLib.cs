/*
 * Declares the COM interop surface for an ActiveX control, so .NET code can call it and receive
 * its events. Calls go through the dual interface IR1winCtrl, which R1winCtrlClass implements with
 * runtime-supplied bodies that forward to the COM object. Events flow the other way: the control
 * invokes OnReflectionEvent on the _R1winEvents dispinterface, and the sink helper passes the
 * integer and string on to its stored delegate. GUIDs, DispIds and member order must match the
 * control's type library, or calls reach the wrong slots.
 */
namespace R1AXCTRLLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// With ClassInterfaceType.None no class interface is generated, so COM sees this sink only
    /// through _R1winEvents.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class _R1winEvents_SinkHelper : _R1winEvents
    {
        /// <summary>
        /// Stays null until a handler is assigned, and events that arrive while it is null are
        /// dropped.
        /// </summary>
        public _R1winEvents_OnReflectionEventEventHandler m_OnReflectionEventDelegate;
        public int m_dwCookie;

        public void OnReflectionEvent(int a, string b)
        {
            // Invoking a null delegate would throw a NullReferenceException back into the COM
            // caller that raised the event.
            if (this.m_OnReflectionEventDelegate != null)
            {
                this.m_OnReflectionEventDelegate.Invoke(a, b);
            }
        }

        /// <summary>
        /// Being internal, the constructor lets only this assembly create sinks; both fields start
        /// cleared.
        /// </summary>
        internal _R1winEvents_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_OnReflectionEventDelegate = null;
        }
    }

    /// <summary>
    /// For a ComImport interface the declaration order sets the vtable slots, so reordering or
    /// inserting members breaks vtable calls even though DispIds still match.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FDual), Guid("15B168AA-AD3C-11D1-A8D8-00A0C9200E61")]
    public interface IR1winCtrl
    {
        [DispId(0x60010000)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        object GetActiveSession();
        /// <summary>
        /// MarshalAs Struct sends MacroData as a VARIANT, and Optional lets callers omit it.
        /// </summary>
        [DispId(0x60010001)]
        void RunMacro([In, MarshalAs(UnmanagedType.BStr)] string MacroName, [Optional, In, MarshalAs(UnmanagedType.Struct)] object MacroData);
        [DispId(0x60010002)]
        void Command([In, MarshalAs(UnmanagedType.BStr)] string Commands);
        [DispId(0x60010003)]
        void SetFocus();
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x60010004)]
        void RaiseReflectionEvent([In] int lParam1, [In, MarshalAs(UnmanagedType.BStr)] string bstrParam2);
        [DispId(0x60010005), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void EscapeKeyPressed();
        /// <summary>
        /// Filename is a BSTR passed by reference, so a value the control assigns is copied back
        /// into the caller's string.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x60010006)]
        void _SaveSettings([In, MarshalAs(UnmanagedType.BStr)] ref string Filename);
        [DispId(0x60010007), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void _LoadSettingsFile();
        [DispId(0x60010008), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void _ViewSettings(int lhwndParent);
    }

    /// <summary>
    /// The ComSourceInterfaces string is a null-terminated list naming the event interface that the
    /// runtime connects to. Constructing this class creates the COM object registered under this
    /// GUID.
    /// </summary>
    [ComImport, Guid("15B168AD-AD3C-11D1-A8D8-00A0C9200E61"), ComSourceInterfaces("R1AXCTRLLib._R1winEvents\0\0"), TypeLibType(TypeLibTypeFlags.FCanCreate), ClassInterface(ClassInterfaceType.None)]
    public class R1winCtrlClass : IR1winCtrl, R1winCtrl, _R1winEvents_Event
    {
        /// <summary>
        /// InternalCall with MethodCodeType.Runtime means there is no managed body, and the runtime
        /// forwards the call to the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(0x60010000)]
        [return: MarshalAs(UnmanagedType.IDispatch)]
        public virtual extern object GetActiveSession();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(0x60010001)]
        public virtual extern void RunMacro([In, MarshalAs(UnmanagedType.BStr)] string MacroName, [Optional, In, MarshalAs(UnmanagedType.Struct)] object MacroData);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(0x60010002)]
        public virtual extern void Command([In, MarshalAs(UnmanagedType.BStr)] string Commands);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(0x60010003)]
        public virtual extern void SetFocus();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [DispId(0x60010004), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void RaiseReflectionEvent([In] int lParam1, [In, MarshalAs(UnmanagedType.BStr)] string bstrParam2);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x60010005)]
        public virtual extern void EscapeKeyPressed();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x60010006)]
        public virtual extern void _SaveSettings([In, MarshalAs(UnmanagedType.BStr)] ref string Filename);

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x60010007)]
        public virtual extern void _LoadSettingsFile();

        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(0x60010008)]
        public virtual extern void _ViewSettings(int lhwndParent);

        /// <summary>
        /// The runtime supplies the event's add and remove, hooking handlers to the control's
        /// _R1winEvents source.
        /// </summary>
        public virtual extern event _R1winEvents_OnReflectionEventEventHandler OnReflectionEvent;
    }

    /// <summary>
    /// Being IDispatch-only, events arrive through Invoke and are matched by DispId, not vtable
    /// position.
    /// </summary>
    [ComImport, InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("15B168AC-AD3C-11D1-A8D8-00A0C9200E61"), TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface _R1winEvents
    {
        /// <summary>
        /// PreserveSig leaves the return as declared, without HRESULT-to-exception conversion.
        /// </summary>
        [DispId(1), PreserveSig]
        void OnReflectionEvent([In] int v1, [In, MarshalAs(UnmanagedType.BStr)] string v2);
    }

    /// <summary>
    /// Hidden from COM, this delegate is only the managed handler type, and its parameters mirror
    /// the event method's.
    /// </summary>
    [ComVisible(false)]
    public delegate void _R1winEvents_OnReflectionEventEventHandler([In] int v1, [In, MarshalAs(UnmanagedType.BStr)] string v2);
}
