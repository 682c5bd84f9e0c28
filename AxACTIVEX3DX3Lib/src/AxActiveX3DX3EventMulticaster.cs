/*
 * Forwards the COM control's Event3DX callback to the owning AxActiveX3DX3 by wrapping the event
 * string in an event-args object and raising it there.
 */
namespace AxACTIVEX3DX3Lib
{

  [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
  public class AxActiveX3DX3EventMulticaster : ACTIVEX3DX3Lib._DActiveX3DX3Events
  {
    private AxACTIVEX3DX3Lib.AxActiveX3DX3 parent;

    public AxActiveX3DX3EventMulticaster(AxACTIVEX3DX3Lib.AxActiveX3DX3 parent)
    {
      this.parent = parent;
    }

    public virtual void Event3DX(string eventString)
    {
      // The parent control is passed as the sender.
      this.parent.RaiseOnEvent3DX(parent, new AxACTIVEX3DX3Lib._DActiveX3DX3Events_Event3DXEvent(eventString));
    }
  }
}
