/*
 * Connects .NET handlers for the Event3DX event to a COM connection point on the wrapped object.
 * The first add looks up the connection point, and each added handler gets its own sink helper,
 * registered with Advise and holding the returned cookie for Unadvise. Removing the last handler
 * releases the connection point and drops the list, so a later add starts over. Add and remove
 * lock the instance, so they run one at a time.
 */
namespace ACTIVEX3DX3Lib
{
	internal sealed partial class _DActiveX3DX3Events_EventProvider : 
		_DActiveX3DX3Events_Event,
		global::System.IDisposable
	{
		
		private global::System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
		
		private global::System.Collections.ArrayList m_aEventSinkHelpers;
		
		private global::System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;

		/// <summary>
		/// Looks up the connection point by the GUID of the _DActiveX3DX3Events interface and
		/// starts an empty sink list.
		/// </summary>
		private void Init()
		{
			global::System.Guid g = typeof(_DActiveX3DX3Events).GUID;
			this.m_ConnectionPointContainer.FindConnectionPoint(ref g, out this.m_ConnectionPoint);
			this.m_aEventSinkHelpers = new global::System.Collections.ArrayList();
		}

		public event global::ACTIVEX3DX3Lib._DActiveX3DX3Events_Event3DXEventHandler Event3DX
		{
			add
			{
				global::System.Threading.Monitor.Enter(this);
				try
				{
					// Null before the first add and again after the last remove, so the lookup is
					// redone in either case.
					if ((this.m_ConnectionPoint == null))
					{
						this.Init();
					}
					global::ACTIVEX3DX3Lib._DActiveX3DX3Events_SinkHelper sinkHelper = new global::ACTIVEX3DX3Lib._DActiveX3DX3Events_SinkHelper();
					int cookieInt;
					this.m_ConnectionPoint.Advise(sinkHelper, out cookieInt);
					sinkHelper.m_dwCookie = cookieInt;
					sinkHelper.m_Event3DXDelegate = value;
					this.m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally
				{
					global::System.Threading.Monitor.Exit(this);
				}
			}
			remove
			{
				global::System.Threading.Monitor.Enter(this);
				try
				{
					if ((this.m_aEventSinkHelpers != null))
					{
						int count = this.m_aEventSinkHelpers.Count;
						int index = 0;
						if ((0 < count))
						{
							do
							{
								global::ACTIVEX3DX3Lib._DActiveX3DX3Events_SinkHelper sinkHelper = ((global::ACTIVEX3DX3Lib._DActiveX3DX3Events_SinkHelper)(this.m_aEventSinkHelpers[index]));
								// Only the first sink whose delegate equals value is removed, so a
								// handler added twice needs two removes.
								if (((sinkHelper.m_Event3DXDelegate != null) 
											&& sinkHelper.m_Event3DXDelegate.Equals(value)))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									// count was read before RemoveAt, so a count of 1 means the
									// list is now empty.
									if ((count > 1))
									{
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
									this.m_ConnectionPoint = null;
									this.m_aEventSinkHelpers = null;
									break;
								}
								index = (index + 1);
							}
							while ((index < count));
						}
					}
				}
				finally
				{
					global::System.Threading.Monitor.Exit(this);
				}
			}
		}

		public _DActiveX3DX3Events_EventProvider(object RCWContainer)
		{
			this.m_ConnectionPointContainer = ((global::System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(RCWContainer));
		}

		public void Dispose()
		{
			// SuppressFinalize stops the garbage collector from calling Finalize again after this
			// direct call.
			this.Finalize();
			global::System.GC.SuppressFinalize(this);
		}
	}
}
