/*
 * Hosts a COM ActiveX control, identified by a class id, as a Windows Forms control. AxHost calls
 * AttachInterfaces to store the control's dispatch interface in ocx, and CreateSink to connect an
 * event multicaster through a connection point; DetachSink disconnects it. Each property and
 * method checks that ocx is set, throwing InvalidActiveXStateException if not, then forwards the
 * call to ocx. RaiseOnEvent3DX, an internal entry point, passes an event to the handlers
 * registered through Event3DX.
 */
using System;
using System.ComponentModel;
using System.ComponentModel.Design;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using ACTIVEX3DX3Lib;
using AxACTIVEX3DX3Lib;

namespace AxACTIVEX3DX3Lib
{	
	[DefaultEvent("Event3DX"), DesignTimeVisible(true), System.Windows.Forms.AxHost.ClsidAttribute("{0c74d31c-dd54-4115-a13e-c8ae26e09cda}")]
	public class AxActiveX3DX3 : System.Windows.Forms.AxHost
	{
		/// <summary>
		/// Set by AttachInterfaces and null before that, which is why every member checks it first.
		/// </summary>
		private ACTIVEX3DX3Lib._DActiveX3DX3 ocx;

		private AxActiveX3DX3EventMulticaster eventMulticaster;

		/// <summary>
		/// Connection made in CreateSink, which DetachSink later uses to disconnect the
		/// multicaster.
		/// </summary>
		private System.Windows.Forms.AxHost.ConnectionPointCookie cookie;

		/// <summary>
		/// Combined delegate of all subscribers, or null when there are none.
		/// </summary>
		private _DActiveX3DX3Events_Event3DXEventHandler event3DXHandler;

		public AxActiveX3DX3() : base("0c74d31c-dd54-4115-a13e-c8ae26e09cda")
		{
			// Registers AboutBox so AxHost can show the control's about box through it.
			base.SetAboutBoxDelegate(new System.Windows.Forms.AxHost.AboutBoxDelegate(AboutBox));
		}

		[DispIdAttribute(1)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool Timer
		{
			get
			{
				if (ocx == null)
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Timer", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.Timer;
			}
			set
			{
				if (ocx == null)
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Timer", System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.Timer = value;
			}
		}

		public event _DActiveX3DX3Events_Event3DXEventHandler Event3DX
		{
			// Synchronized locks the instance, so two threads that add or remove handlers at once
			// cannot overwrite each other's result.
			[MethodImpl(MethodImplOptions.Synchronized)]
			add
			{
				event3DXHandler = (_DActiveX3DX3Events_Event3DXEventHandler)System.Delegate.Combine(event3DXHandler, value);
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			remove
			{
				event3DXHandler = (_DActiveX3DX3Events_Event3DXEventHandler)System.Delegate.Remove(event3DXHandler, value);
			}
		}

		public virtual string Do(string sz)
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Do", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.Do(sz);
		}

		public virtual bool Try3DHardware()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Try3DHardware", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.Try3DHardware();
		}

		public virtual void TryFullScreen()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("TryFullScreen", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ocx.TryFullScreen();
		}

		public virtual bool Force3DSoftware()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Force3DSoftware", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			return ocx.Force3DSoftware();
		}

		public virtual void AbortLoad()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AbortLoad", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ocx.AbortLoad();
		}

		public virtual void AboutBox()
		{
			if (ocx == null)
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AboutBox", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ocx.AboutBox();
		}

		protected override void CreateSink()
		{
			try
			{
				eventMulticaster = new AxActiveX3DX3EventMulticaster(this);
				// Connects the multicaster as the sink for the control's _DActiveX3DX3Events
				// interface. Any exception here is discarded, so the control then runs without an
				// event sink.
				cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie(ocx, eventMulticaster, typeof(ACTIVEX3DX3Lib._DActiveX3DX3Events));
			}
			catch (System.Exception)
			{
			}
		}

		protected override void DetachSink()
		{
			try
			{
				cookie.Disconnect();
			}
			catch (System.Exception)
			{
			}
		}

		protected override void AttachInterfaces()
		{
			try
			{
				// Casts the object that GetOcx returns to the dispatch interface. If this throws,
				// the exception is discarded, ocx may stay null, and later members throw
				// InvalidActiveXStateException.
				ocx = (ACTIVEX3DX3Lib._DActiveX3DX3)GetOcx();
			}
			catch (System.Exception)
			{
			}
		}

		internal void RaiseOnEvent3DX(object sender, _DActiveX3DX3Events_Event3DXEvent e)
		{
			// With no subscribers the event is dropped without error.
			if (event3DXHandler != null)
				event3DXHandler.Invoke(sender, e);
		}
	}

	/// <summary>
	/// Event payload holding the string passed to its constructor.
	/// </summary>
	public class _DActiveX3DX3Events_Event3DXEvent
	{
		public string eventString;

		public _DActiveX3DX3Events_Event3DXEvent(string eventString)
		{
			this.eventString = eventString;
		}
	}

	public delegate void _DActiveX3DX3Events_Event3DXEventHandler(object sender, _DActiveX3DX3Events_Event3DXEvent e);
}
