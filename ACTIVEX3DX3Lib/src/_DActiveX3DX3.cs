/*
 * Dispatch interface the control is called through. Because it is InterfaceIsIDispatch, each
 * member is reached through IDispatch by its DispId, so those numbers, not the member order, must
 * match the control. It shares its GUID with the ActiveX3DX3 coclass interface, which inherits it
 * and adds nothing.
 */
namespace ACTIVEX3DX3Lib {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("F941EA28-2F95-477E-9334-063C0488A3BE")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4112)))]
    public interface _DActiveX3DX3 {
        
        /// <summary>
        /// Timer is a read-write property at DispId 1, and the runtime forwards both accessors.
        /// </summary>
        [DispId(1)]
        bool Timer {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Do([MarshalAs(UnmanagedType.BStr)] string sz);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(3)]
        bool Try3DHardware();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(4)]
        void TryFullScreen();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(5)]
        bool Force3DSoftware();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(6)]
        void AbortLoad();
        
        /// <summary>
        /// -552 is the standard OLE dispatch ID reserved for an About box.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-552)]
        void AboutBox();
    }
}
