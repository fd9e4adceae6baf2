using System.Runtime.CompilerServices;

namespace GalleRio
  {
  /// <summary>
  /// The events of the coclass; like its methods they are implemented by the runtime, which goes
  /// through the event provider named on _DXHTMLEditorEvents_Event.
  /// </summary>
  public partial class XHTMLEditorClass
    {
    public virtual extern event _DXHTMLEditorEvents_ButtonClickedEventHandler ButtonClicked;

    public virtual extern event _DXHTMLEditorEvents_TagListChangedEventHandler TagListChanged;

    public virtual extern event _DXHTMLEditorEvents_ContentChangedEventHandler ContentChanged;

    public virtual extern event _DXHTMLEditorEvents_SOAPCallEventHandler SOAPCall;

    public virtual extern event _DXHTMLEditorEvents_PasteEventHandler Paste;

    public virtual extern event _DXHTMLEditorEvents_FocusSetEventHandler FocusSet;

    public virtual extern event _DXHTMLEditorEvents_FocusLostEventHandler FocusLost;

    public virtual extern event _DXHTMLEditorEvents_DialogPropertiesEventHandler DialogProperties;

    public virtual extern event _DXHTMLEditorEvents_ModeChangedEventHandler ModeChanged;

    public virtual extern event _DXHTMLEditorEvents_ContextMenuClickedEventHandler ContextMenuClicked;

    public virtual extern event _DXHTMLEditorEvents_ContextMenuActivatedEventHandler ContextMenuActivated;
    }
  }
