/*
 * Handler type for Event3DX; the event string arrives marshaled as a BSTR.
 */
namespace ACTIVEX3DX3Lib {
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void _DActiveX3DX3Events_Event3DXEventHandler([MarshalAs(UnmanagedType.BStr)] string EventString);
}
