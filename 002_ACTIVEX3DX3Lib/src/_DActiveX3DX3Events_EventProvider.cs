namespace ACTIVEX3DX3Lib
{
	internal sealed partial class _DActiveX3DX3Events_EventProvider : 
		_DActiveX3DX3Events_Event,
		global::System.IDisposable
	{
		
		private global::System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
		
		private global::System.Collections.ArrayList m_aEventSinkHelpers;
		
		private global::System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;

		private void Init()
		{
			global::System.Runtime.InteropServices.ComTypes.IConnectionPoint tmp = null;
			global::System.Guid g;
			global::System.Byte[] tmpByteArray = new global::System.Byte[16];
			tmpByteArray[0] = ((global::System.Byte)(129));
			tmpByteArray[1] = ((global::System.Byte)(251));
			tmpByteArray[2] = ((global::System.Byte)(186));
			tmpByteArray[3] = ((global::System.Byte)(211));
			tmpByteArray[4] = ((global::System.Byte)(120));
			tmpByteArray[5] = ((global::System.Byte)(23));
			tmpByteArray[6] = ((global::System.Byte)(156));
			tmpByteArray[7] = ((global::System.Byte)(67));
			tmpByteArray[8] = ((global::System.Byte)(135));
			tmpByteArray[9] = ((global::System.Byte)(53));
			tmpByteArray[10] = ((global::System.Byte)(122));
			tmpByteArray[11] = ((global::System.Byte)(9));
			tmpByteArray[12] = ((global::System.Byte)(29));
			tmpByteArray[13] = ((global::System.Byte)(90));
			tmpByteArray[14] = ((global::System.Byte)(216));
			tmpByteArray[15] = ((global::System.Byte)(254));
			g = new global::System.Guid(tmpByteArray);
			this.m_ConnectionPointContainer.FindConnectionPoint(ref g, out tmp);
			this.m_ConnectionPoint = ((global::System.Runtime.InteropServices.ComTypes.IConnectionPoint)(tmp));
			this.m_aEventSinkHelpers = new global::System.Collections.ArrayList();
		}

		public event global::ACTIVEX3DX3Lib._DActiveX3DX3Events_Event3DXEventHandler Event3DX
		{
			add
			{
				// Add and remove lock the same object, so the list and connection point change
				// together.
				global::System.Threading.Monitor.Enter(this);
				try
				{
					// The connection point is looked up on the first add, or again after the last
					// handler was removed.
					if ((this.m_ConnectionPoint == null))
					{
						this.Init();
					}
					global::ACTIVEX3DX3Lib._DActiveX3DX3Events_SinkHelper sinkHelper = new global::ACTIVEX3DX3Lib._DActiveX3DX3Events_SinkHelper();
					int cookieInt;
					// Each handler gets its own sink and cookie; the cookie is what Unadvise needs
					// later. If Advise throws, the helper is never added to the list.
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
						int count;
						count = this.m_aEventSinkHelpers.Count;
						int index;
						index = 0;
						if ((0 < count))
						{
							do
							{
								global::ACTIVEX3DX3Lib._DActiveX3DX3Events_SinkHelper sinkHelper = ((global::ACTIVEX3DX3Lib._DActiveX3DX3Events_SinkHelper)(this.m_aEventSinkHelpers[index]));
								// Only the first helper whose delegate equals the one given is
								// removed. A handler added twice needs two removes, and removing
								// one never added does nothing.
								if (((sinkHelper.m_Event3DXDelegate != null) 
											&& sinkHelper.m_Event3DXDelegate.Equals(value)))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									// If other helpers remain, the connection point stays live for
									// them.
									if ((count > 1))
									{
										break;
									}
									// The last handler is gone, so the connection point is
									// released and the list cleared. The next add then runs Init
									// again and reconnects.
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
			// The cast throws if the object does not implement IConnectionPointContainer.
			this.m_ConnectionPointContainer = ((global::System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(RCWContainer));
		}

		public void Dispose()
		{
			this.Finalize();
			global::System.GC.SuppressFinalize(this);
		}
	}
}
