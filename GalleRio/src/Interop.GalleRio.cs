/*
 * Declares the managed COM interop surface for an editor control: a dispatch interface for calling
 * the control, a source interface the control calls back through when events occur, and one
 * delegate per event whose signature mirrors that event method. Every call goes through IDispatch
 * and is matched by DispId. Strings cross as BSTRs. Parameters declared ref with In and Out let
 * managed code read the value the control passes and return a changed one. The delegates stay out
 * of COM and exist only for managed event wiring.
 */
namespace GalleRio
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// Because this is a pure dispatch interface, calls are resolved by the DispId on each member,
    /// not by declaration order, so those ids and the GUID must match the control's type library
    /// exactly. FHidden flags the interface as hidden from type browsers.
    /// </summary>
    [ComImport()]
    [GuidAttribute("0EED7204-1661-11D7-84A3-00606744831D")]
    [InterfaceTypeAttribute(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    public interface _DXHTMLEditor
    {
        
        /// <summary>
        /// The id is passed In only, so anything the control does to the BSTR is not copied back to
        /// the caller.
        /// </summary>
        [DispId(120)]
        void CallToolbarButton([InAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] string sID);
        
        [DispId(121)]
        void ApplyStyleID([InAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] string sID);
        
        [DispId(122)]
        void ApplyStyleXML([InAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] string sStyle);
        
        [DispId(123)]
        void InsertXML([InAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] string sValue);
        
        [DispId(124)]
        void InsertText([InAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] string sValue);
        
        [DispId(125)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string CurrentStyles();
        
        /// <summary>
        /// The marshaller turns the returned BSTR into a managed string, so the caller gets the
        /// control's result as an ordinary string.
        /// </summary>
        [DispId(126)]
        [return: MarshalAsAttribute(UnmanagedType.BStr)]
        string Fix([InAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] string sMarkup);
        
        /// <summary>
        /// The three strings are all In only, so nothing is returned to the caller through them.
        /// </summary>
        [DispId(127)]
        void SetAttribute([InAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] string sQPath, [InAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] string sName, [InAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] string sValue);
        
        [DispId(128)]
        void RemoveAttribute([InAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] string sQPath, [InAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] string sName);
        
        [DispId(129)]
        void ClearContextMenu();
        
        [DispId(130)]
        void AddToContextMenu([InAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] string sID, [InAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] string sName, [InAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] string sGroup);
        
        [DispId(131)]
        void ClearCache();
        
        /// <summary>
        /// A DispId of -552 is the reserved standard id for showing an About box, unlike the
        /// positive ids above.
        /// </summary>
        [DispId(-552)]
        void AboutBox();
    }
    
    /// <summary>
    /// This is the source interface: the control calls these methods on a connected sink, so the
    /// roles are reversed and the sink runs managed code that the control waits on.
    /// </summary>
    [ComImport()]
    [GuidAttribute("0EED7205-1661-11D7-84A3-00606744831D")]
    [InterfaceTypeAttribute(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FDispatchable)]
    public interface _DXHTMLEditorEvents
    {
        
        [DispId(1)]
        void ButtonClicked([InAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] string sButton, [InAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] string sState);
        
        [DispId(2)]
        void TagListChanged();
        
        [DispId(3)]
        void ContentChanged();
        
        /// <summary>
        /// The request arrives In only, while the response is In/Out, so whatever the handler
        /// assigns to it is marshalled back to the control as the reply.
        /// </summary>
        [DispId(4)]
        void SOAPCall([InAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] string sID, [InAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] string sRequest, [InAttribute(), OutAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string sResponse);
        
        /// <summary>
        /// Both arguments are by reference, so a handler may rewrite the pasted data and switch the
        /// markup flag before the control goes on with the paste.
        /// </summary>
        [DispId(5)]
        void Paste(ref bool bMarkup, [InAttribute(), OutAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string sData);
        
        [DispId(6)]
        void FocusSet();
        
        [DispId(7)]
        void FocusLost();
        
        /// <summary>
        /// Four values return to the control: edited attribute and metadata strings and two
        /// separate cancel flags, one for the dialog and one for the whole operation.
        /// </summary>
        [DispId(8)]
        void DialogProperties([InAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] string sQPath, [InAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] string sElement, [InAttribute(), OutAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string sAttributes, [InAttribute(), OutAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] ref string sMetadata, ref bool bCancelDialog, ref bool bCancelOperation);
        
        [DispId(9)]
        void ModeChanged([InAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] string sFrom, [InAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] string sTo);
        
        [DispId(10)]
        void ContextMenuClicked([InAttribute(), MarshalAsAttribute(UnmanagedType.BStr)] string sID);
        
        [DispId(11)]
        void ContextMenuActivated();
    }
    
    /// <summary>
    /// Each delegate copies its event method's parameters in order, type and ref-ness, so arguments
    /// can be forwarded unchanged. ComVisible(false) keeps these types out of anything exported to
    /// COM.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DXHTMLEditorEvents_ButtonClickedEventHandler([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sButton, [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sState);
    
    [ComVisibleAttribute(false)]
    public delegate void _DXHTMLEditorEvents_TagListChangedEventHandler();
    
    [ComVisibleAttribute(false)]
    public delegate void _DXHTMLEditorEvents_ContentChangedEventHandler();
    
    [ComVisibleAttribute(false)]
    public delegate void _DXHTMLEditorEvents_SOAPCallEventHandler([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sID, [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sRequest, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sResponse);
    
    /// <summary>
    /// The explicit In and Out on the bool only restate what ref already means, so this still
    /// matches the interface method, which leaves them off.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DXHTMLEditorEvents_PasteEventHandler([InAttribute()] [OutAttribute()] ref bool bMarkup, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sData);
    
    [ComVisibleAttribute(false)]
    public delegate void _DXHTMLEditorEvents_FocusSetEventHandler();
    
    [ComVisibleAttribute(false)]
    public delegate void _DXHTMLEditorEvents_FocusLostEventHandler();
    
    /// <summary>
    /// The four ref parameters must stay ref here as well, or changes made by the handler would
    /// never reach the control.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DXHTMLEditorEvents_DialogPropertiesEventHandler([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sQPath, [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sElement, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sAttributes, [InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string sMetadata, [InAttribute()] [OutAttribute()] ref bool bCancelDialog, [InAttribute()] [OutAttribute()] ref bool bCancelOperation);
    
    [ComVisibleAttribute(false)]
    public delegate void _DXHTMLEditorEvents_ModeChangedEventHandler([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sFrom, [InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sTo);
    
    [ComVisibleAttribute(false)]
    public delegate void _DXHTMLEditorEvents_ContextMenuClickedEventHandler([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string sID);
    
    /// <summary>
    /// This takes no arguments, just as its event method has none, so the handler simply learns
    /// that the menu was activated.
    /// </summary>
    [ComVisibleAttribute(false)]
    public delegate void _DXHTMLEditorEvents_ContextMenuActivatedEventHandler();
}
