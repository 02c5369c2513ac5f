namespace GARNETOR
{
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    using VBRUN;

    /// <summary>
    /// Identity of the control's dual dispatch interface. The Guid must match the registered type
    /// library, or the cast from the control object fails. Because the interface is dual,
    /// calls go through the vtable in declaration order. Reordering, inserting or removing members
    /// here shifts every later slot and sends calls to the wrong native method, even though each
    /// DispId stays correct for late binding. Every int that carries a window, menu, icon, process
    /// or thread handle is 32 bits wide, so the host process must run as x86 for these handles to
    /// round-trip.
    /// </summary>
    [ComImport, Guid("DF2E47B2-7282-4F17-87DE-1BF4B95352D1"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface _MYOCX
    {
        /// <summary>
        /// InternalCall with ComImport means the runtime supplies no body; each call is forwarded
        /// through COM to the control. The DispIds rise by one per member in declaration order, and
        /// that sequence has to stay aligned with the vtable order above.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050002)]
        void AboutBox();
        /// <summary>
        /// All three arguments are ByRef. The callee may write back to the table name, the database
        /// type and the path, so pass variables whose change you can tolerate. Each string crosses
        /// the boundary as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050004)]
        string F_VBP_SQL_TableSwap([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sTableName, [In, Out] ref EDatABaseType xFileType, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sPathFileName);
        /// <summary>
        /// Takes the file name by value as a BSTR, so the caller's string is never written back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050005)]
        string F_WinFilesys_分离文件名([In, MarshalAs(UnmanagedType.BStr)] string sFileName);
        /// <summary>
        /// The argument is marshaled as a VARIANT. A C# string arrives as a BSTR variant, but any
        /// boxed value is accepted at compile time. A non-string argument is passed through to the
        /// control unchanged, and no check is made here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050006)]
        string F_WinFilesys_分离文件路径([In, MarshalAs(UnmanagedType.Struct)] object sFileName);
        /// <summary>
        /// Same VARIANT-typed argument as the path splitter above.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050007)]
        string F_WinFilesys_分离文件扩展名([In, MarshalAs(UnmanagedType.Struct)] object sFileName);
        /// <summary>
        /// DateTime is marshaled as an OLE Automation DATE, which is a double counting days from
        /// 1899-12-30. Noon on 2000-03-01, for example, crosses as 36586.5. Because the parameter
        /// is ByRef, the callee may write a new date back into the variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050008)]
        bool F_VBP_Date_闰年判断([In, Out] ref DateTime dDate);
        /// <summary>
        /// The argument is a 32-bit VB Long passed by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050009)]
        bool F_VBP_Date_分析数值型日期([In] int lDate8);
        /// <summary>
        /// sPath defaults to an empty string when the caller omits it. C# writes that default into
        /// the call site, so the control receives an empty BSTR, not a missing argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005000a)]
        string F_VBP_Str生成临时文件([In, MarshalAs(UnmanagedType.BStr)] string sFileNameHead, [In, MarshalAs(UnmanagedType.BStr)] string sPath = "");
        /// <summary>
        /// lLocation is a by-value 32-bit position. Its base, 0 or 1, is fixed by the control and
        /// not by this declaration.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005000b)]
        string F_VBP_StrInsert([In, MarshalAs(UnmanagedType.BStr)] string strText, [In, MarshalAs(UnmanagedType.BStr)] string strInsert, [In] int lLocation);
        /// <summary>
        /// ByRef string. The control may rewrite the caller's variable as well as return a result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005000c)]
        string F_VBP_StrEnvString([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sStrContainEnv);
        /// <summary>
        /// bIsFolder is Optional with a default of false but is still ByRef. C# lets a COM ref
        /// parameter be omitted and then passes a hidden temporary, so any value written back is
        /// lost. Pass a variable to read it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005000d)]
        bool F_WinFileSys_FileExists([In, MarshalAs(UnmanagedType.BStr)] string sPathFileName, [In, Out, Optional, DefaultParameterValue(false)] ref bool bIsFolder);
        /// <summary>
        /// Both drive and directory are ByRef and may be written back by the control.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005000e)]
        bool F_WinFileSys_建立多级目录([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDrive, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDir);
        /// <summary>
        /// bOnlyFileName defaults to true when omitted. It is a ByRef VARIANT_BOOL, so true crosses
        /// as -1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005000f)]
        bool F_WinFileSys_判断路径文件名是否有效([In, MarshalAs(UnmanagedType.BStr)] string sFileName, [In, Out, Optional, DefaultParameterValue(true)] ref bool bOnlyFileName);
        /// <summary>
        /// Returns a VARIANT. The boxed result may be null when the control leaves the return value
        /// Empty, so test for null before unboxing.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050010)]
        object F_VBP_ShowHtmlHelp([In, MarshalAs(UnmanagedType.BStr)] string sHelpFile, [In, MarshalAs(UnmanagedType.BStr)] string sHelpPage);
        /// <summary>
        /// ByRef input string, returning a 32-bit Long.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050011)]
        int F_VBP_InStrAlphaNumChar([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sstr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050012)]
        int F_VBP_InStrNumChar([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sstr);
        /// <summary>
        /// The four Long shift helpers take and return 32-bit ints. Times is not range-checked on
        /// this side, so whatever the caller passes goes straight to the control.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050013)]
        int F_VBP_ShiftLeftLong([In] int Value, [In] int Times);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050014)]
        int F_VBP_ShiftRightLong([In] int Value, [In] int Times);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050015)]
        int F_VBP_RotateShiftLeftLong([In] int Value, [In] int Times);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050016)]
        int F_VBP_RotateShiftRightLong([In] int Value, [In] int Times);
        /// <summary>
        /// The Integer variants take and return a 16-bit short (VB Integer), while the shift count
        /// stays a 32-bit Long.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050017)]
        short F_VBP_RotateShiftLeftInteger([In] short Value, [In] int Times);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050018)]
        short F_VBP_RotateShiftRightInteger([In] short Value, [In] int Times);
        /// <summary>
        /// The enum crosses as a 32-bit integer. Values outside the declared members are not
        /// rejected here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050019)]
        void F_PC_电源操作([In] EPowerPC EPower_or_Restart);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005001a)]
        object F_WIN_窗口拖动([In] int WinHwnd);
        /// <summary>
        /// The direction enum is ByRef, so the control may change the caller's value.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005001b)]
        object F_WIN_窗口尺寸拖动([In] int WinHwnd, [In, Out] ref E窗口尺寸拖动方向 EDrapWinStype);
        /// <summary>
        /// MdiMainWinHwnd defaults to -1 when omitted. Because it is ByRef and Optional, omitting
        /// it in C# passes a temporary holding -1.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005001c)]
        object F_WIN_窗口居中([In, Out] ref int ChildWinHwnd, [Optional, In, Out, DefaultParameterValue(-1)] ref int MdiMainWinHwnd);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005001d)]
        object F_WIN_窗口关闭([In] int WinHwnd);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005001e)]
        int F_WIN_获取窗口实例句柄([In] int WinHwnd);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005001f)]
        object F_WIN_设置窗口实例句柄([In, Out] ref int WinHwnd, [In, Out] ref int hInstance);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050020)]
        int F_WIN_ProcessIDToHwnd([In] int lProcessID);
        /// <summary>
        /// ME1 must be an object that exposes IDispatch, since it is marshaled as IDispatch.
        /// lColors is a ByRef SAFEARRAY, so the control may replace the array the caller passed.
        /// sinAngle defaults to 0f.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050021)]
        object F_WIN_窗口渐变色Pro([MarshalAs(UnmanagedType.IDispatch), In, Out] ref object ME1, [In, Out] ref Array lColors, [Optional, In, DefaultParameterValue(0f)] float sinAngle);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050022)]
        void F_WIN_窗口最顶层([In] int WinHwnd, [In] bool bTop);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050023)]
        object F_MOUSE_锁定和释放鼠标([In] bool bLockMouse);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050024)]
        object F_MOUSE_隐藏鼠标([In] bool bHideCur);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050025)]
        object F_WIN9X_最小化所有窗口();
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050026)]
        object F_WIN9X_恢复所有窗口();
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050027)]
        object F_MOUSE_限制鼠标在窗口内([In] int WinHwnd);
        /// <summary>
        /// hIcon and IPic are both out-style ByRef slots. The IPicture arrives as a COM reference
        /// held by a runtime callable wrapper, and the caller owns that reference from then on.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050028)]
        object F_ICON_提取标准消息框图标([In] E标准图标 EXIcon, [In, Out] ref int hIcon, [In, Out, MarshalAs(UnmanagedType.Interface)] ref stdole.IPicture IPic);
        /// <summary>
        /// The window handle together with id identifies one notification-area icon. The later
        /// modify, balloon and delete calls must pass the same pair. bEvent defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050029)]
        void F_ICON_在通知区域显示图标([In] int WinHwnd, [In] int id, [In, MarshalAs(UnmanagedType.BStr)] string sStandardTip, [In, MarshalAs(UnmanagedType.BStr)] string sIconFilePath, [In] int hIcon, [Optional, In, Out, DefaultParameterValue(false)] ref bool bEvent);
        /// <summary>
        /// Uses the same WinHwnd and id pair as the add call. Every argument is ByRef, so literals
        /// cannot be passed directly from C#.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005002a)]
        object F_ICON_显示通知区域图标提示([In, Out] ref int WinHwnd, [In, Out] ref int id, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sTitle, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sInfo, [In, Out] ref EMsgIcon ETipIcon);
        /// <summary>
        /// Removes the icon keyed by the WinHwnd and id pair given when it was added.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005002b)]
        void F_ICON_删除通知区域的图标([In] int WinHwnd, [In] int id);
        /// <summary>
        /// Modifies the icon keyed by the same WinHwnd and id pair.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005002c)]
        void F_ICON_在通知区域修改图标([In] int WinHwnd, [In] int id, [In, MarshalAs(UnmanagedType.BStr)] string sMSG, [In, MarshalAs(UnmanagedType.BStr)] string sIconFileName, [In] int hIcon);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005002d)]
        string F_WIN9X_WinTmpDir目录();
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005002e)]
        string F_WIN9X_WinDir目录();
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005002f)]
        string F_WIN9X_WinSysDir目录();
        /// <summary>
        /// lColor is Optional with no explicit default. Omitting it from C# passes a temporary
        /// holding 0, and the value written back is discarded.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050030)]
        object F_SCREEN_获取屏幕分辨率([In, Out] ref int lWidth, [In, Out] ref int lHeight, [In, Out, Optional] ref int lColor);
        /// <summary>
        /// The caller's array reference may be replaced by a new SAFEARRAY. The returned Long is
        /// typically the element count, but rely on the array bounds, not on that assumption.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050031)]
        int F_SCREEN_获取屏幕设置表([In, Out] ref Array sDisplaySetList);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050032)]
        int F_SCREEN_获取屏幕刷新率();
        /// <summary>
        /// iPixelDepth is a 16-bit short; the width and height are 32-bit.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050033)]
        object F_SCREEN_设置屏幕分辨率([In] int WinHwnd, [In] short iPixelDepth, [In] int lWidth, [In] int lHeight);
        /// <summary>
        /// Every position and size argument is Optional ByRef with no default. If omitted, each one
        /// is passed as 0 through a hidden temporary.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050034)]
        stdole.IPicture F_SCREEN_抓屏PRO([In, Out] ref E抓屏选项 ECaptureOption, [Optional, In, Out] ref int lDestHwnd, [In, Out, Optional] ref int lx, [In, Out, Optional] ref int ly, [In, Out, Optional] ref int lWidth, [In, Out, Optional] ref int lHeight);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050035)]
        object F_SCREEN_显示或隐藏桌面([In] bool bHideDesk);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050036)]
        object F_SCREEN_显示或隐藏任务栏选项([In] ETaskOption EShowTaskBarOption, [In] bool bHideIt);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050037)]
        void F_SCREEN_刷新屏幕();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050038)]
        void F_SCREEN_黑屏();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050039)]
        void F_SCREEN_虚屏();
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005003a)]
        object F_MENU_追加右键菜单项([In, MarshalAs(UnmanagedType.BStr)] string strMenuName, [In, MarshalAs(UnmanagedType.BStr)] string strRunProgram, [In] bool bShowQuickMenu);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005003b)]
        int F_VBP_Menu_SetMenuBackColor([In] int WinHwnd, [In] int lAnyMenuHandle, [In] int lColor, [In] bool bIncludeSubmenus);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005003c)]
        object F_VBP_Menu_SplitMenu([In, Out] ref int hSubMenu, [In, Out] ref int lItemsPerCol);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005003d)]
        int F_VBP_Menu_SetSubMenuBackColor([In, Out] ref int WinHwnd, [In, Out] ref int lParentMenuHandle, [In, Out] ref int lColor, [In, Out] ref int lSubMenuNo, [In] bool bIncludeSubmenus);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005003e)]
        int F_VBP_Menu_SetSysMenuBackColor([In] int WinHwnd, [In] int lColor);
        /// <summary>
        /// The C# defaults (EOutOrIn.F_E_无效果 and 500) compile into DefaultParameterValue metadata,
        /// so changing them here changes what callers that omit the arguments send.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005003f)]
        object F_WIN_窗口弹出或缩进效果([In] int WinHwnd, [In] EOutOrIn OutOrIn = EOutOrIn.F_E_无效果, [In] int lTime = 500);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050040)]
        object F_WIN_窗口浮动化设置([In] int MainHwnd, [In] int SubHwnd);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050041)]
        object F_WIN_窗口标题栏关闭按钮无效([In] int WinHwnd);
        /// <summary>
        /// Ani_Cursor and Old_Cursor come back from this call. Keep them and pass them to
        /// F_MOUSE_撤消动画光标 later.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050042)]
        object F_MOUSE_设置全屏动画光标([In, MarshalAs(UnmanagedType.BStr)] string sCurFileName, [In, Out] ref int Ani_Cursor, [In, Out] ref int Old_Cursor);
        /// <summary>
        /// Same cursor pair as the full-screen variant, scoped to one window.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050043)]
        object F_MOUSE_设置窗口动画光标([In] int WinHwnd, [In, MarshalAs(UnmanagedType.BStr)] string sCurFileName, [In, Out] ref int Ani_Cursor, [In, Out] ref int Old_Cursor);
        /// <summary>
        /// Takes the cursor pair produced by the setters above. Old_Cursor defaults to 0 when
        /// omitted.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050044)]
        object F_MOUSE_撤消动画光标([In, Out] ref int Ani_Cursor, [Optional, In, Out, DefaultParameterValue(0)] ref int Old_Cursor);
        /// <summary>
        /// This member has no MarshalAs on its return. The object return is still a VARIANT by
        /// default, so the shape matches its neighbours. lCount defaults to 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050045)]
        object F_WIN_窗口标题栏闪烁([In] int WinHwnd, [In, Out] ref bool bFlash, [In] int lCount = 0);
        /// <summary>
        /// The default action is EWinAnimate.F_E_CL缩进退出效果. lTime has no default and must always be
        /// supplied.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050046)]
        object F_WIN_窗口打开退出动画([In] int WinHwnd, [In] EOpenOrClose EOpenOrClose, [In] int lTime, [In] EWinAnimate EActionID = EWinAnimate.F_E_CL缩进退出效果);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050047)]
        object F_Dialog_关闭系统对话框([In] int WinHwnd);
        /// <summary>
        /// The default title and prompt strings are baked into the metadata and sent as BSTRs when
        /// the caller omits them. hIcon defaults to 0.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050048)]
        object F_Dialog_运行对话框([In] int WinHwnd, [In] int hIcon = 0, [In, MarshalAs(UnmanagedType.BStr)] string sDialogTitle = "运行...", [In, MarshalAs(UnmanagedType.BStr)] string sDialogPrompt = "我要运行...");
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050049)]
        int F_Dialog_文件属性对话框([In] int WinHwnd, [In, MarshalAs(UnmanagedType.BStr)] string sFileName);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005004a)]
        object F_Dialog_整理收藏夹([In] int WinHwnd);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005004b)]
        string F_Dialog_添加到收藏夹([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sTitle, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sURL);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005004c)]
        object F_Dialog_Internet属性设置对话框([In, Out] ref int WinHwnd);
        /// <summary>
        /// lSubDiagFlag defaults to 1.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005004d)]
        object F_Dialog_控制面板([In] E控制面板 EDiagFlag, [In] int lSubDiagFlag = 1);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005004e)]
        object F_Dialog_磁盘格式化对话框([In] int WinHwnd, [In, MarshalAs(UnmanagedType.BStr)] string sDiskSign);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005004f)]
        object F_Dialog_Win9X关于对话框([In] int WinHwnd, [In, MarshalAs(UnmanagedType.BStr)] string sTitle1, [In, MarshalAs(UnmanagedType.BStr)] string sTitle2, [In] int hIcon);
        /// <summary>
        /// bShowFile is by value and defaults to false. bNewFace is Optional ByRef and also
        /// defaults to false.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050050)]
        string F_Dialog_搜索目录对话框([In] int WinHwnd, [In, MarshalAs(UnmanagedType.BStr)] string sTitleMsg, [In, MarshalAs(UnmanagedType.BStr)] string sStartDir, [Optional, In, DefaultParameterValue(false)] bool bShowFile, [Optional, In, Out, DefaultParameterValue(false)] ref bool bNewFace);
        /// <summary>
        /// bReturnMsg defaults to true on every registry method that declares it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050051)]
        int F_REG_K建立注册表子键([In] ERegHkey lMainKEY, [In, MarshalAs(UnmanagedType.BStr)] string sRegKey, [In] bool bReturnMsg = true);
        /// <summary>
        /// The source and destination root keys and paths are all ByRef, so the control may rewrite
        /// any of them. bContainSrcKey defaults to true.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050052)]
        object F_REG_K复制注册表子键([In, Out] ref ERegHkey lMainKEYSrc, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sSubKeySrc, [In, Out] ref ERegHkey lMainKeyDest, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sSubkeyDest, [Optional, In, Out, DefaultParameterValue(true)] ref bool bContainSrcKey, [In] bool bReturnMsg = true);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050053)]
        bool F_REG_K判断子键是否存在([In] ERegHkey lMainKEY, [In, MarshalAs(UnmanagedType.BStr)] string sSubKey);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050054)]
        bool F_REG_V判断值键是否存在([In] ERegHkey lMainKEY, [In, MarshalAs(UnmanagedType.BStr)] string sSubKey, [In, MarshalAs(UnmanagedType.BStr)] string sKeyName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050055)]
        int F_REG_S建立或设置字符串值([In] ERegHkey lMainKEY, [In, MarshalAs(UnmanagedType.BStr)] string sSubKey, [In, MarshalAs(UnmanagedType.BStr)] string sKeyName, [In, MarshalAs(UnmanagedType.BStr)] string sKeyValue, [In] bool bReturnMsg = true);
        /// <summary>
        /// sKeyValue is the output slot. Pass a variable and read it after the call; the int result
        /// is a separate status.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050056)]
        int F_REG_S获取字符串值([In] ERegHkey lMainKEY, [In, MarshalAs(UnmanagedType.BStr)] string sSubKey, [In, MarshalAs(UnmanagedType.BStr)] string sKeyName, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sKeyValue, [In] bool bReturnMsg = true);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050057)]
        int F_REG_D建立或设置DWORD值([In] ERegHkey lMainKEY, [In, MarshalAs(UnmanagedType.BStr)] string sSubKey, [In, MarshalAs(UnmanagedType.BStr)] string sKeyName, [In] int lKeyValue, [In] bool bReturnMsg = true);
        /// <summary>
        /// sKeyName is ByRef here, unlike the setters. The value comes back in both binary and
        /// string form through the two ByRef strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050058)]
        int F_REG_B获取二进制值([In] ERegHkey lMainKEY, [In, MarshalAs(UnmanagedType.BStr)] string sSubKey, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sKeyName, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sKeyBinValue, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sKeyStrValue, [In] bool bReturnMsg = true);
        /// <summary>
        /// sKeyName receives a SAFEARRAY that may replace the caller's array. bReturnMsg is ByRef
        /// Optional in this method, not by value as in the setters, and defaults to true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050059)]
        int F_REG_K枚举子键([In] ERegHkey lMainKEY, [In, MarshalAs(UnmanagedType.BStr)] string sSubKey, [In, Out] ref Array sKeyName, [Optional, In, Out, DefaultParameterValue(true)] ref bool bReturnMsg);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005005a)]
        int F_REG_B建立或设置二进制值([In] ERegHkey lMainKEY, [In, MarshalAs(UnmanagedType.BStr)] string sSubKey, [In, MarshalAs(UnmanagedType.BStr)] string sKeyName, [In, MarshalAs(UnmanagedType.BStr)] string sValue, [In] bool bReturnMsg = true);
        /// <summary>
        /// The DWORD arrives in lKeyValue as a signed 32-bit int. Registry values above 0x7FFFFFFF
        /// therefore show up negative; for example, 0xFFFFFFFF reads as -1.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005005b)]
        int F_REG_D获取DWORD值([In] ERegHkey lMainKEY, [In, MarshalAs(UnmanagedType.BStr)] string sSubKey, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sKeyName, [In, Out] ref int lKeyValue, [In] bool bReturnMsg = true);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005005c)]
        int F_REG_V删除注册表键值([In] ERegHkey lMainKEY, [In, MarshalAs(UnmanagedType.BStr)] string sSubKey, [In, MarshalAs(UnmanagedType.BStr)] string sKeyName, [In] bool bReturnMsg = true);
        /// <summary>
        /// The two arrays are filled in parallel, so index i of sKeyValueName pairs with index i of
        /// sKeyValue.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005005d)]
        int F_REG_V枚举值键([In] ERegHkey lMainKEY, [In, MarshalAs(UnmanagedType.BStr)] string sSubKey, [In, Out] ref Array sKeyValueName, [In, Out] ref Array sKeyValue, [Optional, In, Out, DefaultParameterValue(true)] ref bool bReturnMsg);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005005e)]
        int F_REG_K删除注册表子键([In] ERegHkey lMainKEY, [In, MarshalAs(UnmanagedType.BStr)] string sRegKey, [In] bool bReturnMsg = true);
        /// <summary>
        /// The result string is written to strDest, not returned. bMatchCase defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005005f)]
        int F_VBP_StrReplace([In, MarshalAs(UnmanagedType.BStr)] string strScr, [In, MarshalAs(UnmanagedType.BStr)] string strFind, [In, MarshalAs(UnmanagedType.BStr)] string strReplace, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string strDest, [In] bool bMatchCase = false);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050060)]
        object F_VBP_Command_设置按钮前景色([In] int CmdHwnd, [In] int lColor);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050061)]
        object F_VBP_ComboBox_限定输入字符数([In] int ComboHwnd, [In] int lStrNo);
        /// <summary>
        /// bExact defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050062)]
        int F_VBP_ComboBox_查找项目([In] int ComboHwnd, [In, MarshalAs(UnmanagedType.BStr)] string sSearchString, [In] bool bExact = false);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050063)]
        object F_VBP_ComboBox_设置项目高度([In, Out] ref int ComboHwnd, [In, Out] ref int lItemHeight);
        /// <summary>
        /// Two of the optional flags are by value and one is ByRef. All three default to false.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050064)]
        object F_VBP_ComboBox_ListAlign([In, Out] ref int ComboHwnd, [Optional, In, DefaultParameterValue(false)] bool bTextRightAlign, [Optional, In, DefaultParameterValue(false)] bool bScrollBarLeftAlign, [Optional, In, Out, DefaultParameterValue(false)] ref bool bButtonLeftAlign);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050065)]
        object F_VBP_Command_设置按钮标题位置([In, Out] ref int CommandHwnd, [In, Out] ref E按钮文本位置 ECAlign);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050066)]
        int F_VBP_ComboBox_设置下拉宽度([In, Out] ref int ComboHwnd, [In, Out] ref int lNewWidthPixel);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050067)]
        object F_VBP_Combobox_设置下拉高度([In, Out] ref int ComboHwnd, [In, Out] ref int lNewHeightPixel);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050068)]
        bool F_VBP_TextBox_判断文本框是否被修改([In] int TxtHwnd);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050069)]
        object F_VBP_TextBox_切换插入覆盖模式([In, Out] ref int TxtHwnd, [In, Out] ref bool bInsert);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005006a)]
        int F_VBP_TextBox_获取文本框最顶行行号([In] int TxtHwnd);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005006b)]
        object F_VBP_ComboBox_自动下拉列表([In] int ComboHwnd);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005006c)]
        object F_VBP_TextBox_文本框只读([In] int TxtHwnd, [In, Out] ref bool bReadOnly);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005006d)]
        int F_VBP_TextBox_文本框字符数([In] int TxtHwnd);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005006e)]
        string F_VBP_TextBox_查看文本框密码([In] int TxtHwnd);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005006f)]
        object F_VBP_Textbox_下拉提示列表([In, Out] ref int TxtHwnd, [In, Out] ref E文件框提示列表样式 ETxtListStyle, [Optional, In, Out, DefaultParameterValue(false)] ref bool bAutoAppend);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050070)]
        object F_VBP_TextBox_文本框内容滚动([In] int TxtHwnd, [In] ETxtScroll EScroll);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050071)]
        object F_VBP_TextBox_文本框内容选择([In, Out] ref int TxtHwnd, [In, Out] ref int lStart, [In, Out] ref int lEnd);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050072)]
        object F_VBP_TextBox_限定文本框输入字符数([In] int TxtHwnd, [In] int lCharCount);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050073)]
        int F_VBP_TextBox_获取文本框行数([In] int TxtHwnd);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050074)]
        string F_VBP_TextBox_获取第N行文本([In] int TxtHwnd, [In] int lLineN);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050075)]
        object F_VBP_UnloadAllForms();
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050076)]
        object F_VBP_ListBox_添加水平滚动条([In] int ListHwnd, [In] int lWidth);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050077)]
        object F_WIN_窗口滚动条置左边([In, Out] ref int WinHwnd, [Optional, In, Out, DefaultParameterValue(false)] ref bool bLeftAlign);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050078)]
        int F_VBP_ListBox_查找字符串([In] int ListHwnd, [In, MarshalAs(UnmanagedType.BStr)] string sSearchString, [In] bool bExact = false);
        /// <summary>
        /// Both NoEvent setters take the handle ByRef and the index by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050079)]
        int F_VBP_Listbox_SetListIndexNoEvent([In, Out] ref int ListHwnd, [In] int lListIndex);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005007a)]
        int F_VBP_ComboBox_SetComboIndexNoEvent([In, Out] ref int ComboHwnd, [In] int lComboIndex);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005007b)]
        int F_VBP_Combobox_获取子项句柄([In, Out] ref int ComboHwnd, [In, Out] ref EComboSubWin EComboSubWin);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005007c)]
        object F_VBP_ListView_整行选择([In, Out] ref int LVHwnd, [In, Out] ref bool bAllowRowChoose);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005007d)]
        object F_VBP_ListView_所有列宽自动调整([In, Out] ref int LVHwnd, [In, Out] ref int lCols, [In, Out] ref bool bByHead);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005007e)]
        object F_VBP_ListView_指定列宽自动调整([In, Out] ref int LVHwnd, [In, Out] ref int lCol, [In, Out] ref bool bByHead);
        /// <summary>
        /// bHeadOnly is an int, not a bool, and defaults to -1, which is VB True. Pass 0 for False.
        /// fFont is marshaled as a StdFont interface pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005007f)]
        int F_VBP_ListView_设置表头字体([In, Out] ref int LVHwnd, [In, Out, MarshalAs(UnmanagedType.Interface)] ref stdole.StdFont fFont, [Optional, In, Out] ref int lFontWidth, [Optional, In, Out] ref int lFontHeight, [Optional, In, Out, DefaultParameterValue(-1)] ref int bHeadOnly);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050080)]
        object F_VBP_ListView_显示网格([In, Out] ref int LVHwnd, [In, Out] ref bool bShowGrid);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050081)]
        int F_VBP_ListView_光标跟踪列表头([In, Out] ref int LVHwnd, [In, Out] ref bool bTrackColHead);
        /// <summary>
        /// Most parameters are Optional ByRef with defaults: left alignment, 1 item, 20 pixels of
        /// height, hot tracking on and drag-drop off. sCaption is a SAFEARRAY the control may
        /// replace.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050082)]
        int F_VBP_OCX_Header_创建列表头([In, Out] ref int WinHwnd, [In, Out] ref int CtrlHwnd, [In, Out] ref EHeadStyle EHDS, [In, Out] ref Array sCaption, [Optional, In, Out, DefaultParameterValue(EHeadCaptionAlign.F_E_HDFLeft)] ref EHeadCaptionAlign EHCS, [Optional, In, Out, DefaultParameterValue(1)] ref int lHeaderItems, [Optional, In, Out, DefaultParameterValue(20)] ref int lHeaderHeight, [Optional, In, Out, DefaultParameterValue(true)] ref bool bHotTrack, [Optional, In, Out, DefaultParameterValue(false)] ref bool bDragDrop);
        /// <summary>
        /// ECaptionAlin is Optional with no explicit default, so omitting it passes the enum's zero
        /// value.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050083)]
        object F_VBP_OCX_Header_添加列表头项([In, Out] ref int hHeader, [In, Out] ref int itemNo, [In, Out] ref int lItemWidth, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCaption, [Optional, In, Out] ref EHeadCaptionAlign ECaptionAlin);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050084)]
        int F_VBP_OCX_Header_调整列表头位置尺寸([In, Out] ref int WinHwnd, [In, Out] ref int CtrlHwnd, [In, Out] ref int hHeader, [In, Out] ref int lHeaderHight);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050085)]
        object F_VBP_OCX_Header_获取列表头项数目([In, Out] ref int hHeader);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050086)]
        object F_VBP_OCX_Header_删除列表头项([In, Out] ref int hHeader, [In, Out] ref int itemNo);
        /// <summary>
        /// nItemWidth and ECaptionAlin are Optional with no default. Omitting them from C# sends 0
        /// for each, which may not mean "leave unchanged" to the control.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050087)]
        object F_VBP_OCX_Header_修改列表头项([In, Out] ref int hHeader, [In, Out] ref int itemNo, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCaption, [Optional, In, Out] ref int nItemWidth, [Optional, In, Out] ref EHeadCaptionAlign ECaptionAlin);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050088)]
        object F_VBP_ListView_允许拖动列表头([In, Out] ref int LVHwnd, [In, Out] ref bool bMoveHead);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050089)]
        int F_VBP_ListView_平坦显示列表头([In, Out] ref int LVHwnd, [In, Out] ref bool bHeadFlat);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005008a)]
        object F_VBP_ListView_自动选择([In, Out] ref int LVHwnd, [In, Out] ref bool bAutoChoose);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005008b)]
        object F_MOUSE_光标当前坐标系XY([In, Out] ref int CurX, [In, Out] ref int CurY);
        /// <summary>
        /// The SAFEARRAY carries the sound data itself. It is passed ByRef and may be replaced on
        /// return.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005008c)]
        void F_VBP_Resource播放资源声音([In, Out] ref Array bytResSoundAddr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005008d)]
        int F_VBP_Resource加载图片资源([In, Out] ref Array bytResPicAddr, [In, Out, MarshalAs(UnmanagedType.Interface)] ref stdole.IPicture PicRes);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005008e)]
        int F_MOUSE_光标所指对象句柄Hwnd();
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x6005008f)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object F_MOUSE_光标所指对象内部当前坐标系XY([In, Out] ref int lObjX, [In, Out] ref int lObjY);
        /// <summary>
        /// lS defaults to E坐标方式.F_E_全屏坐标系, so lx and ly are read as full-screen coordinates unless
        /// another mode is passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050090)]
        int F_WIN_获取子窗口句柄By坐标([In, Out] ref int WinHwnd, [In, Out] ref int lx, [In, Out] ref int ly, [Optional, In, Out, DefaultParameterValue(E坐标方式.F_E_全屏坐标系)] ref E坐标方式 lS);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050091)]
        object F_WIN_窗口最大化([In] int WinHwnd);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050092)]
        object F_WIN_窗口最小化([In] int WinHwnd);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050093)]
        object F_WIN_窗口还原([In] int WinHwnd);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050094)]
        object F_WIN_窗口标题设置([In] int WinHwnd, [In, MarshalAs(UnmanagedType.BStr)] string sNewTitle);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050095)]
        string F_WIN_窗口标题获取([In] int WinHwnd);
        /// <summary>
        /// sInitDir and sDialTitle default to empty BSTRs. bAllowMultiSelect is by value;
        /// bPreviewTxtFile is ByRef. Both default to false.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050096)]
        string F_Dialog_打开或保存文件对话框([In] int WinHwnd, [In] E打开文件对话框 EOpenSave, [In, MarshalAs(UnmanagedType.BStr)] string sFilter, [Optional, In, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] string sInitDir, [Optional, In, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] string sDialTitle, [Optional, In, DefaultParameterValue(false)] bool bAllowMultiSelect, [Optional, In, Out, DefaultParameterValue(false)] ref bool bPreviewTxtFile);
        /// <summary>
        /// sInitDir and sTitle are Optional with no default value. Omitting them passes a null
        /// string, which marshals as a null BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050097)]
        string F_Dialog_带预缆打开保存文件对话框([In, Out] ref int WinHwnd, [In, Out] ref E打开文件对话框 EOpenSave, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sFilter, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sInitDir, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sTitle, [Optional, In, Out, DefaultParameterValue(false)] ref bool bAllowMutilSelete);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050098)]
        object F_Dialog_文件下载对话框([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDownLoadFile);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050099)]
        object F_WIN9X_暂时禁止用户操作([In, Out] ref int lSeconds);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005009a)]
        string F_PC_DISK_获取有效盘符();
        /// <summary>
        /// The three sizes come back as doubles in the unit chosen by EsUnits. Doubles hold byte
        /// counts beyond 32 bits exactly up to 2^53.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005009b)]
        int F_PC_DISK_磁盘空间([In, MarshalAs(UnmanagedType.BStr)] string sDiskPath, [In, Out] ref double dTotalSpace, [In, Out] ref double dUsedSpace, [In, Out] ref double dFreeSpace, [In] EUnits EsUnits);
        /// <summary>
        /// lTurnOn defaults to 0.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005009c)]
        object F_PC_KEY_控制键盘LOCK键([In] ELockKeys ToglKey, [In] int lTurnOn = 0);
        /// <summary>
        /// TMemStatus is passed by reference as a record, so its field layout must match the
        /// control's type exactly.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005009d)]
        object F_PC_内存状况([In, Out] ref TMemStatus EMemoryStatu, [In] EUnits EsUnits);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005009e)]
        object F_WIN_窗口禁止移动([In] int WinHwnd);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005009f)]
        object F_WIN_窗口禁止改变尺寸([In] int WinHwnd);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500a0)]
        object F_Media_设置左右声道音量([In] EMediaType EmType, [In, Out] ref int lVolLeft, [In, Out] ref int lVolRight);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500a1)]
        object F_Media_开关静音([In] EMediaType EmType, [In] bool bNoSound);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500a2)]
        bool F_Media_判断媒体是否有效([In] EMediaType EmType);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500a3)]
        int F_Media_获得系统音量([In, Out] ref EMediaType EmType);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500a4)]
        object F_Media_设置系统音量([In, Out] ref EMediaType EmType, [In, Out] ref int lVolume);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500a5)]
        string F_WIN9X_获取机器名();
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500a6)]
        object F_WIN9X_设置机器名([In, MarshalAs(UnmanagedType.BStr)] string sMName);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500a7)]
        string F_WIN9X_获取用户名();
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500a8)]
        object F_Dialog_查找文件对话框([In] int WinHwnd, [In, MarshalAs(UnmanagedType.BStr)] string sPath);
        /// <summary>
        /// lInitColor is by value and defaults to 0. The chosen colour comes back in lColor.
        /// bFullDlg defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500a9)]
        bool F_Dialog_颜色选择对话框([In] int WinHwnd, [In, Out] ref int lColor, [Optional, In, DefaultParameterValue(0)] int lInitColor, [Optional, In, Out, DefaultParameterValue(false)] ref bool bFullDlg);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500aa)]
        int F_MOUSE_光标所指区域颜色();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500ab)]
        int F_ICON_EXE资源图标数([In, MarshalAs(UnmanagedType.BStr)] string sEXEFileName);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500ac)]
        object F_ICON_关联图标截取([In, MarshalAs(UnmanagedType.BStr)] string sFileExtendName, [In, Out, MarshalAs(UnmanagedType.Interface)] ref stdole.IPicture IPic);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500ad)]
        object F_WIN_窗口图标设置([In] int WinHwnd, [In, MarshalAs(UnmanagedType.BStr)] string sIconFileName, [In] bool bSetAsAppIcon = true);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500ae)]
        object F_ICON_EXE图标截取([In, MarshalAs(UnmanagedType.BStr)] string sFileName, [In] int IconIndex, [In] bool UseLargeIcon, [In, Out] ref int hIcon, [In, Out, MarshalAs(UnmanagedType.Interface)] ref stdole.IPicture IPic);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600500af), MethodImpl(MethodImplOptions.InternalCall)]
        string F_WIN9X_WinOS版本号();
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500b0)]
        string F_WIN9X_IE版本号();
        /// <summary>
        /// The SAFEARRAY holds VT_RECORD elements of TImeInfo. Changing that struct's field order,
        /// types or packing breaks unmarshaling of every element.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500b1)]
        int F_WIN9X_IME输入法列表([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(TImeInfo))] ref Array TImmNameList);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500b2)]
        object F_WIN9X_IME开启输入法([In, Out] ref int lImeCode);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500b3)]
        bool F_WIN9X_IME判断输入法是否开启([In, Out] ref int WinHwnd);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500b4)]
        object F_WIN9X_Win启动模式([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sSysMode, [Optional, In, Out, DefaultParameterValue(true)] ref bool bRtnChs);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600500b5), MethodImpl(MethodImplOptions.InternalCall)]
        string F_WIN_窗口类名称([In] int WinHwnd);
        /// <summary>
        /// sDriver defaults to an empty BSTR and bShowDialog defaults to true.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500b6)]
        object F_WIN9X_清空回收站([In, Out] ref int WinHwnd, [Optional, In, Out, DefaultParameterValue(true)] ref bool bShowDialog, [Optional, In, Out, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string sDriver);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500b7)]
        object F_WIN9X_获取回收站信息([In, Out] ref int lSize, [In, Out] ref int lItem, [Optional, In, Out, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string sDriver);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500b8)]
        object F_WIN9X_CB清空剪切板([In, Out] ref int WinHwnd);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500b9)]
        int F_WIN9X_获取桌面图标列表句柄();
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500ba)]
        string F_WIN9X_获取屏幕保护密码();
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500bb)]
        object F_WIN9X_Process_同步执行([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sEXEFileName, [Optional, In, Out, DefaultParameterValue(false)] ref bool bHide);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500bc)]
        object F_WIN9X_Process_获取进程启动时间([In, Out] ref int lProcessID, [In, Out] ref DateTime dtCreateDate);
        /// <summary>
        /// lProcessID and lProcessHandle are filled on success. The thread id and thread handle are
        /// Optional, and values omitted in C# are discarded.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500bd)]
        bool F_WIN9X_Process_创建进程([In, MarshalAs(UnmanagedType.BStr)] string sEXEFileName, [In, MarshalAs(UnmanagedType.BStr)] string sParam, [In, Out] ref int lProcessID, [In, Out] ref int lProcessHandle, [Optional, In, Out] ref int lMainThreadID, [Optional, In, Out] ref int lMainThreadHandle);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500be)]
        bool F_WIN9X_Process_判断进程是否正在运行([In, Out] ref int lProcessID);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500bf)]
        object F_WIN9X_重新启动Explorer();
        [DispId(0x600500c0), MethodImpl(MethodImplOptions.InternalCall)]
        int F_WIN9X_获取系统颜色([In] E系统颜色 ESysColor);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500c1)]
        object F_WIN9X_设置系统颜色([In] E系统颜色 ESysColor, [In] int lColor);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500c2)]
        string F_WIN9X_获取环境变量([In, MarshalAs(UnmanagedType.BStr)] string sEnvName);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500c3)]
        string F_WinFileSys_获取DOS格式路径文件名([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sFileName);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500c4)]
        string F_WinFileSys_文件查找([In, MarshalAs(UnmanagedType.BStr)] string sRootPath, [In, MarshalAs(UnmanagedType.BStr)] string sFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500c5)]
        int F_WIN9X_设置磁盘卷标([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDiskPath, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNewLable);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500c6)]
        object F_WIN9X_锁定_释放特殊键([In] bool bLocked);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500c7)]
        object F_WIN9X_Win运行时间([In, Out] ref int lHour, [In, Out] ref int lMin, [In, Out] ref int lSec);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500c8)]
        object F_WIN9X_SCR启动屏保([In, Out] ref int WinHwnd);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500c9)]
        string F_WIN9X_获取关联程序名([In, MarshalAs(UnmanagedType.BStr)] string sExtendName, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sErrString);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500ca)]
        object F_VBP_OCX_控件特殊效果([In] int ControlHwnd, [In] bool bSet, [In] EOcxEffect EEffect);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x600500cb), MethodImpl(MethodImplOptions.InternalCall)]
        object F_WIN9X_Process_应用程序隐藏([In] bool bHide, [Optional, In, Out] ref int lProcessID);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x600500cc), MethodImpl(MethodImplOptions.InternalCall)]
        object F_WIN9X_Process_设置进程优先级([In, Out] ref int lProcessHandle, [In, Out] ref EPS进程优先级 EProcPriority);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500cd)]
        int F_WIN9X_Process_获取进程优先级([In, Out] ref int lProcessHandle);
        /// <summary>
        /// TfFont is a ByRef record. The dialog result is written back into the caller's struct.
        /// </summary>
        [DispId(0x600500ce), MethodImpl(MethodImplOptions.InternalCall)]
        int F_Dialog_字体设置对话框([In] int WinHwnd, [In, Out] ref TfFont Tfont);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x600500cf), MethodImpl(MethodImplOptions.InternalCall)]
        object F_WIN_字形窗口([In] int WinHwnd, [In, MarshalAs(UnmanagedType.BStr)] string sString);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500d0)]
        object F_WIN9X_INI写文件([In, MarshalAs(UnmanagedType.BStr)] string sINIFileName, [In, MarshalAs(UnmanagedType.BStr)] string sSection, [In, MarshalAs(UnmanagedType.BStr)] string sKeyName, [In, MarshalAs(UnmanagedType.BStr)] string sKeyValue);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x600500d1), MethodImpl(MethodImplOptions.InternalCall)]
        object F_WIN9X_INI读文件([In, MarshalAs(UnmanagedType.BStr)] string sINIFileName, [In, MarshalAs(UnmanagedType.BStr)] string sSection, [In, MarshalAs(UnmanagedType.BStr)] string sKeyName, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sRetureKeyValue);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500d2)]
        object F_WIN_设置子窗口([In] int ChildWinHwnd, [In] int MainWinHwnd);
        /// <summary>
        /// All four rectangle values default to 3 when omitted.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x600500d3), MethodImpl(MethodImplOptions.InternalCall)]
        object F_WIN_窗口绘制聚焦框([In, Out] ref int CtrlHwnd, [Optional, In, Out, DefaultParameterValue(3)] ref int lx, [Optional, In, Out, DefaultParameterValue(3)] ref int ly, [Optional, In, Out, DefaultParameterValue(3)] ref int lWidth, [Optional, In, Out, DefaultParameterValue(3)] ref int lHeight);
        /// <summary>
        /// ObjStyle defaults to EObjStyle.F_E_一般 and lColor to 0.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x600500d4), MethodImpl(MethodImplOptions.InternalCall)]
        object F_WIN_窗口图像字符绘制([In, Out] ref int WinHwnd, [In, Out] ref EObjType ObjType, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sStrOrPicName, [In, Out] ref int hIcon, [In, Out] ref int lx, [In, Out] ref int ly, [Optional, In, Out, DefaultParameterValue(EObjStyle.F_E_一般)] ref EObjStyle ObjStyle, [Optional, In, Out, DefaultParameterValue(0)] ref int lColor);
        /// <summary>
        /// bBalloon defaults to false, lWidth to 1, the back colour to 0xffffff (white) and the
        /// fore colour to 0. ETooltipIcon has no default, so omitting it sends its zero value.
        /// </summary>
        [DispId(0x600500d5), MethodImpl(MethodImplOptions.InternalCall)]
        int F_VBP_Tooltip_创建多行提示框([In, Out] ref int CtrlHwnd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string strCaption, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sTitle, [Optional, In, Out, DefaultParameterValue(false)] ref bool bBalloon, [Optional, In, Out, DefaultParameterValue(1)] ref int lWidth, [Optional, In, Out] ref EMsgIcon ETooltipIcon, [Optional, In, Out, DefaultParameterValue(0xffffff)] ref int lBackColor, [Optional, In, Out, DefaultParameterValue(0)] ref int lForceColor);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500d6)]
        object F_WIN_窗口注销([In, Out] ref int WinHwnd);
        /// <summary>
        /// Position defaults to -99999 and size to 0. Callers that omit them send exactly those
        /// numbers.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x600500d7), MethodImpl(MethodImplOptions.InternalCall)]
        object F_WIN_窗口尺寸更改([In, Out] ref int WinHwnd, [Optional, In, Out, DefaultParameterValue(-99999)] ref int lx, [Optional, In, Out, DefaultParameterValue(-99999)] ref int ly, [Optional, In, Out, DefaultParameterValue(0x0)] ref int lWidth, [Optional, In, Out, DefaultParameterValue(0x0)] ref int lHeight);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500d8)]
        object F_PC_DISK_磁盘信息([In, MarshalAs(UnmanagedType.BStr)] string sDiskPath, [In, Out] ref TDiskInfo TDinfo);
        /// <summary>
        /// lColors is a ByRef SAFEARRAY the control may resize. lColorNo is by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500d9)]
        void F_VBP_ColorGradate([In] int lColor1, [In] int lColor2, [In] int lColorNo, [In, Out] ref Array lColors);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x600500da), MethodImpl(MethodImplOptions.InternalCall)]
        object F_WIN9X_SCR充许禁止屏保([In, Out] ref bool bAllowSCR);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x600500db), MethodImpl(MethodImplOptions.InternalCall)]
        object F_WIN9X_SCR设置屏保等待时间([In] int lSecond);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500dc)]
        object F_WinFileSys_文件复制([In, Out] ref int WinHwnd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sFromFile, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sToFile);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x600500dd), MethodImpl(MethodImplOptions.InternalCall)]
        object F_WinFileSys_文件更名([In, Out] ref int WinHwnd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sFromFile, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sToFile);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500de)]
        object F_WinFileSys_文件移动([In, Out] ref int WinHwnd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sFromFile, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sToFile);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x600500df), MethodImpl(MethodImplOptions.InternalCall)]
        object F_WinFileSys_文件删除([In, Out] ref int WinHwnd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sFromFile);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500e0)]
        bool F_WinFileSys_PathIsEmptyDir([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sPathName);
        [DispId(0x600500e1), MethodImpl(MethodImplOptions.InternalCall)]
        bool F_WinFileSys_PathIsDir([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sPathName);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x600500e2), MethodImpl(MethodImplOptions.InternalCall)]
        object F_WinFileSys_修改文件相关时间([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sFileName, [In, Out] ref DateTime dtCreateDate, [In, Out] ref DateTime dtWriteDate);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500e3)]
        bool F_WinFileSys_文件比较([In, Out, MarshalAs(UnmanagedType.BStr)] ref string F1, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string F2);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500e4)]
        void F_VBP_TextBox_获得当前行列坐标([In] int TxtHwnd, [In, Out] ref int lRow, [In, Out] ref int lCol);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600500e5), MethodImpl(MethodImplOptions.InternalCall)]
        string F_VBP_StrTrimPro([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sSource, [Optional, In, Out, DefaultParameterValue(" "), MarshalAs(UnmanagedType.BStr)] ref string sTrimChars, [Optional, In, Out, DefaultParameterValue(EStrTrimProType.F_E_LRtrim)] ref EStrTrimProType ETrimType);
        [DispId(0x600500e6), MethodImpl(MethodImplOptions.InternalCall)]
        int F_VBP_StrIsNumeric([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sstr);
        [DispId(0x600500e7), MethodImpl(MethodImplOptions.InternalCall)]
        int F_VBP_StrIsAlpha([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sstr);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500e8)]
        int F_VBP_StrIsAlphaNumeric([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sstr);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600500e9), MethodImpl(MethodImplOptions.InternalCall)]
        string F_WIN9X_特殊文件夹([In, Out] ref int WinHwnd, [In, Out] ref EWin特殊文件夹 EsPath, [Optional, In, Out, DefaultParameterValue(false)] ref bool bShowDlg);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x600500ea), MethodImpl(MethodImplOptions.InternalCall)]
        object F_WinFileSys_获取文件相关时间([In, MarshalAs(UnmanagedType.BStr)] string sFileName, [In, Out] ref DateTime dtCreateDate, [In, Out] ref DateTime dtWriteDate, [In, Out] ref DateTime dtAccessDate);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500eb)]
        object F_SCREEN_屏幕放大镜([In, Out] ref int PicHwnd, [In, Out] ref float lScale);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500ec)]
        void F_WIN_窗口重画([In, Out] ref int WinHwnd, [In] bool bClientAreaOnly = true);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500ed)]
        object F_WIN_窗口禁止重画([In, Out, Optional] ref int WinHwnd);
        /// <summary>
        /// VT_RECORD array of T运行程序信息. Its layout must match the control's record type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500ee)]
        int F_WIN9X_Process_获取运行程序列表([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(T运行程序信息))] ref Array TRunningInfo);
        /// <summary>
        /// VT_RECORD array of T模块信息 for the given process id.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500ef)]
        int F_WIN9X_Process_获取程序模块列表([In, Out] ref int lProcessID, [In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(T模块信息))] ref Array TDllInfo);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500f0)]
        int F_WIN9X_Process_获取进程句柄([In, Out] ref int lProcessID);
        /// <summary>
        /// lProcessID is Optional with no default, so omitting it passes 0.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x600500f1), MethodImpl(MethodImplOptions.InternalCall)]
        object F_WIN9X_Process_关闭指定进程([In, Out] ref int lProcessHwnd, [Optional, In, Out] ref int lProcessID);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x600500f2), MethodImpl(MethodImplOptions.InternalCall)]
        object F_WIN9X_Process_获取进程ID及线程ID([In, Out] ref int WinHwnd, [In, Out] ref int lProcessID, [In, Out] ref int lThreadID);
        /// <summary>
        /// VT_RECORD array of T线程信息.
        /// </summary>
        [DispId(0x600500f3), MethodImpl(MethodImplOptions.InternalCall)]
        int F_WIN9X_Process_获取进程中线程列表([In, Out] ref int lProcessID, [In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(T线程信息))] ref Array TThreadInfo);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600500f4), MethodImpl(MethodImplOptions.InternalCall)]
        string F_WIN9X_CreateNewGUID();
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x600500f5), MethodImpl(MethodImplOptions.InternalCall)]
        string F_VBP_GetWinAPIError([In] int lLastDLLError);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x600500f6), MethodImpl(MethodImplOptions.InternalCall)]
        object F_NET_SendEMail([In, Out] ref int WinHwnd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sMailTo, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sSubject, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sContain);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500f7)]
        bool F_NET_DownloadFileFromURL([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sSourceUrl, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sLocalFile);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500f8)]
        string F_NET_获取网卡MAC();
        [DispId(0x600500f9), MethodImpl(MethodImplOptions.InternalCall)]
        bool F_NET_获取网卡MAC_Pro([In, MarshalAs(UnmanagedType.BStr)] string sRemoteIP, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sRemoteMacAddress);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500fa)]
        string F_NET_获取主机名();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500fb)]
        int F_NET_获取IP地址PRO([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(TIPAddress))] ref Array IPADDRESS);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x600500fc), MethodImpl(MethodImplOptions.InternalCall)]
        object F_WIN_窗口高亮显示([In, Out] ref int WinHwnd, [Optional, In, Out, DefaultParameterValue(3)] ref int lWidth);
        /// <summary>
        /// Optional ByRef arguments default as follows: position and size -1 each, the error icon,
        /// an OK button and the first button as default. EMsgModal and sIconOrAniFileName have no
        /// default, so they are sent as 0 and as a null BSTR. fFont is marshaled as an IFont
        /// interface pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500fd)]
        int F_VBP_MessageBox([In, Out] ref int WinHwnd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCaption, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sTitle, [In, Out, MarshalAs(UnmanagedType.Interface)] ref stdole.IFont fFont, [Optional, In, Out, DefaultParameterValue(-1)] ref int lx, [Optional, In, Out, DefaultParameterValue(-1)] ref int ly, [Optional, In, Out, DefaultParameterValue(-1)] ref int lWidth, [Optional, In, Out, DefaultParameterValue(-1)] ref int lHeight, [Optional, In, Out, DefaultParameterValue(GARNETOR.EMsgIcon.F_E_MsgIcon_Error)] ref EMsgIcon EMsgIcon, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sIconOrAniFileName, [Optional, In, Out, DefaultParameterValue(EMsgButton.F_E_MsgBtn_OK)] ref EMsgButton EMsgBtn, [Optional, In, Out, DefaultParameterValue(EMsgDefaultButton.F_E_MsgDefBtn_DefaultButton1)] ref EMsgDefaultButton EMsgDefBtn, [Optional, In, Out] ref EMsgModal EMsgModal);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500fe)]
        object F_WIN_窗口限制于屏幕范围([In, Out] ref int WinHwnd);
        /// <summary>
        /// lRtnhOpen and lRtnhConn receive the session and connection handles. Pass them unchanged
        /// to F_NET_FTPRemoveFTPConnect, and pass the connection handle to every other FTP call.
        /// The password crosses as a plain BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600500ff)]
        bool F_NET_FTPGetFTPConnect([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sFTPServerName, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sUserName, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sPassword, [In, Out] ref int lServerPort, [In, Out] ref int lRtnhOpen, [In, Out] ref int lRtnhConn, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sErrMsg);
        /// <summary>
        /// Takes the session and connection pair obtained from F_NET_FTPGetFTPConnect.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050100)]
        object F_NET_FTPRemoveFTPConnect([In, Out] ref int hOpen, [In, Out] ref int hConnection);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050101)]
        string F_NET_FTPGetLastResponseInfo();
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050102)]
        string F_NET_FTPGetCurrentDir([In, Out] ref int hConnection);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050103)]
        bool F_NET_FTPCreateDir([In, Out] ref int hConnection, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNewDirName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050104)]
        bool F_NET_FTPSetCurrentDir([In, Out] ref int hConnection, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sFTPDirName);
        [DispId(0x60050105), MethodImpl(MethodImplOptions.InternalCall)]
        bool F_NET_FTPUploadFile([In, Out] ref int hConnection, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sLocalFileName, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sFTPFileName, [In, Out] ref ENetFtpTransferType ETransferType);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050106)]
        bool F_NET_FTPDownloadFile([In, Out] ref int hConnection, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sFTPFileName, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sLocalFileName, [In, Out] ref ENetFtpTransferType ETransferType);
        [DispId(0x60050107), MethodImpl(MethodImplOptions.InternalCall)]
        bool F_NET_FTPDeleteFile([In, Out] ref int hConnection, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sFTPFileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050108)]
        bool F_NET_FTPRenFilename([In, Out] ref int hConnection, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sScrFileName, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDestFileName);
        [DispId(0x60050109), MethodImpl(MethodImplOptions.InternalCall)]
        bool F_NET_FTPRemoveDir([In, Out] ref int hConnection, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sFTPDirName);
        /// <summary>
        /// VT_RECORD array of TFTPFileInfo, which is replaced by the control.
        /// </summary>
        [DispId(0x6005010a), MethodImpl(MethodImplOptions.InternalCall)]
        int F_NET_FTPEnumFile([In, Out] ref int hConnection, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sFilterFileName, [In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(TFTPFileInfo))] ref Array TFileInfo);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x6005010b), MethodImpl(MethodImplOptions.InternalCall)]
        string F_WIN9X_Console_GetTitle();
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x6005010c), MethodImpl(MethodImplOptions.InternalCall)]
        object F_WIN9X_Console_SetTitle([In, MarshalAs(UnmanagedType.BStr)] string sCTitle);
        /// <summary>
        /// Fills the three console handles that F_WIN9X_Console_Destroy later takes.
        /// </summary>
        [DispId(0x6005010d), MethodImpl(MethodImplOptions.InternalCall)]
        bool F_WIN9X_Console_Create([In, MarshalAs(UnmanagedType.BStr)] string sCTitle, [In, Out] ref int hCInput, [In, Out] ref int hCOutput, [In, Out] ref int hCError);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x6005010e), MethodImpl(MethodImplOptions.InternalCall)]
        object F_WIN9X_Console_Destroy([In, Out] ref int hCInput, [In, Out] ref int hCOutput, [In, Out] ref int hCError);
        /// <summary>
        /// The two colour enums are by-value Optional with no default, so omitting them sends 0 for
        /// each.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005010f)]
        object F_WIN9X_Console_Write([In] int hCOutput, [In, MarshalAs(UnmanagedType.BStr)] string sOutput, [Optional, In] E控制台字符颜色 lForceColor, [Optional, In] E控制台背景颜色 lBackColor);
        /// <summary>
        /// bReturnCRLF defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050110)]
        int F_WIN9X_Console_Read([In] int hCInput, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sReturnStr, [In] bool bReturnCRLF = false);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050111)]
        double F_VBP_Math_三角函数([In, Out] ref double x, [In, Out] ref EMath三角函数 EMathType);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050112)]
        object F_WIN9X_获取文件版本信息([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sFileName, [In, Out] ref TFileVerInfo TFileVerInfo);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050113)]
        object F_NET_PingIP([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sIPAddress, [In, Out] ref TPingIPEcho TPingIP);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050114)]
        string F_NET_域名转换([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDomainName);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60050115), MethodImpl(MethodImplOptions.InternalCall)]
        string F_NET_获取IP地址();
        /// <summary>
        /// Separator defaults to an empty BSTR and Size defaults to 1. DStr is replaced with a new
        /// SAFEARRAY.
        /// </summary>
        [DispId(0x60050116), MethodImpl(MethodImplOptions.InternalCall)]
        int F_VBP_StrSplit([In, MarshalAs(UnmanagedType.BStr)] string sstr, [In, Out] ref Array DStr, [Optional, In, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] string Separator, [Optional, In, DefaultParameterValue(1)] int Size);
        [DispId(0x60050117), MethodImpl(MethodImplOptions.InternalCall)]
        int F_WIN9X_CB查看剪帖板文件列表([In, Out] ref Array sFileNameList);
        [DispId(0x60050118), MethodImpl(MethodImplOptions.InternalCall)]
        int F_WIN9X_CB获取剪贴板现存格式名([In, Out] ref int WinHwnd, [In, Out] ref Array sCBFormatName);
        /// <summary>
        /// lSemaHwnd receives the handle that F_VBP_释放程序运行实例 must later be given. lRuns is the
        /// allowed count, passed by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050119)]
        int F_VBP_限制程序运行实例([In, MarshalAs(UnmanagedType.BStr)] string sSpecialString, [In] int lRuns, [In, Out] ref int lSemaHwnd);
        /// <summary>
        /// Takes the handle filled in by F_VBP_限制程序运行实例.
        /// </summary>
        [DispId(0x6005011a), MethodImpl(MethodImplOptions.InternalCall)]
        int F_VBP_释放程序运行实例([In, Out] ref int lSemaHwnd);
        [DispId(0x6005011b), MethodImpl(MethodImplOptions.InternalCall)]
        double F_WinFileSys_获取文件长度([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sFileName, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sReturnUnitSize);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005011c)]
        int F_NET_路由跟踪([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDoMain, [In, Out] ref Array sRountIPStr, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sErrMsg);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005011d)]
        string F_Dialog_打开方式对话框([In, Out] ref int WinHwnd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sFileName, [Optional, In, Out, DefaultParameterValue(true)] ref bool bEnableCheckbox);
        /// <summary>
        /// EShortDefaltDir defaults to EShortDir.F_E_桌面. sDestPath has no default, so omitting it
        /// sends a null BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x6005011e), MethodImpl(MethodImplOptions.InternalCall)]
        object F_WinFileSys_建立文档快捷方式([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sSrcFileName, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sTitle, [Optional, In, Out, DefaultParameterValue(EShortDir.F_E_桌面)] ref EShortDir EShortDefaltDir, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDestPath);
        [DispId(0x6005011f), MethodImpl(MethodImplOptions.InternalCall)]
        int F_Media_Midi设备名列表([In, Out] ref Array sMidiDevName, [In, Out] ref Array lMidiDevID);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050120)]
        int F_WinFileSys_CAB_获取解压文件数目([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCabFilename);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050121)]
        int F_WinFileSys_CAB_枚举解压文件([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCabFilename, [In, Out] ref Array sCabFileListInfo);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050122)]
        object F_VBP_OCX_三维边框([In, Out] ref int lOcxHwnd, [In, Out] ref EOcx3D边框类型 E3DStyle);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050123)]
        bool F_WIN9X_注册DLL或OCX([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDllOcxFileName, [In, Out] ref bool bRegister);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050124)]
        object F_VBP_Textbox_设置左右边界([In, Out] ref int TxtHwnd, [Optional, In, Out] ref int lLeftMargin, [Optional, In, Out] ref int lRightMargin);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050125)]
        object F_VBP_Textbox_数字文本框([In, Out] ref int TxtHwnd);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050126)]
        int F_WinFileSys_CAB_解压文件DEMO([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCABFile, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDestPath, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sExtractFileWithPathInCab, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string serr);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050127)]
        object F_Media_获得左右声道音量([In, Out] ref EMediaType xMediaType, [In, Out] ref int lvolL, [In, Out] ref int lvolR);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60050128), MethodImpl(MethodImplOptions.InternalCall)]
        string F_WIN9X_获取字体名([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sFontFileNameTTF);
        /// <summary>
        /// lMax defaults to 0x7fff (32767) and the position to E进度条位置.F_E_PBABottom. The geometry
        /// and colours without a default go as 0, and the two flags default to false.
        /// </summary>
        [DispId(0x60050129), MethodImpl(MethodImplOptions.InternalCall)]
        int F_VBP_ProgBar_创建进度条([In, Out] ref int WinHwnd, [Optional, In, Out, DefaultParameterValue(0x7fff)] ref int lMax, [Optional, In, Out, DefaultParameterValue(E进度条位置.F_E_PBABottom)] ref E进度条位置 EPAlign, [Optional, In, Out] ref int x, [Optional, In, Out] ref int y, [Optional, In, Out] ref int lWidth, [Optional, In, Out] ref int lHeight, [Optional, In, Out] ref int lBKColor, [Optional, In, Out] ref int lBarColor, [Optional, In, Out, DefaultParameterValue(false)] ref bool bVertical, [Optional, In, Out, DefaultParameterValue(false)] ref bool bSmooth);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005012a)]
        object F_VBP_ProgBar_设置进度条范围([In, Out] ref int hProgBar, [In, Out] ref int lMax);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005012b)]
        object F_VBP_ProgBar_设置进度条颜色([In, Out] ref int hProgBar, [In, Out] ref int lBKColor, [In, Out] ref int lBarColor);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x6005012c), MethodImpl(MethodImplOptions.InternalCall)]
        object F_VBP_ProgBar_设置进度条位置([In, Out] ref int WinHwnd, [In, Out] ref int hProgBar, [In, Out] ref E进度条位置 EAlign, [Optional, In, Out] ref int x, [Optional, In, Out] ref int y, [Optional, In, Out] ref int lWidth, [Optional, In, Out] ref int lHeight);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005012d)]
        int F_VBP_ProgBar_获取进度条当前值([In, Out] ref int hProgBar);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x6005012e), MethodImpl(MethodImplOptions.InternalCall)]
        object F_VBP_ProgBar_设置进度条当前值([In, Out] ref int hProgBar, [In, Out] ref int lPos);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005012f)]
        int F_WIN9X_获取有效端口([In, Out] ref Array sPort);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050130)]
        int F_VBP_Statusbar_建立状态栏([In, Out] ref int WinHwnd, [Optional, In, Out] ref int lMinHeight);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60050131), MethodImpl(MethodImplOptions.InternalCall)]
        object F_VBP_Statusbar_紧靠父窗口([In, Out] ref int hStatusBar);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050132)]
        bool F_VBP_Statusbar_建立状态栏面板([In, Out] ref int hStatusBar, [In, Out] ref Array lPanelWidth);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60050133), MethodImpl(MethodImplOptions.InternalCall)]
        object F_VBP_Statusbar_设置面板文本([In, Out] ref int hStatusBar, [In, Out] ref int lPanelNo0, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCaption, [Optional, In, Out] ref EStatusBarPanelSimpleStyle lBoderStyle);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050134)]
        string F_VBP_Statusbar_获取面板文本([In, Out] ref int hStatusBar, [In, Out] ref int lPanelNo0);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050135)]
        short F_VBP_Statusbar_获取面板数目([In, Out] ref int hStatusBar);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050136)]
        object F_VBP_Statusbar_获取面板尺寸([In, Out] ref int hStatusBar, [In, Out] ref int lPanelNo0, [In, Out] ref int x, [In, Out] ref int y, [In, Out] ref int lWidth, [In, Out] ref int lHight);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050137)]
        bool F_VBP_Statusbar_判断Simple模式([In, Out] ref int hStatusBar);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60050138), MethodImpl(MethodImplOptions.InternalCall)]
        object F_VBP_Statusbar_设置Simple模式([In, Out] ref int hStatusBar, [In, Out] ref bool bSimple, [Optional, In, Out] ref EStatusBarPanelSimpleStyle ESSS, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sSimpleCaption);
        /// <summary>
        /// The VBRUN MouseButtonConstants enum is used directly. The C# default vbLeftButton
        /// compiles into the metadata.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60050139), MethodImpl(MethodImplOptions.InternalCall)]
        object F_Mouse_模拟键按下([In] MouseButtonConstants Button = MouseButtonConstants.vbLeftButton);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005013a)]
        object F_Mouse_模拟键抬起([In] MouseButtonConstants Button = MouseButtonConstants.vbLeftButton);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005013b)]
        object F_Mouse_模拟键单击([In] MouseButtonConstants Button = MouseButtonConstants.vbLeftButton);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005013c)]
        object F_Mouse_模拟键双击([In] MouseButtonConstants Button = MouseButtonConstants.vbLeftButton);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005013d)]
        object F_MOUSE_模拟移动([In] int x, [In] int y);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005013e)]
        object F_WIN_窗口有效性设置([In, Out] ref int WinHwnd, [In, Out] ref bool bEnable);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005013f)]
        object F_WIN_窗口可见性设置([In, Out] ref int WinHwnd, [In, Out] ref bool bVisible);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050140)]
        int F_WIN9X_Thread_获取线程句柄([In, Out] ref int lThreadID);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60050141), MethodImpl(MethodImplOptions.InternalCall)]
        object F_WIN9X_Thread_设置线程优先级([In, Out] ref int hThreadHandle, [In, Out] ref ETS线程优先级 ETPS);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050142)]
        int F_WIN9X_Thread_获取线程优先级([In, Out] ref int hThreadHandle);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050143)]
        object F_WIN9X_Thread_线程暂停执行([In, Out] ref int hThreadHandle);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050144)]
        int F_WIN9X_Thread_线程继续执行([In, Out] ref int hThreadHandle);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050145)]
        int F_VBP_ComboBox_FillFileList([In, Out] ref int ComboHwnd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sPath, [In, Out] ref E文件属性 EFilePer);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050146)]
        int F_VBP_ListBox_FillFileList([In, Out] ref int ListHwnd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sPath, [In, Out] ref E文件属性 EFilePer);
        [DispId(0x60050147), MethodImpl(MethodImplOptions.InternalCall)]
        bool F_WIN_窗口激活热键设置([In, Out] ref int WinHwnd, [In, Out] ref bool bControlKey, [In, Out] ref bool bAltKey, [In, Out] ref bool bShiftKey, [In, Out] ref int lvbKey);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050148)]
        object F_VBP_OCX_设置对像属性([In, Out] ref int WinHwnd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sPropName, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sPropValue);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050149)]
        string F_VBP_OCX_获取对像属性([In, Out] ref int WinHwnd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sPropName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005014a)]
        int F_VBP_OCX_枚举对像属性([In, Out] ref int WinHwnd, [In, Out] ref Array sPropName, [In, Out] ref Array sPropValue);
        /// <summary>
        /// VT_RECORD array of TPortInfo.
        /// </summary>
        [DispId(0x6005014b), MethodImpl(MethodImplOptions.InternalCall)]
        int F_PC_枚举端口([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(TPortInfo))] ref Array sPortInfo);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x6005014c), MethodImpl(MethodImplOptions.InternalCall)]
        object F_Dialog_字符串查找对话框([In, Out] ref int WinHwnd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sFind, [Optional, In, Out, DefaultParameterValue(false)] ref bool bReplace, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string sReplace);
        /// <summary>
        /// lScrollbars defaults to VBRUN ScrollBarConstants.vbBoth. The width and height have no
        /// default and go as 0 when omitted.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005014d)]
        object F_WIN_窗口滚动条添加([In, Out] ref int WinHwnd, [Optional, In, Out] ref int lWinWidth, [Optional, In, Out] ref int lWinHeight, [Optional, In, Out, DefaultParameterValue(false)] ref bool bShowInvalidScrollbar, [Optional, In, Out, DefaultParameterValue(ScrollBarConstants.vbBoth)] ref ScrollBarConstants lScrollbars);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x6005014e), MethodImpl(MethodImplOptions.InternalCall)]
        object F_WIN_窗口滚动条校正([In, Out] ref int WinHwnd);
        /// <summary>
        /// VT_RECORD array of TNTServicesInfo. The machine name is ByRef.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005014f)]
        int F_WINXP_列举系统服务程序信息([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sMachine, [In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(TNTServicesInfo))] ref Array NTServiceName);
        [DispId(0x60050150), MethodImpl(MethodImplOptions.InternalCall)]
        bool F_WINXP_操作系统服务程序([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sMachine, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sService, [In, Out] ref E操作系统服务 EServiceOperate);
        /// <summary>
        /// The window enumerators fill VT_RECORD arrays of T现行窗口信息 and T子窗口信息 respectively.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050151)]
        int F_WIN9X_枚举窗口([In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(T现行窗口信息))] ref Array TWinInfo);
        [DispId(0x60050152), MethodImpl(MethodImplOptions.InternalCall)]
        int F_WIN9X_枚举子窗口([In, Out] ref int WinHwnd, [In, Out, MarshalAs(UnmanagedType.SafeArray, SafeArraySubType=VarEnum.VT_RECORD, SafeArrayUserDefinedSubType=typeof(T子窗口信息))] ref Array TSubWinInfo);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60050153), MethodImpl(MethodImplOptions.InternalCall)]
        object F_VBP_OCX_XP样式([In, Out] ref int OcxHwnd, [In, Out] ref bool bEnable);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050154)]
        object F_VBP_ComboBox_XP显示气球提示([In, Out] ref int ComboHwnd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sContain, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sTitle, [In, Out] ref EMsgIcon Eicon);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050155)]
        object F_VBP_Textbox_XP显示气球提示([In, Out] ref int TxtHwnd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sContain, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sTitle, [In, Out] ref EMsgIcon Eicon);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050156)]
        object F_WIN_窗口XP样式([In, Out] ref int WinHwnd, [In, Out] ref bool bEnable, [Optional, In, Out, DefaultParameterValue(false)] ref bool bContainCtrl);
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60050157), MethodImpl(MethodImplOptions.InternalCall)]
        string F_VBP_MakeXPStyleXMLFile([Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string sExePathFileName);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60050158), MethodImpl(MethodImplOptions.InternalCall)]
        object F_WIN_窗口透明化([In, Out] ref int WinHwnd, [In, Out] ref int lLayeredOrColor, [In, Out] ref E透明窗口方式 eTransStyle, [Optional, In, Out, DefaultParameterValue(false)] ref bool bInvalid);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050159)]
        object F_PC_显示器休眠([In, Out] ref int WinHwnd, [In, Out] ref bool bPowerOff);
        /// <summary>
        /// lDisk is a byte, 0 to 255, and defaults to 0.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x6005015a), MethodImpl(MethodImplOptions.InternalCall)]
        string F_PC_DISK_获取硬盘出厂ID号([In, Out, Optional, DefaultParameterValue((byte) 0)] ref byte lDisk);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005015b)]
        object F_PC_DISK_硬盘信息([In, Out] ref byte lDisk, [In, Out] ref THDInfo HDI);
        [DispId(0x6005015c), MethodImpl(MethodImplOptions.InternalCall)]
        bool F_Media_Image_JPG2BMP([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sJpgFilename, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sBmpFilename);
        /// <summary>
        /// lCompress1to100 defaults to 0x4b, which is 75.
        /// </summary>
        [DispId(0x6005015d), MethodImpl(MethodImplOptions.InternalCall)]
        bool F_Media_Image_BMP2JPG([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sBmpFilename, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sJpgFilename, [Optional, In, Out, DefaultParameterValue(0x4b)] ref int lCompress1to100);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005015e)]
        object F_MOUSE_光标自动移动([In, Out] ref int lx1, [In, Out] ref int ly1, [In, Out] ref int lx2, [In, Out] ref int ly2, [In, Out] ref int Speed1to10);
        /// <summary>
        /// sFileExtName defaults to "*" and bSubForlder to false.
        /// </summary>
        [DispId(0x6005015f), MethodImpl(MethodImplOptions.InternalCall)]
        int F_WinFileSys_获取文件数目([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sSourcePath, [In, Out] ref int lFileCount, [In, Out] ref int lForldCount, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("*")] ref string sFileExtName, [Optional, In, Out, DefaultParameterValue(false)] ref bool bSubForlder);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050160)]
        int F_WinFileSys_删除目录树([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sSourcePath, [Optional, In, Out, DefaultParameterValue(false)] ref bool bSubForlder);
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050161)]
        string F_PC_CPU_获取速率();
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60050162), MethodImpl(MethodImplOptions.InternalCall)]
        string F_PC_CPU_获取ID号();
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x60050163), MethodImpl(MethodImplOptions.InternalCall)]
        string F_PC_CPU_获取厂商名();
        /// <summary>
        /// lWidth defaults to 130 and lHeight to 0x17, which is 23.
        /// </summary>
        [DispId(0x60050164), MethodImpl(MethodImplOptions.InternalCall)]
        int F_VBP_IPEdit_创建IP输入框([In, Out] ref int WinHwnd, [In, Out] ref int lLeft, [In, Out] ref int lTop, [Optional, In, Out, DefaultParameterValue(130)] ref int lWidth, [Optional, In, Out, DefaultParameterValue(0x17)] ref int lHeight);
        /// <summary>
        /// low0 and hi255 are bytes, so the type itself confines both bounds to 0 through 255.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050165)]
        object F_VBP_IPEdit_设置IP子域范围([In, Out] ref int IPEditHwnd, [In, Out] ref int Pos4, [In, Out] ref byte low0, [In, Out] ref byte hi255);
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050166)]
        object F_VBP_IPEdit_设置输入焦点([In, Out] ref int IPEditHwnd, [In, Out] ref int Pos4);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60050167), MethodImpl(MethodImplOptions.InternalCall)]
        object F_VBP_IPEdit_清空([In, Out] ref int IPEditHwnd);
        [DispId(0x60050168), MethodImpl(MethodImplOptions.InternalCall)]
        bool F_VBP_IPEdit_是否被清空([In, Out] ref int IPEditHwnd);
        [DispId(0x60050169), MethodImpl(MethodImplOptions.InternalCall)]
        int F_VBP_IPEdit_获取IP地址([In, Out] ref int IPEditHwnd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string IPS);
        /// <summary>
        /// The address crosses as one 32-bit int, not as a string.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x6005016a), MethodImpl(MethodImplOptions.InternalCall)]
        object F_VBP_IPEdit_设置IP地址([In, Out] ref int IPEditHwnd, [In, Out] ref int sIPAddress);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005016b)]
        void F_PC_BIOS_获取BIOS信息([In, Out, MarshalAs(UnmanagedType.BStr)] ref string BIOSVersion, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string BIOSCopyright, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string BiosDate, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string BIOSName, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string BIOSSerial);
        [DispId(0x6005016c), MethodImpl(MethodImplOptions.InternalCall)]
        int F_VBP_Base64加密([In, MarshalAs(UnmanagedType.BStr)] string sSrcData, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDestData);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6005016d)]
        int F_VBP_Base64解密([In, MarshalAs(UnmanagedType.BStr)] string sSrcData, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sDestData);
        [DispId(0x6005016e), MethodImpl(MethodImplOptions.InternalCall)]
        bool F_VBP_StrIsUnicodeStr([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sBuffer);
        /// <summary>
        /// lHeight is a VARIANT whose default is the boxed short 40, so it arrives as a 16-bit
        /// VT_I2 and not a Long. lWidth defaults to 130.
        /// </summary>
        [DispId(0x6005016f), MethodImpl(MethodImplOptions.InternalCall)]
        int F_VBP_STATIC_建立标签([In, Out] ref int WinHwnd, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCaption, [In, Out] ref EAlign lCapAlign, [In, Out] ref int lLeft, [In, Out] ref int lTop, [Optional, In, Out, DefaultParameterValue(130)] ref int lWidth, [Optional, In, Out, DefaultParameterValue((short) 40), MarshalAs(UnmanagedType.Struct)] ref object lHeight);
        [return: MarshalAs(UnmanagedType.Struct)]
        [DispId(0x60050170), MethodImpl(MethodImplOptions.InternalCall)]
        object F_VBP_STATIC_画图标([In, Out] ref int hStatic, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string hAniIconFilename, [Optional, In, Out] ref int hIconAni);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050171)]
        int F_VBP_STATIC_取图标([In, Out] ref int hStatic);
        /// <summary>
        /// bEnable defaults to true and ProcessHandle to 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60050172)]
        bool F_WINXP_设置或剥夺权限([In, Out, MarshalAs(UnmanagedType.BStr)] ref string seName, [Optional, In, Out, DefaultParameterValue(true)] ref bool bEnable, [Optional, In, Out, DefaultParameterValue(0)] ref int ProcessHandle);
    }
}
