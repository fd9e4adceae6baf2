/*
 * Tests the event provider with a managed object in the control's place. Control hands out
 * increasing cookies and records every sink it is given and every cookie it is told to drop. The
 * tests create the provider from the ComEventInterface attribute, call the recorded sinks directly
 * to see which handlers run, and read the records to see what removal and Dispose unadvise.
 */
using System;
using System.Collections.Generic;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using GalleRio;
using Xunit;

public class EventProviderTests
{
    /// <summary>The control's side: a container with one connection point for the events interface.</summary>
    class Control : IConnectionPointContainer, IConnectionPoint
    {
        public readonly Dictionary<int, _DXHTMLEditorEvents> Sinks = new Dictionary<int, _DXHTMLEditorEvents>();
        public readonly List<int> Unadvised = new List<int>();
        /// <summary>
        /// Advise pre-increments, so cookies run 101, 102, 103 in order of subscription; the second
        /// test depends on that.
        /// </summary>
        int next = 100;
        public void FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP)
        {
            // Any interface other than the events interface gets null.
            ppCP = riid == typeof(_DXHTMLEditorEvents).GUID ? this : null;
        }
        public void Advise(object pUnkSink, out int pdwCookie) { pdwCookie = ++next; Sinks.Add(pdwCookie, (_DXHTMLEditorEvents)pUnkSink); }
        public void Unadvise(int dwCookie) { Unadvised.Add(dwCookie); Sinks.Remove(dwCookie); }
        public void EnumConnectionPoints(out IEnumConnectionPoints ppEnum) { throw new NotImplementedException(); }
        public void GetConnectionInterface(out Guid pIID) { throw new NotImplementedException(); }
        public void GetConnectionPointContainer(out IConnectionPointContainer ppCPC) { throw new NotImplementedException(); }
        public void EnumConnections(out IEnumConnections ppEnum) { throw new NotImplementedException(); }
    }

    // The runtime creates the provider named on the event interface around the control, as here.
    static _DXHTMLEditorEvents_Event Provider(Control control)
    {
        var attribute = (ComEventInterfaceAttribute)Attribute.GetCustomAttribute(typeof(_DXHTMLEditorEvents_Event), typeof(ComEventInterfaceAttribute));
        Assert.Equal(typeof(_DXHTMLEditorEvents), attribute.SourceInterface);
        return (_DXHTMLEditorEvents_Event)Activator.CreateInstance(attribute.EventProvider, new object[] { control });
    }

    [Fact]
    public void SubscribedHandlerReceivesItsEventAndOnlyIt()
    {
        var control = new Control();
        var events = Provider(control);
        var seen = new List<string>();
        events.ButtonClicked += (b, s) => seen.Add("button " + b + " " + s);
        events.SOAPCall += (string id, string request, ref string response) => response = "answer to " + request;
        // One sink per handler, not one per interface: two handlers give two advised cookies.
        Assert.Equal(2, control.Sinks.Count);

        foreach (var sink in control.Sinks.Values)
        {
            sink.ButtonClicked("bold", "on");
            sink.ContentChanged();
        }
        // Each sink received both calls, but only the ButtonClicked handler's sink acted on one,
        // and ContentChanged has no handler, so a single entry is recorded.
        Assert.Equal(new[] { "button bold on" }, seen);

        string answer = null;
        foreach (var sink in control.Sinks.Values) sink.SOAPCall("1", "q", ref answer);
        // answer went in null and comes back as "answer to q" from the SOAPCall handler's sink;
        // the other sink leaves it alone.
        Assert.Equal("answer to q", answer);
    }

    [Fact]
    public void RemovingAHandlerUnadvisesItsOwnCookieAndDisposeUnadvisesAll()
    {
        var control = new Control();
        var events = Provider(control);
        _DXHTMLEditorEvents_FocusSetEventHandler focus = () => { };
        _DXHTMLEditorEvents_ModeChangedEventHandler mode = (f, t) => { };
        _DXHTMLEditorEvents_ContextMenuActivatedEventHandler menu = () => { };
        events.FocusSet += focus;
        events.ModeChanged += mode;
        events.ContextMenuActivated += menu;
        // FocusSet, ModeChanged and ContextMenuActivated were advised as 101, 102 and 103, so
        // ModeChanged holds 102.
        int modeCookie = 102;

        events.ModeChanged -= mode;
        Assert.Equal(new[] { modeCookie }, control.Unadvised);
        // A second removal of the same handler finds no sink for it and unadvises nothing.
        events.ModeChanged -= mode;
        Assert.Single(control.Unadvised);

        // Dispose unadvises every cookie, then releases the connection point as a COM object,
        // which this managed one is not.
        Assert.Throws<ArgumentException>(() => ((IDisposable)events).Dispose());
        Assert.Empty(control.Sinks);
        // 102 comes from the removal, and 101 and 103 come from Dispose; the removed sink is not
        // unadvised again.
        Assert.Equal(3, control.Unadvised.Count);
    }
}
