using System.Runtime.InteropServices;

namespace GalleRio
{
    /// <summary>
    /// Coclass interface of the editor control: new XHTMLEditor() creates XHTMLEditorClass, and
    /// the interface carries both the dispatch members and the events.
    /// </summary>
    [ComImport()]
    [Guid("0EED7204-1661-11D7-84A3-00606744831D")]
    [CoClass(typeof(XHTMLEditorClass))]
    public interface XHTMLEditor : _DXHTMLEditor, _DXHTMLEditorEvents_Event
    {
    }

    /// <summary>
    /// .NET events of the source interface _DXHTMLEditorEvents; the runtime hands every add and
    /// remove to _DXHTMLEditorEvents_EventProvider, which advises a sink helper per handler.
    /// </summary>
    [ComVisible(false)]
    [ComEventInterface(typeof(_DXHTMLEditorEvents), typeof(_DXHTMLEditorEvents_EventProvider))]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _DXHTMLEditorEvents_Event
    {
        event _DXHTMLEditorEvents_ButtonClickedEventHandler ButtonClicked;
        event _DXHTMLEditorEvents_TagListChangedEventHandler TagListChanged;
        event _DXHTMLEditorEvents_ContentChangedEventHandler ContentChanged;
        event _DXHTMLEditorEvents_SOAPCallEventHandler SOAPCall;
        event _DXHTMLEditorEvents_PasteEventHandler Paste;
        event _DXHTMLEditorEvents_FocusSetEventHandler FocusSet;
        event _DXHTMLEditorEvents_FocusLostEventHandler FocusLost;
        event _DXHTMLEditorEvents_DialogPropertiesEventHandler DialogProperties;
        event _DXHTMLEditorEvents_ModeChangedEventHandler ModeChanged;
        event _DXHTMLEditorEvents_ContextMenuClickedEventHandler ContextMenuClicked;
        event _DXHTMLEditorEvents_ContextMenuActivatedEventHandler ContextMenuActivated;
    }
}
