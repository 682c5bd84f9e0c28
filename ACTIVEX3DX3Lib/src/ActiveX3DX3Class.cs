/*
 * Runtime-callable wrapper class for the ActiveX control. Each extern InternalCall method has no
 * managed body, so the runtime forwards the call to the COM object identified by the class GUID.
 * ComSourceInterfaces names _DActiveX3DX3Events as the control's outgoing event interface, and
 * ClassInterfaceType.None means only the listed interfaces are exposed.
 */
namespace ACTIVEX3DX3Lib {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("0C74D31C-DD54-4115-A13E-C8AE26E09CDA")]
    [System.Runtime.InteropServices.ComSourceInterfacesAttribute("ACTIVEX3DX3Lib._DActiveX3DX3Events\0\0")]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(34)))]
    public partial class ActiveX3DX3Class : _DActiveX3DX3, ActiveX3DX3, _DActiveX3DX3Events_Event {
        
        /// <summary>
        /// The string argument and the result both cross as BSTRs, and PreserveSig keeps the
        /// signature exactly as declared.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string Do([MarshalAs(UnmanagedType.BStr)] string sz);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(3)]
        public virtual extern bool Try3DHardware();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern void TryFullScreen();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(5)]
        public virtual extern bool Force3DSoftware();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(6)]
        public virtual extern void AbortLoad();
        
        /// <summary>
        /// -552 is the standard OLE dispatch ID for a control's About box.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-552)]
        public virtual extern void AboutBox();
    }
}
