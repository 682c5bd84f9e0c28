/*
 * Outgoing event interface of the control, plus the sink object that receives its calls. The sink
 * helper implements _DActiveX3DX3Events, so each Event3DX call from the control lands in its
 * Event3DX method. That method passes the string on to whatever delegate is stored in
 * m_Event3DXDelegate.
 */
namespace ACTIVEX3DX3Lib {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4096)))]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    [System.Runtime.InteropServices.GuidAttribute("D3BAFB81-1778-439C-8735-7A091D5AD8FE")]
    public interface _DActiveX3DX3Events {
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1)]
        void Event3DX([MarshalAs(UnmanagedType.BStr)] string EventString);
    }
    
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public sealed class _DActiveX3DX3Events_SinkHelper : _DActiveX3DX3Events {
        
        public _DActiveX3DX3Events_Event3DXEventHandler m_Event3DXDelegate;
        
        /// <summary>
        /// Connection cookie; it starts at 0 and is public so other code can set and read it.
        /// </summary>
        public int m_dwCookie;
        
        public void Event3DX(string a) {
            // When no delegate is stored, the event is dropped silently.
            if ((this.m_Event3DXDelegate != null)) {
                this.m_Event3DXDelegate(a);
                return;
            }
        }
        
        internal _DActiveX3DX3Events_SinkHelper() {
            this.m_dwCookie = 0;
            this.m_Event3DXDelegate = null;
        }
    }
}
