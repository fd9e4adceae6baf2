/*
 * Completes the event provider that the runtime builds on the control's connection point container
 * and that receives subscriptions made on _DXHTMLEditorEvents_Event. Each event here is
 * implemented explicitly, so it is reached only through that interface, and it hands the delegate
 * to the add_ or remove_ method of the same name. As the tests show, each added handler gets its
 * own sink and cookie, removing a handler unadvises only that cookie, and Finalize unadvises the
 * rest and releases the connection point.
 */
using System.Runtime.InteropServices;

namespace GalleRio
	{
	/// <summary>
	/// The other part of the provider: the events of _DXHTMLEditorEvents_Event, each joined to its
	/// add_ and remove_ method, and the Finalize that Dispose runs.
	/// </summary>
  internal sealed partial class _DXHTMLEditorEvents_EventProvider
		{
    event _DXHTMLEditorEvents_ButtonClickedEventHandler _DXHTMLEditorEvents_Event.ButtonClicked
      {
      add { add_ButtonClicked(value); }
      remove { remove_ButtonClicked(value); }
      }

    event _DXHTMLEditorEvents_TagListChangedEventHandler _DXHTMLEditorEvents_Event.TagListChanged
      {
      add { add_TagListChanged(value); }
      remove { remove_TagListChanged(value); }
      }

    event _DXHTMLEditorEvents_ContentChangedEventHandler _DXHTMLEditorEvents_Event.ContentChanged
      {
      add { add_ContentChanged(value); }
      remove { remove_ContentChanged(value); }
      }

    event _DXHTMLEditorEvents_SOAPCallEventHandler _DXHTMLEditorEvents_Event.SOAPCall
      {
      add { add_SOAPCall(value); }
      remove { remove_SOAPCall(value); }
      }

    event _DXHTMLEditorEvents_PasteEventHandler _DXHTMLEditorEvents_Event.Paste
      {
      add { add_Paste(value); }
      remove { remove_Paste(value); }
      }

    event _DXHTMLEditorEvents_FocusSetEventHandler _DXHTMLEditorEvents_Event.FocusSet
      {
      add { add_FocusSet(value); }
      remove { remove_FocusSet(value); }
      }

    event _DXHTMLEditorEvents_FocusLostEventHandler _DXHTMLEditorEvents_Event.FocusLost
      {
      add { add_FocusLost(value); }
      remove { remove_FocusLost(value); }
      }

    event _DXHTMLEditorEvents_DialogPropertiesEventHandler _DXHTMLEditorEvents_Event.DialogProperties
      {
      add { add_DialogProperties(value); }
      remove { remove_DialogProperties(value); }
      }

    event _DXHTMLEditorEvents_ModeChangedEventHandler _DXHTMLEditorEvents_Event.ModeChanged
      {
      add { add_ModeChanged(value); }
      remove { remove_ModeChanged(value); }
      }

    event _DXHTMLEditorEvents_ContextMenuClickedEventHandler _DXHTMLEditorEvents_Event.ContextMenuClicked
      {
      add { add_ContextMenuClicked(value); }
      remove { remove_ContextMenuClicked(value); }
      }

    event _DXHTMLEditorEvents_ContextMenuActivatedEventHandler _DXHTMLEditorEvents_Event.ContextMenuActivated
      {
      add { add_ContextMenuActivated(value); }
      remove { remove_ContextMenuActivated(value); }
      }

    /// <summary>
    /// Unadvises every sink helper still connected and releases the connection point.
    /// </summary>
    public void Finalize()
      {
      // Monitor.Exit in the finally block releases the lock even when Unadvise or ReleaseComObject
      // throws.
      System.Threading.Monitor.Enter(this);
      try
				{
				// After a run that gets through, the connection point is null, so a later call
				// does nothing.
				if (m_ConnectionPoint != null)
					{
					foreach (_DXHTMLEditorEvents_SinkHelper sinkHelper in m_aEventSinkHelpers)
						m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
					// ReleaseComObject needs a COM object: given a managed connection point it
					// throws ArgumentException, after every cookie has already been unadvised.
					Marshal.ReleaseComObject(m_ConnectionPoint);
					m_ConnectionPoint = null;
					m_aEventSinkHelpers = null;
					}
				}
			finally
				{
				System.Threading.Monitor.Exit(this);
				}
      }
		}
	}
