/*
 * Exercises the event providers and the ActiveX wrapper against a managed fake connection point
 * instead of a live control. Each provider test adds a Click handler first, so the handler under
 * test receives cookie 2. It then fires the event through the sink the fake captured, removes the
 * handler, and checks which cookie was unadvised.
 */
using System;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Windows.Forms;
using AxARGradientControl;
using ARGradientControl;
using PERCENTLib;
using Xunit;

// A connection point in managed code, standing in for the control's: it records what the event
// providers ask of it.
class FakeConnectionPoint : IConnectionPointContainer, IConnectionPoint
{
	public Guid Iid;
	public object Sink;
	/// <summary>
	/// Cookies counts Advise calls, so cookies are issued as 1, 2, 3 and so on; Unadvised holds
	/// only the last cookie passed back.
	/// </summary>
	public int Cookies, Unadvised;

	/// <summary>
	/// Records the requested interface id and returns itself, so the provider advises on this same
	/// object.
	/// </summary>
	public void FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP) { Iid = riid; ppCP = this; }
	public void Advise(object pUnkSink, out int pdwCookie) { Sink = pUnkSink; pdwCookie = ++Cookies; }
	public void Unadvise(int dwCookie) { Unadvised = dwCookie; }
	public void EnumConnectionPoints(out IEnumConnectionPoints ppEnum) { throw new NotSupportedException(); }
	public void GetConnectionInterface(out Guid pIID) { throw new NotSupportedException(); }
	public void GetConnectionPointContainer(out IConnectionPointContainer ppCPC) { throw new NotSupportedException(); }
	public void EnumConnections(out IEnumConnections ppEnum) { throw new NotSupportedException(); }
}

public class LibrariesTests
{
	// The provider the runtime would make for a control's events, found as it finds it.
	static T Provider<T>(FakeConnectionPoint cp)
	{
		// The ComEventInterface attribute on the event interface names the provider type, which is
		// built with the fake as its container argument.
		return (T)Activator.CreateInstance(typeof(T).GetCustomAttribute<ComEventInterfaceAttribute>().EventProvider, cp);
	}

	[Fact]
	public void ARGradientHandlerIsAdvisedOnTheEventInterfaceAndUnadvisedByItsOwnCookie()
	{
		var cp = new FakeConnectionPoint();
		var events = Provider<__ARGradient_Event>(cp);
		events.Click += () => { };
		float seen = 0;
		ARGradientControl.__ARGradient_MouseDownEventHandler down = (ref short b, ref short s, ref float x, ref float y) => { seen = x; y = 9; };
		// Advised second, so cp.Sink now holds this handler's sink.
		events.MouseDown += down;
		short button = 1, shift = 0; float fx = 5, fy = 6;
		((__ARGradient)cp.Sink).MouseDown(ref button, ref shift, ref fx, ref fy);
		events.MouseDown -= down;
		Assert.Equal(typeof(__ARGradient).GUID, cp.Iid);
		// The handler saw x = 5, and its write of 9 to y came back through the ref argument.
		Assert.Equal(new float[] { 5, 9 }, new[] { seen, fy });
		// Click got cookie 1 and MouseDown cookie 2, so 2 shows that the MouseDown sink was the
		// one removed.
		Assert.Equal(2, cp.Unadvised);
	}

	[Fact]
	public void PercentHandlerIsAdvisedOnTheEventInterfaceAndUnadvisedByItsOwnCookie()
	{
		var cp = new FakeConnectionPoint();
		var events = Provider<_DPercentEvents_Event>(cp);
		int changes = 0;
		_DPercentEvents_ChangeEventHandler change = () => changes++;
		events.Click += () => { };
		events.Change += change;
		((_DPercentEvents)cp.Sink).Change();
		events.Change -= change;
		Assert.Equal(typeof(_DPercentEvents).GUID, cp.Iid);
		Assert.Equal(1, changes);
		// Click holds cookie 1, so 2 means the Change sink was the one unadvised.
		Assert.Equal(2, cp.Unadvised);
	}

	[Fact]
	public void AxARGradientThrowsBeforeTheControlIsAttached()
	{
		// No control has been created on this host, and the test expects the property call to
		// throw rather than return.
		Assert.Throws<AxHost.InvalidActiveXStateException>(() => new AxARGradient().get_Caption());
	}

	[Fact]
	public void MulticasterRaisesMouseUpOnTheControlAndHandsBackTheHandlersValues()
	{
		var ax = new AxARGradient();
		object sender = null;
		ax.MouseUpEvent += (s, e) => { sender = s; e.x += 1; };
		short button = 1, shift = 2; float x = 3, y = 4;
		new AxARGradientEventMulticaster(ax).MouseUp(ref button, ref shift, ref x, ref y);
		Assert.Same(ax, sender);
		// The handler's e.x += 1 turns 3 into 4, which the multicaster copies back into x.
		Assert.Equal(4f, x);
	}
}
