/*
 * Declares the COM event plumbing for an ActiveX control that raises five events: mouse down,
 * double-click and up, plus find-next and replace requests from a text search. __MYOCX is the
 * dispatch source interface the control calls by DispId. Each event has a delegate type whose
 * signature copies its source method. __MYOCX_Event exposes .NET add/remove pairs, and its
 * ComEventInterface attribute hands those calls to __MYOCX_EventProvider to connect handlers to
 * the control.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace GARNETOR
{

    /// <summary>
    /// Kept out of COM; the signature must stay in step with MouseDblClick on the source interface.
    /// </summary>
    [ComVisible(false)]
    public delegate void __MYOCX_MouseDblClickEventHandler([In][Out] ref short Button, [In][Out] ref int id);

    /// <summary>
    /// Same shape as DispId 1; because both arguments are by-ref, a handler's changes to Button or
    /// id are passed back to the control.
    /// </summary>
    [ComVisible(false)]
    public delegate void __MYOCX_MouseDownEventHandler([In][Out] ref short Button, [In][Out] ref int id);

    [ComVisible(false)]
    public delegate void __MYOCX_MouseUpEventHandler([In][Out] ref short Button, [In][Out] ref int id);

    /// <summary>
    /// The search text is marshalled as a BSTR to match TextFindNextClick at DispId 4; changing
    /// either side alone breaks the event's binding.
    /// </summary>
    [ComVisible(false)]
    public delegate void __MYOCX_TextFindNextClickEventHandler([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sFindNext, [In][Out] ref bool bDown, [In][Out] ref bool bMatchCase, [In][Out] ref bool bWholeWord);

    [ComVisible(false)]
    public delegate void __MYOCX_TextReplaceClickEventHandler([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sFindNext, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sReplaceNext, [In][Out] ref bool bReplaceAll, [In][Out] ref bool bMatchCase, [In][Out] ref bool bWholeWord);

    /// <summary>
    /// The first type in ComEventInterface is the source interface and the second implements this
    /// one, so casting the control to __MYOCX_Event sends add/remove calls to the provider.
    /// </summary>
    [ComVisible(false), ComEventInterface(typeof(__MYOCX), typeof(__MYOCX_EventProvider))]
    public interface __MYOCX_Event
    {
        /// <summary>
        /// Each add/remove pair takes the delegate type matching one source method, and the same
        /// delegate instance should be passed to remove that was passed to add.
        /// </summary>
        void add_MouseDown(__MYOCX_MouseDownEventHandler MouseDownDelegate);
        void remove_MouseDown(__MYOCX_MouseDownEventHandler MouseDownDelegate);
        void add_MouseDblClick(__MYOCX_MouseDblClickEventHandler MouseDblClickDelegate);
        void remove_MouseDblClick(__MYOCX_MouseDblClickEventHandler MouseDblClickDelegate);
        void add_MouseUp(__MYOCX_MouseUpEventHandler MouseUpDelegate);
        void remove_MouseUp(__MYOCX_MouseUpEventHandler MouseUpDelegate);
        void add_TextFindNextClick(__MYOCX_TextFindNextClickEventHandler TextFindNextClickDelegate);
        void remove_TextFindNextClick(__MYOCX_TextFindNextClickEventHandler TextFindNextClickDelegate);
        void add_TextReplaceClick(__MYOCX_TextReplaceClickEventHandler TextReplaceClickDelegate);
        void remove_TextReplaceClick(__MYOCX_TextReplaceClickEventHandler TextReplaceClickDelegate);
    }

    /// <summary>
    /// Dispatch-only source interface, so the control
    /// raises each event by DispId; the GUID and DispIds must match its type library or events stop
    /// arriving.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible), Guid("8DD610B2-7070-4291-B464-F700BC238873"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface __MYOCX
    {
        /// <summary>
        /// DispIds 1 to 5 are the numbers the control raises events by, so renumbering one routes
        /// that event to the wrong handler.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(1)]
        void MouseDown([In, Out] ref short Button, [In, Out] ref int id);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(2)]
        void MouseDblClick([In, Out] ref short Button, [In, Out] ref int id);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(3)]
        void MouseUp([In, Out] ref short Button, [In, Out] ref int id);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(4)]
        void TextFindNextClick([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sFindNext, [In, Out] ref bool bDown, [In, Out] ref bool bMatchCase, [In, Out] ref bool bWholeWord);
        /// <summary>
        /// Parameters are by-ref, so a handler can write back values the control then sees, for
        /// example changing the search text or setting bReplaceAll.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(5)]
        void TextReplaceClick([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sFindNext, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sReplaceNext, [In, Out] ref bool bReplaceAll, [In, Out] ref bool bMatchCase, [In, Out] ref bool bWholeWord);
    }
}
