/*
 * Declares the managed class through which the editor's COM object is created and called. No
 * extern member has a managed body: the runtime dispatches each call to the COM object's member
 * with the matching DispId and marshals strings as BSTRs. Events raised by the object come through
 * the source interface named on the class, which the sink helper in this document implements.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace GalleRio
  {
  [ComImport]
  [Guid("0EED7206-1661-11D7-84A3-00606744831D")]
  [ClassInterface(ClassInterfaceType.None)]
  [TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl)]
  [ComSourceInterfaces("GalleRio._DXHTMLEditorEvents\0\0")]
  public partial class XHTMLEditorClass : GalleRio._DXHTMLEditor, GalleRio.XHTMLEditor, GalleRio._DXHTMLEditorEvents_Event
    {
    /// <summary>
    /// DispIds 120 through 131 run in order, one per method. The COM object matches calls by these
    /// numbers, so changing a DispId sends the call to a different member, or to none.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(120)]
    public extern virtual void CallToolbarButton([MarshalAs(UnmanagedType.BStr)] string sID);

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(121)]
    public extern virtual void ApplyStyleID([MarshalAs(UnmanagedType.BStr)] string sID);

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(122)]
    public extern virtual void ApplyStyleXML([MarshalAs(UnmanagedType.BStr)] string sStyle);

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(123)]
    public extern virtual void InsertXML([MarshalAs(UnmanagedType.BStr)] string sValue);

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(124)]
    public extern virtual void InsertText([MarshalAs(UnmanagedType.BStr)] string sValue);

    /// <summary>
    /// The BSTR result becomes a managed string on return.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(125)]
    [return: MarshalAs(UnmanagedType.BStr)]
    public extern virtual string CurrentStyles();

    /// <summary>
    /// Takes a markup string and returns a string, and both cross the COM boundary as BSTRs.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(126)]
    [return: MarshalAs(UnmanagedType.BStr)]
    public extern virtual string Fix([MarshalAs(UnmanagedType.BStr)] string sMarkup);

    /// <summary>
    /// The three BSTR arguments reach the COM member in this order.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(127)]
    public extern virtual void SetAttribute([MarshalAs(UnmanagedType.BStr)] string sQPath, [MarshalAs(UnmanagedType.BStr)] string sName, [MarshalAs(UnmanagedType.BStr)] string sValue);

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(128)]
    public extern virtual void RemoveAttribute([MarshalAs(UnmanagedType.BStr)] string sQPath, [MarshalAs(UnmanagedType.BStr)] string sName);

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(129)]
    public extern virtual void ClearContextMenu();

    /// <summary>
    /// Three BSTR arguments, like SetAttribute, passed positionally.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(130)]
    public extern virtual void AddToContextMenu([MarshalAs(UnmanagedType.BStr)] string sID, [MarshalAs(UnmanagedType.BStr)] string sName, [MarshalAs(UnmanagedType.BStr)] string sGroup);

    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(131)]
    public extern virtual void ClearCache();

    /// <summary>
    /// -552 is the standard OLE control DispId for an About box, which is why it sits outside the
    /// 120-131 run.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(-552)]
    public extern virtual void AboutBox();
    }
  }
