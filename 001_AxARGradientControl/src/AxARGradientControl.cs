/*
 * Hosts an ActiveX gradient control in Windows Forms by wrapping its COM interface. When the host
 * attaches interfaces, it stores the control's interface in a field. Each get_ accessor and action
 * method then forwards to that interface and turns OLE colors and fonts into .NET types.
 * CreateSink joins the event interface to an AxARGradientEventMulticaster, and the internal Raise
 * methods pass click and mouse notifications on to the public events.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using AxHost = System.Windows.Forms.AxHost;

namespace AxARGradientControl
{
	/// <summary>
	/// DefaultEvent makes ClickEvent the handler that the designer generates on double-click, and
	/// the Clsid attribute must name the same class as the string passed to the base constructor.
	/// </summary>
	[DefaultEvent("ClickEvent")]
	[DesignTimeVisible(true)]
	[AxHost.ClsidAttribute("{94f7e278-f78a-11d1-9587-0000b43369d3}")]
	public class AxARGradient : AxHost
	{
		/// <summary>
		/// Stays null until AttachInterfaces succeeds, so every accessor checks it first and throws
		/// InvalidActiveXStateException rather than calling into a missing COM object.
		/// </summary>
		private ARGradientControl._ARGradient ocx;

		public AxARGradient() : 
				base("94f7e278-f78a-11d1-9587-0000b43369d3")
		{
			// Registers About as the about-box callback, so the designer's about box forwards to
			// the control and fails if it is used before the interface is attached.
			SetAboutBoxDelegate(new AboutBoxDelegate(About));
		}

		private AxARGradientEventMulticaster eventMulticaster;
		/// <summary>
		/// Connection to the control's event interface, kept so that DetachSink can disconnect the
		/// same sink that CreateSink connected.
		/// </summary>
		private AxHost.ConnectionPointCookie cookie;

		/// <summary>
		/// Backing delegates for the public events; they are null while nobody is subscribed.
		/// </summary>
		private EventHandler _eventClick;
		private __ARGradient_MouseDownEventHandler _eventMouseDown;
		private __ARGradient_MouseMoveEventHandler _eventMouseMove;
		private __ARGradient_MouseUpEventHandler _eventMouseUp;

		public event EventHandler ClickEvent
		{
			// Synchronized on an instance accessor locks on this object, so concurrent add and
			// remove calls cannot lose a subscriber when the delegate is combined.
			[MethodImpl(MethodImplOptions.Synchronized)]
			add { _eventClick += value; }
			[MethodImpl(MethodImplOptions.Synchronized)]			
			remove { _eventClick -= value; }
		}

		public event __ARGradient_MouseDownEventHandler MouseDownEvent
		{
			[MethodImpl(MethodImplOptions.Synchronized)]			
			add { _eventMouseDown += value; }
			[MethodImpl(MethodImplOptions.Synchronized)]			
			remove { _eventMouseDown -= value; }
		}

		public event __ARGradient_MouseMoveEventHandler MouseMoveEvent
		{
			[MethodImpl(MethodImplOptions.Synchronized)]			
			add { _eventMouseMove += value; }
			[MethodImpl(MethodImplOptions.Synchronized)]			
			remove { _eventMouseMove -= value; }
		}

		public event __ARGradient_MouseUpEventHandler MouseUpEvent
		{
			[MethodImpl(MethodImplOptions.Synchronized)]
			add { _eventMouseUp += value; }
			[MethodImpl(MethodImplOptions.Synchronized)]			
			remove { _eventMouseUp -= value; }
		}

		/// <summary>
		/// OLE colors arrive as a uint in 0x00BBGGRR order; for example 0x000000FF converts to pure
		/// red.
		/// </summary>
		public virtual System.Drawing.Color get_Color()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("get_Color", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			else
			{
				// The COM getter returns the raw OLE_COLOR value, and the next line converts it,
				// so callers never see the packed form.
				uint pColor = this.ocx.get_Color();
				return AxHost.GetColorFromOleColor(pColor);
			}
		}

		public virtual ARGradientControl.BorderSt get_Border()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("get_Border", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			else
			{
				ARGradientControl.BorderSt pStBorder = this.ocx.get_Border();
				return pStBorder;
			}
		}

		public virtual ARGradientControl.Orientation get_Orientation()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("get_Orientation", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			else
			{
				ARGradientControl.Orientation iOrientation = this.ocx.get_Orientation();
				return iOrientation;
			}
		}

		public virtual bool get_MoveForm()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("get_MoveForm", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			else
			{
				bool pbMoveForm = this.ocx.get_MoveForm();
				return pbMoveForm;
			}
		}

		/// <summary>
		/// Converts its color the same way as get_Color, from an OLE_COLOR uint into a
		/// System.Drawing.Color.
		/// </summary>
		public virtual System.Drawing.Color get_FinColor()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("get_FinColor", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			else
			{
				uint pColor = this.ocx.get_FinColor();
				return AxHost.GetColorFromOleColor(pColor);
			}
		}

		public virtual void About()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("About", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			else
			{
				this.ocx.About();
			}
		}

		/// <summary>
		/// Forwards to the control's own Refresh instead of the usual Windows Forms repaint, and
		/// throws if the interface is not yet attached.
		/// </summary>
		public virtual void Refresh()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("Refresh", AxHost.ActiveXInvokeKind.MethodInvoke); 
			}
			else
			{
				this.ocx.Refresh();
			}
		}

		public virtual VBRUN.AlignmentConstants get_Alignment()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("get_Alignment", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			else
			{
				VBRUN.AlignmentConstants pAlignment = this.ocx.get_Alignment();
				return pAlignment;
			}
		}

		public virtual string get_Caption()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("get_Caption", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			else
			{
				string pbstrCaption = this.ocx.get_Caption();
				return pbstrCaption;
			}
		}

		public virtual System.Drawing.Font get_Font()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("get_Font", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			else
			{
				// The control hands back a COM StdFont, which GetFontFromIFont turns into a
				// managed Font for the caller.
				stdole.StdFont pFont = this.ocx.get_Font();
				return AxHost.GetFontFromIFont(pFont);
			}
		}

		public virtual System.Drawing.Color get_ForeColor()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("get_ForeColor", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			else
			{
				uint pColor = this.ocx.get_ForeColor();
				return AxHost.GetColorFromOleColor(pColor);
			}
		}

		/// <summary>
		/// The byte return type limits the reported number of steps to 0 through 255.
		/// </summary>
		public virtual byte get_GradientSteps()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("get_GradientSteps", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			else
			{
				byte pbyGradientSteps = this.ocx.get_GradientSteps();
				return pbyGradientSteps;
			}
		}

		public virtual bool get_ShowCaption()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("get_ShowCaption", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			else
			{
				bool pbShowCaption = this.ocx.get_ShowCaption();
				return pbShowCaption;
			}
		}

		public virtual ARGradientControl.enARGRVerticalAlignment get_VerticalAlignment()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("get_VerticalAlignment", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			else
			{
				ARGradientControl.enARGRVerticalAlignment pVerticalAlignment = this.ocx.get_VerticalAlignment();
				return pVerticalAlignment;
			}
		}

		/// <summary>
		/// Runs after the interface is attached, so ocx should already be set here; if anything
		/// fails, the exception is caught, no cookie is kept, and no events reach this wrapper.
		/// </summary>
		protected override void CreateSink()
		{
			try
			{
				this.eventMulticaster = new AxARGradientEventMulticaster(this);
				// The cookie connects the multicaster as the sink for the __ARGradient event
				// interface, and the control delivers its events through that connection.
				this.cookie = new AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(ARGradientControl.__ARGradient));
			}
			catch (Exception)
			{
			}
		}

		/// <summary>
		/// Any exception from disconnecting is swallowed, including when CreateSink never stored a
		/// cookie, so teardown carries on.
		/// </summary>
		protected override void DetachSink()
		{
			try
			{
				this.cookie.Disconnect();
			}
			catch (Exception)
			{
			}
		}

		protected override void AttachInterfaces()
		{
			try
			{
				// If the cast fails, the exception is caught and ocx stays null, so later calls
				// throw InvalidActiveXStateException instead of failing here.
				this.ocx = (ARGradientControl._ARGradient)this.GetOcx();
			}
			catch (Exception)
			{
			}
		}

		/// <summary>
		/// Invoked with the original sender and arguments; with no subscribers it does nothing.
		/// </summary>
		internal void RaiseOnClickEvent(object sender, EventArgs e)
		{
			if (_eventClick != null)
			{
				_eventClick(sender, e);
			}
		}

		/// <summary>
		/// Same forwarding pattern as the click event, with the mouse arguments passed through
		/// unchanged.
		/// </summary>
		internal void RaiseOnMouseDownEvent(object sender, __ARGradient_MouseDownEvent e)
		{
			if (_eventMouseDown != null)
			{
				_eventMouseDown(sender, e);
			}
		}

		internal void RaiseOnMouseMoveEvent(object sender, __ARGradient_MouseMoveEvent e)
		{
			if (_eventMouseMove != null)
			{
				_eventMouseMove(sender, e);
			}
		}

		internal void RaiseOnMouseUpEvent(object sender, __ARGradient_MouseUpEvent e)
		{
			if (_eventMouseUp != null)
			{
				_eventMouseUp(sender, e);
			}
		}
	}

	/// <summary>
	/// Carries the button, shift, x and y values of a mouse-down notification as public fields,
	/// with no validation.
	/// </summary>
	public class __ARGradient_MouseDownEvent
	{
		public short button;

		public short shift;

		public float x;

		public float y;
		
		public __ARGradient_MouseDownEvent(short button, short shift, float x, float y)
		{
			this.button = button;
			this.shift = shift;
			this.x = x;
			this.y = y;
		}
	}

	/// <summary>
	/// Same four fields as the mouse-down arguments, filled for a mouse-move notification.
	/// </summary>
	public class __ARGradient_MouseMoveEvent
	{
		public short button;

		public short shift;

		public float x;

		public float y;

		public __ARGradient_MouseMoveEvent(short button, short shift, float x, float y)
		{
			this.button = button;
			this.shift = shift;
			this.x = x;
			this.y = y;
		}
	}

	/// <summary>
	/// Same four fields as the mouse-down arguments, filled for a mouse-up notification.
	/// </summary>
	public class __ARGradient_MouseUpEvent
	{
		public short button;

		public short shift;

		public float x;

		public float y;
		
		public __ARGradient_MouseUpEvent(short button, short shift, float x, float y)
		{
			this.button = button;
			this.shift = shift;
			this.x = x;
			this.y = y;
		}
	}

	/// <summary>
	/// Handler signature behind MouseDownEvent; handlers receive the wrapper-supplied sender and
	/// the argument object.
	/// </summary>
	public delegate void __ARGradient_MouseDownEventHandler(object sender, __ARGradient_MouseDownEvent e);

	public delegate void __ARGradient_MouseMoveEventHandler(object sender, __ARGradient_MouseMoveEvent e);

	public delegate void __ARGradient_MouseUpEventHandler(object sender, __ARGradient_MouseUpEvent e);
}
