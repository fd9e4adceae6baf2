/*
 * Turns the editor control's COM event callbacks into .NET events. The multicaster implements
 * GalleRio._DXHTMLEditorEvents. Each callback packs its arguments into an event-argument object,
 * or a plain EventArgs when there are none, and passes it with the parent control as sender to the
 * matching RaiseOn method of AxXHTMLEditor. Where a callback has ref parameters, the argument
 * fields are public and writable, and the multicaster copies them back after raising, so changes
 * made by handlers reach the caller.
 */
namespace AxGalleRio
{
  public class _DXHTMLEditorEvents_ButtonClickedEvent
  {
    public string sButton;
    public string sState;

    public _DXHTMLEditorEvents_ButtonClickedEvent(System.String sButton, System.String sState)
    {
      this.sButton = sButton;
      this.sState = sState;
    }
  }

  public class _DXHTMLEditorEvents_SOAPCallEvent
  {
    public string sID;
    public string sRequest;
    public string sResponse;

    public _DXHTMLEditorEvents_SOAPCallEvent(System.String sID, System.String sRequest, System.String sResponse)
    {
      this.sID = sID;
      this.sRequest = sRequest;
      this.sResponse = sResponse;
    }
  }
  
  /// <summary>
  /// Handlers may rewrite both fields; Paste returns the new values through its ref parameters.
  /// </summary>
  public class _DXHTMLEditorEvents_PasteEvent
  {
    public bool bMarkup;
    public string sData;

    public _DXHTMLEditorEvents_PasteEvent(System.Boolean bMarkup, System.String sData)
    {
      this.bMarkup = bMarkup;
      this.sData = sData;
    }
  }

  /// <summary>
  /// sQPath and sElement are input only; the other four fields are copied back by DialogProperties,
  /// so a handler setting bCancelDialog or bCancelOperation to true hands that decision back to the
  /// caller.
  /// </summary>
  public class _DXHTMLEditorEvents_DialogPropertiesEvent
  {
    public string sQPath;
    public string sElement;
    public string sAttributes;
    public string sMetadata;
    public bool bCancelDialog;
    public bool bCancelOperation;

    public _DXHTMLEditorEvents_DialogPropertiesEvent(System.String sQPath, 
        System.String sElement, System.String sAttributes, 
        System.String sMetadata, System.Boolean bCancelDialog, 
        System.Boolean bCancelOperation)
      {
      this.sQPath = sQPath;
      this.sElement = sElement;
      this.sAttributes = sAttributes;
      this.sMetadata = sMetadata;
      this.bCancelDialog = bCancelDialog;
      this.bCancelOperation = bCancelOperation;
    }
  }

  public class _DXHTMLEditorEvents_ModeChangedEvent
  {
    public string sFrom;
    public string sTo;
    
    public _DXHTMLEditorEvents_ModeChangedEvent(
      System.String sFrom, System.String sTo)
    {
      this.sFrom = sFrom;
      this.sTo = sTo;
    }
  }

  public class _DXHTMLEditorEvents_ContextMenuClickedEvent
  {
    public string sID;
    
    public _DXHTMLEditorEvents_ContextMenuClickedEvent(
      System.String sID)
    {
      this.sID = sID;
    }
  }
  
  /// <summary>
  /// ClassInterfaceType.None stops COM from generating a class interface, so the object is reached
  /// only through the event interface it implements.
  /// </summary>
  [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	public class AxXHTMLEditorEventMulticaster : GalleRio._DXHTMLEditorEvents
	{
		
		/// <summary>
		/// Every callback dereferences this field, and the constructor does not check it, so a null
		/// parent makes each callback throw a NullReferenceException.
		/// </summary>
		private AxXHTMLEditor parent;
		
		public AxXHTMLEditorEventMulticaster(AxXHTMLEditor parent)
		{
			this.parent = parent;
		}
		
		public virtual void ButtonClicked(string sButton, string sState)
		{
			_DXHTMLEditorEvents_ButtonClickedEvent e = 
        new _DXHTMLEditorEvents_ButtonClickedEvent(sButton, sState);
			parent.RaiseOnButtonClicked(parent, e);
		}

    public virtual void TagListChanged()
    {
      // Parameterless callbacks carry no data, so a fresh empty EventArgs is sent each time.
      System.EventArgs e = new System.EventArgs();
      parent.RaiseOnTagListChanged(parent, e);
    }

    public virtual void ContentChanged()
    {
      System.EventArgs e = new System.EventArgs();
      parent.RaiseOnContentChanged(parent, e);
    }

    public virtual void SOAPCall(string sID, string sRequest, ref string sResponse)
    {
      // sResponse enters with the caller's current value, so if no handler assigns it, the same
      // value is returned.
      _DXHTMLEditorEvents_SOAPCallEvent e = 
        new _DXHTMLEditorEvents_SOAPCallEvent(
        sID, sRequest, sResponse);
      parent.RaiseOnSOAPCall(parent, e);
      // The copy-back must come after the raise, or a handler's response would be lost.
      sResponse = e.sResponse;
    }

		public virtual void Paste(ref bool bMarkup, ref string sData)
		{
			_DXHTMLEditorEvents_PasteEvent e = 
        new _DXHTMLEditorEvents_PasteEvent(
        bMarkup, sData);
			// Handlers run before the copy-back, so the last handler to write a field decides what
			// the caller receives.
			parent.RaiseOnPaste(parent, e);
      bMarkup = e.bMarkup;
      sData = e.sData;
		}

    public virtual void FocusSet()
    {
      System.EventArgs e = new System.EventArgs();
      parent.RaiseOnFocusSet(parent, e);
    }

    public virtual void FocusLost()
    {
      System.EventArgs e = new System.EventArgs();
      parent.RaiseOnFocusLost(parent, e);
    }
    
    public virtual void DialogProperties(string sQPath, 
      string sElement, ref string sAttributes, ref string sMetadata, ref bool bCancelDialog, 
      ref bool bCancelOperation)
    {
      _DXHTMLEditorEvents_DialogPropertiesEvent e = 
        new _DXHTMLEditorEvents_DialogPropertiesEvent(
        sQPath, sElement, sAttributes, sMetadata, bCancelDialog, 
        bCancelOperation);
      // All handlers share one event object and see each other's changes to the writable fields.
      parent.RaiseOnDialogProperties(parent, e);
      sAttributes = e.sAttributes;
      sMetadata = e.sMetadata;
      bCancelDialog = e.bCancelDialog;
      bCancelOperation = e.bCancelOperation;
    }

    /// <summary>
    /// There are no ref parameters here, so changes a handler makes to e are not returned.
    /// </summary>
    public virtual void ModeChanged(string sFrom, string sTo)
    {
      _DXHTMLEditorEvents_ModeChangedEvent e = 
        new _DXHTMLEditorEvents_ModeChangedEvent(sFrom, sTo);
      parent.RaiseOnModeChanged(parent, e);
    }

    public virtual void ContextMenuClicked(string sID)
    {
      _DXHTMLEditorEvents_ContextMenuClickedEvent e = 
        new _DXHTMLEditorEvents_ContextMenuClickedEvent(sID);
      parent.RaiseOnContextMenuClicked(parent, e);
    }
    
    public virtual void ContextMenuActivated()
    {
      System.EventArgs e = new System.EventArgs();
      parent.RaiseOnContextMenuActivated(parent, e);
    }  
	}

/// <summary>
/// These delegates give typed signatures for the argument classes above; the multicaster always
/// passes the parent control as sender.
/// </summary>
public delegate void _DXHTMLEditorEvents_ButtonClickedEventHandler(
  object sender,
  _DXHTMLEditorEvents_ButtonClickedEvent e);

public delegate void _DXHTMLEditorEvents_SOAPCallEventHandler(
  object sender,
  _DXHTMLEditorEvents_SOAPCallEvent e);

public delegate void _DXHTMLEditorEvents_PasteEventHandler(
  object sender,
  _DXHTMLEditorEvents_PasteEvent e);

public delegate void _DXHTMLEditorEvents_DialogPropertiesEventHandler(
  object sender,
  _DXHTMLEditorEvents_DialogPropertiesEvent e);

public delegate void _DXHTMLEditorEvents_ModeChangedEventHandler(
  object sender,
  _DXHTMLEditorEvents_ModeChangedEvent e);

public delegate void _DXHTMLEditorEvents_ContextMenuClickedEventHandler(
  object sender,
  _DXHTMLEditorEvents_ContextMenuClickedEvent e);


}
