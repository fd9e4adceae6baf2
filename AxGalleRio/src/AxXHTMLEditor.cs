/*
 * Wraps the editor's ActiveX control as a Windows Forms control. The base constructor gives AxHost
 * the class id to create, the same one as on XHTMLEditorClass. Once the control exists,
 * AttachInterfaces keeps its dispatch interface in ocx, and CreateSink connects an
 * AxXHTMLEditorEventMulticaster to its event source through a connection point cookie, which
 * DetachSink disconnects. Method calls flow from the caller through ocx to the control. Event
 * calls flow back from the control through the multicaster to the handlers attached here, which
 * the internal RaiseOn methods invoke.
 */
namespace AxGalleRio
{
  /// <summary>
  /// Windows Forms wrapper of the XHTML editor control (the coclass GalleRio.XHTMLEditorClass):
  /// AxHost creates the control from its CLSID, the editor's methods are forwarded to it, and its
  /// events arrive through AxXHTMLEditorEventMulticaster as the .NET events below.
  /// </summary>
  [System.Windows.Forms.AxHost.ClsidAttribute("{0eed7206-1661-11d7-84a3-00606744831d}")]
  public class AxXHTMLEditor : System.Windows.Forms.AxHost
  {
    /// <summary>
    /// Null until AttachInterfaces has run for a created control, and still null if the cast there
    /// throws, because that exception is caught; the methods test it before every call.
    /// </summary>
    private GalleRio._DXHTMLEditor ocx;
    private AxXHTMLEditorEventMulticaster eventMulticaster;
    /// <summary>
    /// The connection made in CreateSink. DetachSink disconnects it, and that is what stops the
    /// control's events from reaching the multicaster.
    /// </summary>
    private System.Windows.Forms.AxHost.ConnectionPointCookie cookie;

    /// <summary>
    /// AxHost creates the control from this class id, so it must match the ClsidAttribute above and
    /// the Guid on XHTMLEditorClass.
    /// </summary>
    public AxXHTMLEditor() : base("0eed7206-1661-11d7-84a3-00606744831d")
    {
    }

    /// <summary>
    /// Events whose COM method has parameters use a generated handler whose args object carries
    /// them, with settable members for the ref ones; the five without parameters use EventHandler
    /// and EventArgs.
    /// </summary>
    public event _DXHTMLEditorEvents_ButtonClickedEventHandler ButtonClicked;

    public event System.EventHandler TagListChanged;

    public event System.EventHandler ContentChanged;

    /// <summary>
    /// A handler answers by setting sResponse on the args. The tests show that value reaching the
    /// caller's ref argument, and the value passed in coming back unchanged when no handler is
    /// attached.
    /// </summary>
    public event _DXHTMLEditorEvents_SOAPCallEventHandler SOAPCall;

    public event _DXHTMLEditorEvents_PasteEventHandler Paste;

    public event System.EventHandler FocusSet;

    public event System.EventHandler FocusLost;

    public event _DXHTMLEditorEvents_DialogPropertiesEventHandler DialogProperties;

    public event _DXHTMLEditorEvents_ModeChangedEventHandler ModeChanged;

    public event _DXHTMLEditorEvents_ContextMenuClickedEventHandler ContextMenuClicked;

    public event System.EventHandler ContextMenuActivated;

    /// <summary>
    /// Every editor method follows this pattern: when ocx is null it throws
    /// InvalidActiveXStateException, naming itself as a method invoke; otherwise it forwards its
    /// arguments unchanged and returns whatever the control returns.
    /// </summary>
    public virtual void CallToolbarButton(string sID)
    {
      if (this.ocx == null)
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CallToolbarButton", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      this.ocx.CallToolbarButton(sID);
    }

    public virtual void ApplyStyleID(string sID)
    {
      if (this.ocx == null)
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ApplyStyleID", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      this.ocx.ApplyStyleID(sID);
    }

    public virtual void ApplyStyleXML(string sStyle)
    {
      if (this.ocx == null)
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ApplyStyleXML", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      this.ocx.ApplyStyleXML(sStyle);
    }

    public virtual void InsertXML(string sValue)
    {
      if (this.ocx == null)
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("InsertXML", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      this.ocx.InsertXML(sValue);
    }

    public virtual void InsertText(string sValue)
    {
      if (this.ocx == null)
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("InsertText", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      this.ocx.InsertText(sValue);
    }

    public virtual string CurrentStyles()
    {
      if (this.ocx == null)
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CurrentStyles", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      return this.ocx.CurrentStyles();
    }

    public virtual string Fix(string sMarkup)
    {
      if (this.ocx == null)
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Fix", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      return this.ocx.Fix(sMarkup);
    }

    public virtual void SetAttribute(string sQPath, string sName, string sValue)
    {
      if (this.ocx == null)
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetAttribute", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      this.ocx.SetAttribute(sQPath, sName, sValue);
    }

    public virtual void RemoveAttribute(string sQPath, string sName)
    {
      if (this.ocx == null)
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("RemoveAttribute", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      this.ocx.RemoveAttribute(sQPath, sName);
    }

    public virtual void ClearContextMenu()
    {
      if (this.ocx == null)
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ClearContextMenu", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      this.ocx.ClearContextMenu();
    }

    public virtual void AddToContextMenu(string sID, string sName, string sGroup)
    {
      if (this.ocx == null)
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AddToContextMenu", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      this.ocx.AddToContextMenu(sID, sName, sGroup);
    }

    public virtual void ClearCache()
    {
      if (this.ocx == null)
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ClearCache", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      this.ocx.ClearCache();
    }

    public virtual void AboutBox()
    {
      if (this.ocx == null)
        throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("AboutBox", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
      this.ocx.AboutBox();
    }

    /// <summary>
    /// AxHost calls this to hook up events. The cookie advises the multicaster on the object in ocx
    /// for the _DXHTMLEditorEvents interface, so the control's event calls reach the multicaster.
    /// </summary>
    protected override void CreateSink()
    {
      try
      {
        this.eventMulticaster = new AxXHTMLEditorEventMulticaster(this);
        this.cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(GalleRio._DXHTMLEditorEvents));
      }
      catch (System.Exception)
      {
      }
    }

    protected override void DetachSink()
    {
      try
      {
        this.cookie.Disconnect();
      }
      catch (System.Exception)
      {
      }
    }

    protected override void AttachInterfaces()
    {
      try
      {
        // GetOcx gives the created control's object, and the cast to _DXHTMLEditor is what lets
        // the methods above call into it.
        this.ocx = (GalleRio._DXHTMLEditor)this.GetOcx();
      }
      catch (System.Exception)
      {
      }
    }

    /// <summary>
    /// Each RaiseOn method invokes the handlers in order of subscription on the calling thread and
    /// does nothing when none are attached. The args object is passed as it is, so values a handler
    /// sets on it are what the multicaster reads afterwards.
    /// </summary>
    internal void RaiseOnButtonClicked(object sender, _DXHTMLEditorEvents_ButtonClickedEvent e)
    {
      if (this.ButtonClicked != null)
        this.ButtonClicked(sender, e);
    }

    internal void RaiseOnTagListChanged(object sender, System.EventArgs e)
    {
      if (this.TagListChanged != null)
        this.TagListChanged(sender, e);
    }

    internal void RaiseOnContentChanged(object sender, System.EventArgs e)
    {
      if (this.ContentChanged != null)
        this.ContentChanged(sender, e);
    }

    internal void RaiseOnSOAPCall(object sender, _DXHTMLEditorEvents_SOAPCallEvent e)
    {
      if (this.SOAPCall != null)
        this.SOAPCall(sender, e);
    }

    internal void RaiseOnPaste(object sender, _DXHTMLEditorEvents_PasteEvent e)
    {
      if (this.Paste != null)
        this.Paste(sender, e);
    }

    internal void RaiseOnFocusSet(object sender, System.EventArgs e)
    {
      if (this.FocusSet != null)
        this.FocusSet(sender, e);
    }

    internal void RaiseOnFocusLost(object sender, System.EventArgs e)
    {
      if (this.FocusLost != null)
        this.FocusLost(sender, e);
    }

    internal void RaiseOnDialogProperties(object sender, _DXHTMLEditorEvents_DialogPropertiesEvent e)
    {
      if (this.DialogProperties != null)
        this.DialogProperties(sender, e);
    }

    internal void RaiseOnModeChanged(object sender, _DXHTMLEditorEvents_ModeChangedEvent e)
    {
      if (this.ModeChanged != null)
        this.ModeChanged(sender, e);
    }

    internal void RaiseOnContextMenuClicked(object sender, _DXHTMLEditorEvents_ContextMenuClickedEvent e)
    {
      if (this.ContextMenuClicked != null)
        this.ContextMenuClicked(sender, e);
    }

    internal void RaiseOnContextMenuActivated(object sender, System.EventArgs e)
    {
      if (this.ContextMenuActivated != null)
        this.ContextMenuActivated(sender, e);
    }

  }
}
