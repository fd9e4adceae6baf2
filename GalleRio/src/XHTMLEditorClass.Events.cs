/*
 * Declares the coclass's eleven events, one for each event of _DXHTMLEditorEvents_Event with the
 * same handler type, which is how XHTMLEditorClass implements that interface. All of them are
 * virtual and extern, and their add and remove accessors have no managed body.
 */
using System.Runtime.CompilerServices;

namespace GalleRio
  {
  /// <summary>
  /// The events of the coclass; like its methods they are implemented by the runtime, which goes
  /// through the event provider named on _DXHTMLEditorEvents_Event.
  /// </summary>
  public partial class XHTMLEditorClass
    {
    /// <summary>
    /// The method: target places the attribute on both accessors of the event. InternalCall with
    /// MethodCodeType.Runtime is what lets an extern event compile without a body and be supplied
    /// by the runtime.
    /// </summary>
    [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern event _DXHTMLEditorEvents_ButtonClickedEventHandler ButtonClicked;

    [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern event _DXHTMLEditorEvents_TagListChangedEventHandler TagListChanged;

    [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern event _DXHTMLEditorEvents_ContentChangedEventHandler ContentChanged;

    /// <summary>
    /// SOAPCall's handler takes its response as a ref parameter, as the tests show, so a handler's
    /// answer goes back to the control through this same subscription.
    /// </summary>
    [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern event _DXHTMLEditorEvents_SOAPCallEventHandler SOAPCall;

    [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern event _DXHTMLEditorEvents_PasteEventHandler Paste;

    [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern event _DXHTMLEditorEvents_FocusSetEventHandler FocusSet;

    [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern event _DXHTMLEditorEvents_FocusLostEventHandler FocusLost;

    [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern event _DXHTMLEditorEvents_DialogPropertiesEventHandler DialogProperties;

    [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern event _DXHTMLEditorEvents_ModeChangedEventHandler ModeChanged;

    [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern event _DXHTMLEditorEvents_ContextMenuClickedEventHandler ContextMenuClicked;

    [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    public virtual extern event _DXHTMLEditorEvents_ContextMenuActivatedEventHandler ContextMenuActivated;
    }
  }
