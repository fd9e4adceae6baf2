/*
 * Implements the editor's event interface in managed code. When the COM object calls one of these
 * methods, the method invokes the matching delegate field if it is set and passes every argument
 * straight through. The provider in this document creates one instance per subscription, stores
 * the Advise cookie in it and assigns a single delegate, so on each instance one method forwards
 * and the rest do nothing.
 */
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;

namespace GalleRio
  {
  /// <summary>
  /// This helper class receives the COM events and forwards them to the .NET delegates.
  /// </summary>
  [ClassInterface(ClassInterfaceType.None)]
[TypeLibType(TypeLibTypeFlags.FHidden)]
  public sealed class _DXHTMLEditorEvents_SinkHelper: _DXHTMLEditorEvents
		{
    /// <summary>
    /// Cookie returned by IConnectionPoint.Advise; the provider passes it back to Unadvise to
    /// detach this instance.
    /// </summary>
    public int m_dwCookie;
    public _DXHTMLEditorEvents_ButtonClickedEventHandler m_ButtonClickedDelegate;
    public _DXHTMLEditorEvents_TagListChangedEventHandler m_TagListChangedDelegate;
    public _DXHTMLEditorEvents_ContentChangedEventHandler m_ContentChangedDelegate;
    public _DXHTMLEditorEvents_SOAPCallEventHandler m_SOAPCallDelegate;
    public _DXHTMLEditorEvents_PasteEventHandler m_PasteDelegate;
    public _DXHTMLEditorEvents_FocusSetEventHandler m_FocusSetDelegate;
    public _DXHTMLEditorEvents_FocusLostEventHandler m_FocusLostDelegate;
    public _DXHTMLEditorEvents_DialogPropertiesEventHandler m_DialogPropertiesDelegate;
    public _DXHTMLEditorEvents_ModeChangedEventHandler m_ModeChangedDelegate;
    public _DXHTMLEditorEvents_ContextMenuClickedEventHandler m_ContextMenuClickedDelegate;
    public _DXHTMLEditorEvents_ContextMenuActivatedEventHandler m_ContextMenuActivatedDelegate;
    public void ButtonClicked(string a, string b)
      {
      if (m_ButtonClickedDelegate != null)
        m_ButtonClickedDelegate(a, b);
      return;
      }

    public void TagListChanged()
      {
      if (m_TagListChangedDelegate != null)
        m_TagListChangedDelegate();
      return;
      }

    public void ContentChanged()
      {
      if (m_ContentChangedDelegate != null)
        m_ContentChangedDelegate();
      return;
      }

    /// <summary>
    /// c is passed by ref, so a value the handler assigns is returned to the COM caller of
    /// SOAPCall.
    /// </summary>
    public void SOAPCall(string a, string b, ref string c)
      {
      if (m_SOAPCallDelegate != null)
        m_SOAPCallDelegate(a, b, ref c);
      return;
      }

    /// <summary>
    /// Both arguments are by ref, so the handler can change them and the COM caller sees the new
    /// values.
    /// </summary>
    public void Paste(ref bool a, ref string b)
      {
      if (m_PasteDelegate != null)
        m_PasteDelegate(ref a, ref b);
      return;
      }

    public void FocusSet()
      {
      if (m_FocusSetDelegate != null)
        m_FocusSetDelegate();
      return;
      }

    public void FocusLost()
      {
      if (m_FocusLostDelegate != null)
        m_FocusLostDelegate();
      return;
      }

    /// <summary>
    /// c, d, e and f go by ref and return to the COM caller with whatever the handler set; a and b
    /// are input only.
    /// </summary>
    public void DialogProperties(string a, string b, ref string c, ref string d, ref bool e, ref bool f)
      {
      if (m_DialogPropertiesDelegate != null)
        m_DialogPropertiesDelegate(a, b, ref c, ref d, ref e, ref f);
      return;
      }

    public void ModeChanged(string a, string b)
      {
      if (m_ModeChangedDelegate != null)
        m_ModeChangedDelegate(a, b);
      return;
      }

    public void ContextMenuClicked(string a)
      {
      if (m_ContextMenuClickedDelegate != null)
        m_ContextMenuClickedDelegate(a);
      return;
      }

    public void ContextMenuActivated()
      {
      if (m_ContextMenuActivatedDelegate != null)
        m_ContextMenuActivatedDelegate();
      return;
      }

		/// <summary>
		/// Internal, so only code in this assembly, such as the provider, can create sinks. Every
		/// field starts at zero or null, so no method forwards anything until a delegate is set.
		/// </summary>
		internal _DXHTMLEditorEvents_SinkHelper()
			{
			m_dwCookie = 0;
      m_ButtonClickedDelegate = null;
      m_TagListChangedDelegate = null;
      m_ContentChangedDelegate = null;
      m_SOAPCallDelegate = null;
      m_PasteDelegate = null;
      m_FocusSetDelegate = null;
      m_FocusLostDelegate = null;
      m_DialogPropertiesDelegate = null;
      m_ModeChangedDelegate = null;
      m_ContextMenuClickedDelegate = null;
      m_ContextMenuActivatedDelegate = null;
			}
		}
	}
