/*
 * Coclass interface for the control: the CoClass attribute lets code write new ActiveX3DX3() to
 * create an ActiveX3DX3Class instance.
 */
namespace ACTIVEX3DX3Lib {
    using System.Runtime.InteropServices;

    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.CoClassAttribute(typeof(ActiveX3DX3Class))]
    [System.Runtime.InteropServices.GuidAttribute("F941EA28-2F95-477E-9334-063C0488A3BE")]
    public interface ActiveX3DX3 : _DActiveX3DX3 {
    }
}
