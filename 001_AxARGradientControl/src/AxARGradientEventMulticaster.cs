using System;
using System.Runtime.InteropServices;

namespace AxARGradientControl
{
	/// <summary>
	/// The sink that CreateSink connects to the component's __ARGradient source interface; each
	/// event it receives is raised again on the parent AxARGradient.
	/// </summary>
	[ClassInterface(ClassInterfaceType.None)]
	public class AxARGradientEventMulticaster : ARGradientControl.__ARGradient
	{
		private AxARGradient parent;

		public AxARGradientEventMulticaster(AxARGradient parent)
		{
			this.parent = parent;
		}

		public virtual void Click()
		{
			this.parent.RaiseOnClickEvent(this.parent, EventArgs.Empty);
		}

		/// <summary>
		/// The arguments are by reference, so whatever a handler leaves in the event object is
		/// copied back for the component to see.
		/// </summary>
		public virtual void MouseDown(ref short button, ref short shift, ref float x, ref float y)
		{
			__ARGradient_MouseDownEvent e = new __ARGradient_MouseDownEvent(button, shift, x, y);
			this.parent.RaiseOnMouseDownEvent(this.parent, e);
			button = e.button;
			shift = e.shift;
			x = e.x;
			y = e.y;
		}

		public virtual void MouseMove(ref short button, ref short shift, ref float x, ref float y)
		{
			__ARGradient_MouseMoveEvent e = new __ARGradient_MouseMoveEvent(button, shift, x, y);
			this.parent.RaiseOnMouseMoveEvent(this.parent, e);
			button = e.button;
			shift = e.shift;
			x = e.x;
			y = e.y;
		}

		public virtual void MouseUp(ref short button, ref short shift, ref float x, ref float y)
		{
			__ARGradient_MouseUpEvent e = new __ARGradient_MouseUpEvent(button, shift, x, y);
			this.parent.RaiseOnMouseUpEvent(this.parent, e);
			button = e.button;
			shift = e.shift;
			x = e.x;
			y = e.y;
		}
	}
}
