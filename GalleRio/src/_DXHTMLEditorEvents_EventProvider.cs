/*
 * Turns the COM object's outgoing event interface into add/remove accessor pairs for eleven
 * events. Each add call finds the connection point on the wrapped container if none is held yet.
 * It then creates a sink helper holding only that handler, advises the sink and keeps it in a list
 * with its cookie. Each remove call finds the first sink whose field for that event equals the
 * handler, unadvises it and, if it was the last sink, releases the connection point. The
 * connection point and the list stay null until the first add and become null again after the last
 * remove. All of this runs under a Monitor lock on the provider.
 */
using System;
using System.Collections;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;

namespace GalleRio
	{
	/// <summary>
	/// This Provider exposes the source COM interface as .NET events.  You've got to
  /// new it before subscribing to any events.
	/// </summary>
  internal sealed partial class _DXHTMLEditorEvents_EventProvider: _DXHTMLEditorEvents_Event, IDisposable
		{
		/// <summary>
    /// Instantiate this provider around an object.  Must be 
    /// cast-able to IConnectionPointContainer.
		/// </summary>
    /// <param name="container">Pass in the object itself</param>
		public _DXHTMLEditorEvents_EventProvider(Object container)
			{
      // The cast is the only check made on the argument. For a COM object it queries for
      // IConnectionPointContainer and throws InvalidCastException if the object lacks it, so a bad
      // container fails here and not at the first subscription.
      m_ConnectionPointContainer = (IConnectionPointContainer)container;
			}

    /// <summary>
    /// Runs the same teardown the finalizer performs, then suppresses finalization so the garbage
    /// collector does not repeat it for this instance.
    /// </summary>
    public void Dispose()
      {
      Finalize();
      GC.SuppressFinalize(this);
      }

    /// <summary>
    /// Called only from the add accessors, under the lock, when no connection point is held. It
    /// looks up the connection point and starts an empty sink list, so both fields are set in one
    /// step.
    /// </summary>
    private void Init()
			{
      IConnectionPoint pConnectionPoint = null;
      // The byte array is the interface ID handed to FindConnectionPoint; the Guid(byte[])
      // constructor needs exactly sixteen bytes.
      Guid eventsGuid = new Guid(new byte[] { 0x05, 0x72, 0xed, 0x0e, 0x61, 0x16, 0xd7, 0x11, 0x84, 0xa3, 0x00, 0x60, 0x67, 0x44, 0x83, 0x1d } );
      // A failing lookup surfaces as an exception before m_ConnectionPoint is assigned. The field
      // then stays null, so the next add tries Init again, and the caller's finally block still
      // releases the lock.
      m_ConnectionPointContainer.FindConnectionPoint(ref eventsGuid, out pConnectionPoint);
      m_ConnectionPoint = (IConnectionPoint)pConnectionPoint;
      m_aEventSinkHelpers = new ArrayList();
			}

    /// <summary>
    /// Each call gets its own sink and its own Advise cookie, even for a handler that was already
    /// added. Adding the same handler twice makes two sinks, and the handler runs twice per event
    /// until both are removed.
    /// </summary>
    public void add_ButtonClicked(_DXHTMLEditorEvents_ButtonClickedEventHandler handler)
      {
			// Locks on the provider itself, so lazy Init, Advise and the list update happen as one
			// step with respect to every other add and remove accessor.
			System.Threading.Monitor.Enter(this);
      try
				{
				// The first subscription creates the connection point and the list here, and so
				// does the first subscription after the last one was removed.
				if (m_ConnectionPoint == null) 
					Init();
			
				_DXHTMLEditorEvents_SinkHelper sinkHelper = new _DXHTMLEditorEvents_SinkHelper();
				int cookie;
				// Advise hooks up the sink before its delegate is assigned. An event fired in that
				// gap reaches a sink whose delegate fields are all null, and the sink's null
				// checks turn it into a no-op.
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				// The cookie is kept on the sink because Unadvise in the remove accessor needs it
				// to detach this exact sink.
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_ButtonClickedDelegate = handler;
				// The sink is listed only after Advise succeeds, so if Advise throws, the list
				// holds no entry that a remove would later try to unadvise.
				m_aEventSinkHelpers.Add(sinkHelper);
				}
			finally
				{
				System.Threading.Monitor.Exit(this);
				}
      }

    /// <summary>
    /// Removes at most one subscription: the first sink whose ButtonClicked delegate equals the
    /// handler. Sinks for other events have a null ButtonClicked field and are skipped. A handler
    /// that was never added leaves everything unchanged.
    /// </summary>
    public void remove_ButtonClicked(_DXHTMLEditorEvents_ButtonClickedEventHandler handler)
      {
      System.Threading.Monitor.Enter(this);
      try
				{
				// The list is null before the first add and after the last remove, and then there
				// is nothing to detach.
				if (m_aEventSinkHelpers != null)
					{
					// count is read only once. That works because the loop breaks right after
					// RemoveAt shrinks the list, so it never reads an index past the new end.
					int count = m_aEventSinkHelpers.Count;
					for (int index = 0; index < count; index++)
						{
						_DXHTMLEditorEvents_SinkHelper sinkHelper = (_DXHTMLEditorEvents_SinkHelper)m_aEventSinkHelpers[index];
						// Delegate Equals compares target and method, so a new delegate built from
						// the same object and method matches the one that was added.
						if (sinkHelper.m_ButtonClickedDelegate != null && sinkHelper.m_ButtonClickedDelegate.Equals(handler))
							{
							// The sink leaves the list before Unadvise. If Unadvise throws, the
							// entry is already gone, and the finally block still releases the
							// lock.
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
							// count is the size before removal, so count == 1 means the list is
							// now empty. Example: with sinks A and B, removing A sees count 2 and
							// keeps the connection point; removing B then sees count 1 and tears
							// it down.
							if (count == 1)
								{
								// Releasing the runtime callable wrapper and nulling both fields
								// puts the provider back in its starting state. The next add runs
								// Init again and advises a freshly found connection point.
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								}
							break;
							}
						}
					}
				}
			finally
				{
				System.Threading.Monitor.Exit(this);
				}
      }

    /// <summary>
    /// Same steps as add_ButtonClicked; only the sink field that receives the handler differs.
    /// Sinks for every event share one list and one connection point.
    /// </summary>
    public void add_TagListChanged(_DXHTMLEditorEvents_TagListChangedEventHandler handler)
      {
			System.Threading.Monitor.Enter(this);
      try
				{
				if (m_ConnectionPoint == null) 
					Init();
			
				_DXHTMLEditorEvents_SinkHelper sinkHelper = new _DXHTMLEditorEvents_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_TagListChangedDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
				}
			finally
				{
				System.Threading.Monitor.Exit(this);
				}
      }

    /// <summary>
    /// Works like remove_ButtonClicked but matches m_TagListChangedDelegate. Because the list is
    /// shared, the connection point is released only when the last sink of any event is removed,
    /// not the last TagListChanged one.
    /// </summary>
    public void remove_TagListChanged(_DXHTMLEditorEvents_TagListChangedEventHandler handler)
      {
      System.Threading.Monitor.Enter(this);
      try
				{
				if (m_aEventSinkHelpers != null)
					{
					int count = m_aEventSinkHelpers.Count;
					for (int index = 0; index < count; index++)
						{
						_DXHTMLEditorEvents_SinkHelper sinkHelper = (_DXHTMLEditorEvents_SinkHelper)m_aEventSinkHelpers[index];
						if (sinkHelper.m_TagListChangedDelegate != null && sinkHelper.m_TagListChangedDelegate.Equals(handler))
							{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
							if (count == 1)
								{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								}
							break;
							}
						}
					}
				}
			finally
				{
				System.Threading.Monitor.Exit(this);
				}
      }

    /// <summary>
    /// The handler is stored in m_ContentChangedDelegate, so only ContentChanged calls from the COM
    /// object reach it, while this sink's other forwarding methods find null fields.
    /// </summary>
    public void add_ContentChanged(_DXHTMLEditorEvents_ContentChangedEventHandler handler)
      {
			System.Threading.Monitor.Enter(this);
      try
				{
				if (m_ConnectionPoint == null) 
					Init();
			
				_DXHTMLEditorEvents_SinkHelper sinkHelper = new _DXHTMLEditorEvents_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_ContentChangedDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
				}
			finally
				{
				System.Threading.Monitor.Exit(this);
				}
      }

    /// <summary>
    /// Removes only the first matching ContentChanged sink. A second identical subscription stays
    /// advised until another remove call.
    /// </summary>
    public void remove_ContentChanged(_DXHTMLEditorEvents_ContentChangedEventHandler handler)
      {
      System.Threading.Monitor.Enter(this);
      try
				{
				if (m_aEventSinkHelpers != null)
					{
					int count = m_aEventSinkHelpers.Count;
					for (int index = 0; index < count; index++)
						{
						_DXHTMLEditorEvents_SinkHelper sinkHelper = (_DXHTMLEditorEvents_SinkHelper)m_aEventSinkHelpers[index];
						if (sinkHelper.m_ContentChangedDelegate != null && sinkHelper.m_ContentChangedDelegate.Equals(handler))
							{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
							if (count == 1)
								{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								}
							break;
							}
						}
					}
				}
			finally
				{
				System.Threading.Monitor.Exit(this);
				}
      }

    /// <summary>
    /// The sink forwards the SOAPCall handler's ref string parameter, so whatever the handler
    /// assigns is what the COM caller receives back.
    /// </summary>
    public void add_SOAPCall(_DXHTMLEditorEvents_SOAPCallEventHandler handler)
      {
			System.Threading.Monitor.Enter(this);
      try
				{
				if (m_ConnectionPoint == null) 
					Init();
			
				_DXHTMLEditorEvents_SinkHelper sinkHelper = new _DXHTMLEditorEvents_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_SOAPCallDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
				}
			finally
				{
				System.Threading.Monitor.Exit(this);
				}
      }

    /// <summary>
    /// Matches on m_SOAPCallDelegate only; the shared-list teardown rule from remove_ButtonClicked
    /// applies unchanged.
    /// </summary>
    public void remove_SOAPCall(_DXHTMLEditorEvents_SOAPCallEventHandler handler)
      {
      System.Threading.Monitor.Enter(this);
      try
				{
				if (m_aEventSinkHelpers != null)
					{
					int count = m_aEventSinkHelpers.Count;
					for (int index = 0; index < count; index++)
						{
						_DXHTMLEditorEvents_SinkHelper sinkHelper = (_DXHTMLEditorEvents_SinkHelper)m_aEventSinkHelpers[index];
						if (sinkHelper.m_SOAPCallDelegate != null && sinkHelper.m_SOAPCallDelegate.Equals(handler))
							{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
							if (count == 1)
								{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								}
							break;
							}
						}
					}
				}
			finally
				{
				System.Threading.Monitor.Exit(this);
				}
      }

    /// <summary>
    /// The Paste handler receives both arguments by ref through the sink, so its changes flow back
    /// to the COM caller.
    /// </summary>
    public void add_Paste(_DXHTMLEditorEvents_PasteEventHandler handler)
      {
			System.Threading.Monitor.Enter(this);
      try
				{
				if (m_ConnectionPoint == null) 
					Init();
			
				_DXHTMLEditorEvents_SinkHelper sinkHelper = new _DXHTMLEditorEvents_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_PasteDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
				}
			finally
				{
				System.Threading.Monitor.Exit(this);
				}
      }

    /// <summary>
    /// Detaches the first Paste sink holding an equal delegate; with none found, the list and
    /// connection point are untouched.
    /// </summary>
    public void remove_Paste(_DXHTMLEditorEvents_PasteEventHandler handler)
      {
      System.Threading.Monitor.Enter(this);
      try
				{
				if (m_aEventSinkHelpers != null)
					{
					int count = m_aEventSinkHelpers.Count;
					for (int index = 0; index < count; index++)
						{
						_DXHTMLEditorEvents_SinkHelper sinkHelper = (_DXHTMLEditorEvents_SinkHelper)m_aEventSinkHelpers[index];
						if (sinkHelper.m_PasteDelegate != null && sinkHelper.m_PasteDelegate.Equals(handler))
							{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
							if (count == 1)
								{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								}
							break;
							}
						}
					}
				}
			finally
				{
				System.Threading.Monitor.Exit(this);
				}
      }

    /// <summary>
    /// FocusSet and FocusLost are separate events with separate sink fields, so each needs its own
    /// add call and gets its own cookie.
    /// </summary>
    public void add_FocusSet(_DXHTMLEditorEvents_FocusSetEventHandler handler)
      {
			System.Threading.Monitor.Enter(this);
      try
				{
				if (m_ConnectionPoint == null) 
					Init();
			
				_DXHTMLEditorEvents_SinkHelper sinkHelper = new _DXHTMLEditorEvents_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_FocusSetDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
				}
			finally
				{
				System.Threading.Monitor.Exit(this);
				}
      }

    /// <summary>
    /// Only sinks whose m_FocusSetDelegate equals the handler qualify; FocusLost sinks built from
    /// the same method are skipped because that field is null on them.
    /// </summary>
    public void remove_FocusSet(_DXHTMLEditorEvents_FocusSetEventHandler handler)
      {
      System.Threading.Monitor.Enter(this);
      try
				{
				if (m_aEventSinkHelpers != null)
					{
					int count = m_aEventSinkHelpers.Count;
					for (int index = 0; index < count; index++)
						{
						_DXHTMLEditorEvents_SinkHelper sinkHelper = (_DXHTMLEditorEvents_SinkHelper)m_aEventSinkHelpers[index];
						if (sinkHelper.m_FocusSetDelegate != null && sinkHelper.m_FocusSetDelegate.Equals(handler))
							{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
							if (count == 1)
								{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								}
							break;
							}
						}
					}
				}
			finally
				{
				System.Threading.Monitor.Exit(this);
				}
      }

    /// <summary>
    /// Same steps as add_FocusSet, storing the handler in m_FocusLostDelegate.
    /// </summary>
    public void add_FocusLost(_DXHTMLEditorEvents_FocusLostEventHandler handler)
      {
			System.Threading.Monitor.Enter(this);
      try
				{
				if (m_ConnectionPoint == null) 
					Init();
			
				_DXHTMLEditorEvents_SinkHelper sinkHelper = new _DXHTMLEditorEvents_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_FocusLostDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
				}
			finally
				{
				System.Threading.Monitor.Exit(this);
				}
      }

    /// <summary>
    /// Matches on m_FocusLostDelegate and releases the shared connection point only if this was the
    /// last sink of any event.
    /// </summary>
    public void remove_FocusLost(_DXHTMLEditorEvents_FocusLostEventHandler handler)
      {
      System.Threading.Monitor.Enter(this);
      try
				{
				if (m_aEventSinkHelpers != null)
					{
					int count = m_aEventSinkHelpers.Count;
					for (int index = 0; index < count; index++)
						{
						_DXHTMLEditorEvents_SinkHelper sinkHelper = (_DXHTMLEditorEvents_SinkHelper)m_aEventSinkHelpers[index];
						if (sinkHelper.m_FocusLostDelegate != null && sinkHelper.m_FocusLostDelegate.Equals(handler))
							{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
							if (count == 1)
								{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								}
							break;
							}
						}
					}
				}
			finally
				{
				System.Threading.Monitor.Exit(this);
				}
      }

    /// <summary>
    /// Four of the six DialogProperties arguments are by ref in the sink, so values the handler
    /// sets are returned to the COM caller.
    /// </summary>
    public void add_DialogProperties(_DXHTMLEditorEvents_DialogPropertiesEventHandler handler)
      {
			System.Threading.Monitor.Enter(this);
      try
				{
				if (m_ConnectionPoint == null) 
					Init();
			
				_DXHTMLEditorEvents_SinkHelper sinkHelper = new _DXHTMLEditorEvents_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_DialogPropertiesDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
				}
			finally
				{
				System.Threading.Monitor.Exit(this);
				}
      }

    /// <summary>
    /// Matches on m_DialogPropertiesDelegate; when several sinks hold equal delegates, the earliest
    /// added is removed first.
    /// </summary>
    public void remove_DialogProperties(_DXHTMLEditorEvents_DialogPropertiesEventHandler handler)
      {
      System.Threading.Monitor.Enter(this);
      try
				{
				if (m_aEventSinkHelpers != null)
					{
					int count = m_aEventSinkHelpers.Count;
					for (int index = 0; index < count; index++)
						{
						_DXHTMLEditorEvents_SinkHelper sinkHelper = (_DXHTMLEditorEvents_SinkHelper)m_aEventSinkHelpers[index];
						if (sinkHelper.m_DialogPropertiesDelegate != null && sinkHelper.m_DialogPropertiesDelegate.Equals(handler))
							{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
							if (count == 1)
								{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								}
							break;
							}
						}
					}
				}
			finally
				{
				System.Threading.Monitor.Exit(this);
				}
      }

    /// <summary>
    /// Same steps as the other add accessors; the handler lands in m_ModeChangedDelegate.
    /// </summary>
    public void add_ModeChanged(_DXHTMLEditorEvents_ModeChangedEventHandler handler)
      {
			System.Threading.Monitor.Enter(this);
      try
				{
				if (m_ConnectionPoint == null) 
					Init();
			
				_DXHTMLEditorEvents_SinkHelper sinkHelper = new _DXHTMLEditorEvents_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_ModeChangedDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
				}
			finally
				{
				System.Threading.Monitor.Exit(this);
				}
      }

    /// <summary>
    /// Matches on m_ModeChangedDelegate; a count of 1 before removal triggers the full teardown.
    /// </summary>
    public void remove_ModeChanged(_DXHTMLEditorEvents_ModeChangedEventHandler handler)
      {
      System.Threading.Monitor.Enter(this);
      try
				{
				if (m_aEventSinkHelpers != null)
					{
					int count = m_aEventSinkHelpers.Count;
					for (int index = 0; index < count; index++)
						{
						_DXHTMLEditorEvents_SinkHelper sinkHelper = (_DXHTMLEditorEvents_SinkHelper)m_aEventSinkHelpers[index];
						if (sinkHelper.m_ModeChangedDelegate != null && sinkHelper.m_ModeChangedDelegate.Equals(handler))
							{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
							if (count == 1)
								{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								}
							break;
							}
						}
					}
				}
			finally
				{
				System.Threading.Monitor.Exit(this);
				}
      }

    /// <summary>
    /// The ContextMenuClicked handler receives one string argument forwarded unchanged from the COM
    /// call.
    /// </summary>
    public void add_ContextMenuClicked(_DXHTMLEditorEvents_ContextMenuClickedEventHandler handler)
      {
			System.Threading.Monitor.Enter(this);
      try
				{
				if (m_ConnectionPoint == null) 
					Init();
			
				_DXHTMLEditorEvents_SinkHelper sinkHelper = new _DXHTMLEditorEvents_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_ContextMenuClickedDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
				}
			finally
				{
				System.Threading.Monitor.Exit(this);
				}
      }

    /// <summary>
    /// Matches on m_ContextMenuClickedDelegate; the break after RemoveAt keeps the cached count
    /// from indexing past the shortened list.
    /// </summary>
    public void remove_ContextMenuClicked(_DXHTMLEditorEvents_ContextMenuClickedEventHandler handler)
      {
      System.Threading.Monitor.Enter(this);
      try
				{
				if (m_aEventSinkHelpers != null)
					{
					int count = m_aEventSinkHelpers.Count;
					for (int index = 0; index < count; index++)
						{
						_DXHTMLEditorEvents_SinkHelper sinkHelper = (_DXHTMLEditorEvents_SinkHelper)m_aEventSinkHelpers[index];
						if (sinkHelper.m_ContextMenuClickedDelegate != null && sinkHelper.m_ContextMenuClickedDelegate.Equals(handler))
							{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
							if (count == 1)
								{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								}
							break;
							}
						}
					}
				}
			finally
				{
				System.Threading.Monitor.Exit(this);
				}
      }

    /// <summary>
    /// Last of the add accessors; the handler is stored in m_ContextMenuActivatedDelegate, and Init
    /// runs first if no connection point is held.
    /// </summary>
    public void add_ContextMenuActivated(_DXHTMLEditorEvents_ContextMenuActivatedEventHandler handler)
      {
			System.Threading.Monitor.Enter(this);
      try
				{
				if (m_ConnectionPoint == null) 
					Init();
			
				_DXHTMLEditorEvents_SinkHelper sinkHelper = new _DXHTMLEditorEvents_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_ContextMenuActivatedDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
				}
			finally
				{
				System.Threading.Monitor.Exit(this);
				}
      }

    /// <summary>
    /// Matches on m_ContextMenuActivatedDelegate. Like every remove accessor here, it does nothing
    /// when the list is null.
    /// </summary>
    public void remove_ContextMenuActivated(_DXHTMLEditorEvents_ContextMenuActivatedEventHandler handler)
      {
      System.Threading.Monitor.Enter(this);
      try
				{
				if (m_aEventSinkHelpers != null)
					{
					int count = m_aEventSinkHelpers.Count;
					for (int index = 0; index < count; index++)
						{
						_DXHTMLEditorEvents_SinkHelper sinkHelper = (_DXHTMLEditorEvents_SinkHelper)m_aEventSinkHelpers[index];
						if (sinkHelper.m_ContextMenuActivatedDelegate != null && sinkHelper.m_ContextMenuActivatedDelegate.Equals(handler))
							{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
							if (count == 1)
								{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
								}
							break;
							}
						}
					}
				}
			finally
				{
				System.Threading.Monitor.Exit(this);
				}
      }

    /// <summary>
    /// Set once in the constructor and read only by Init to locate the connection point.
    /// </summary>
    private IConnectionPointContainer m_ConnectionPointContainer;
		/// <summary>
		/// Holds one sink per active subscription, in the order they were added, across all eleven
		/// events. Init sets it together with m_ConnectionPoint, and the last remove clears it
		/// together with m_ConnectionPoint.
		/// </summary>
		private ArrayList m_aEventSinkHelpers;
		/// <summary>
		/// The connection point every sink is advised on. It is released through
		/// Marshal.ReleaseComObject when the last sink is removed.
		/// </summary>
		private IConnectionPoint m_ConnectionPoint;
		}
	}
