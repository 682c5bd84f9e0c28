namespace ACTIVEX3DX3Lib {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The managed event interface of the control's event source; the runtime routes its add and
    /// remove to _DActiveX3DX3Events_EventProvider.
    /// </summary>
    [ComVisible(false)]
    [ComEventInterface(typeof(_DActiveX3DX3Events), typeof(_DActiveX3DX3Events_EventProvider))]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _DActiveX3DX3Events_Event {
        event _DActiveX3DX3Events_Event3DXEventHandler Event3DX;
    }

    public partial class ActiveX3DX3Class {

        [DispId(1)]
        public virtual extern bool Timer {
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        public virtual extern event _DActiveX3DX3Events_Event3DXEventHandler Event3DX;
    }
}

namespace ACTIVEX3DX3Lib {
    internal sealed partial class _DActiveX3DX3Events_EventProvider {

        /// <summary>
        /// Dispose's cleanup: unadvises every sink still connected and releases the connection
        /// point. Named so that Dispose can call it by that name.
        /// </summary>
#pragma warning disable CS0465
        public void Finalize()
#pragma warning restore CS0465
        {
            global::System.Threading.Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint != null)
                {
                    foreach (_DActiveX3DX3Events_SinkHelper sinkHelper in this.m_aEventSinkHelpers)
                    {
                        this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                    }
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                    this.m_ConnectionPoint = null;
                    this.m_aEventSinkHelpers = null;
                }
            }
            catch (System.Exception)
            {
            }
            finally
            {
                global::System.Threading.Monitor.Exit(this);
            }
        }
    }
}
