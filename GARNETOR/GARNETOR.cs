/*
 * Forwards events from a COM control to .NET delegates and declares the enums whose integer values
 * pass between .NET and that control. The sink class implements __MYOCX. Each of its five event
 * methods checks the matching delegate field and, if one is set, calls it with the same ref
 * arguments, so any value a handler writes flows back to the caller. The delegates start null in
 * the internal constructor and must be assigned before events arrive; until then those events are
 * dropped. Each enum carries a fixed Guid, and its values are explicit where given, so renumbering
 * changes what the control receives.
 */
using System;
using System.Runtime.InteropServices;
using System.Security;
using System.Runtime.CompilerServices;
namespace GARNETOR
{
	// 作为事件发送到客户端
	[ClassInterface(ClassInterfaceType.None)]
	public sealed class __MYOCX_SinkHelper : __MYOCX
	{
		/// <summary>
		/// The cookie the connection point's Advise returned for this sink, which Unadvise takes
		/// back; 0 until the event provider sets it.
		/// </summary>
		public int m_dwCookie;
		/// <summary>
		/// Handler for TextReplaceClick. It is a public field, not an event, so assigning it
		/// replaces any earlier handler instead of adding one.
		/// </summary>
		public __MYOCX_TextReplaceClickEventHandler m_TextReplaceClickDelegate;
		
		public __MYOCX_TextFindNextClickEventHandler m_TextFindNextClickDelegate;
		
		public __MYOCX_MouseUpEventHandler m_MouseUpDelegate;
		
		public __MYOCX_MouseDblClickEventHandler m_MouseDblClickDelegate;
		
		public __MYOCX_MouseDownEventHandler m_MouseDownDelegate;
		

		/// <summary>
		/// All five arguments are ref, so a handler can rewrite the search text or flags and the
		/// control sees the new values when this returns.
		/// </summary>
		public void TextReplaceClick(ref string sFindNext, ref string sReplaceNext, ref bool bReplaceAll, ref bool bMatchCase, ref bool bWholeWord)
		{
			// A null delegate means nobody subscribed. The call is skipped and the ref arguments
			// come back unchanged.
			if (m_TextReplaceClickDelegate != null)
				m_TextReplaceClickDelegate(ref sFindNext, ref sReplaceNext, ref bReplaceAll, ref bMatchCase, ref bWholeWord);
		}

		/// <summary>
		/// Same forwarding pattern as TextReplaceClick, with a direction flag in place of the
		/// replace text and replace-all flag.
		/// </summary>
		public void TextFindNextClick(ref string sFindNext, ref bool bDown, ref bool bMatchCase, ref bool bWholeWord)
		{
			if (m_TextFindNextClickDelegate != null)
				m_TextFindNextClickDelegate(ref sFindNext, ref bDown, ref bMatchCase, ref bWholeWord);
		}
		
		/// <summary>
		/// Button and id are passed through as given; this class does not decode them.
		/// </summary>
		public void MouseUp(ref short Button, ref int id)
		{
			if (m_MouseUpDelegate != null)
				m_MouseUpDelegate(ref Button, ref id);

		}
		/// <summary>
		/// MouseDblClick and MouseDown follow the same null check and ref forwarding as MouseUp.
		/// </summary>
		public void MouseDblClick(ref short Button, ref int id)
		{
			if (m_MouseDblClickDelegate != null)
				m_MouseDblClickDelegate(ref Button, ref id);

		}
		public void MouseDown(ref short Button, ref int id)
		{
			if (m_MouseDownDelegate != null)
				m_MouseDownDelegate(ref Button, ref id);

		}

		
		/// <summary>
		/// Internal, so only this assembly can create a sink. The caller then sets the delegate
		/// fields and the cookie.
		/// </summary>
		internal __MYOCX_SinkHelper()
		{
			// These assignments restate the field defaults, leaving the object unadvised and with
			// no handlers.
			m_dwCookie = 0;
			m_TextReplaceClickDelegate = null;
			m_TextFindNextClickDelegate = null;
			m_MouseUpDelegate = null;
			m_MouseDblClickDelegate = null;
			m_MouseDownDelegate = null;
		
		}
	}

	[Guid("40504D00-4E37-455B-BE0D-3824F8A9FA70")]
	public enum EAlign
	{
		/// <summary>
		/// Right is 2 and Center is 1 here, the reverse of EHeadCaptionAlign, so the two enums must
		/// not be cast into each other.
		/// </summary>
		F_E_LeftAlign = 0x0,
		
		F_E_RightAlign = 0x2,
		
		F_E_CenterAlign = 0x1,
	}

	[Guid("4E6E36A2-7D43-4BAA-8255-2EB68DDF2A42")]
	public enum EComboSubWin
	{
		F_E_ComboHwnd = 0x0,
		
		F_E_ListHwnd = 0x1,
		
		F_E_EditHwnd = 0x2,
	}

	[Guid("831F3B0F-EFE7-42E3-986A-FC24B3D5807B")]
	public enum EDatABaseType
	{
		FoxBase = 0x1,
		
		Text = 0x2,
		
		Html = 0x3,
		
		Excel = 0x4,
	}

	[Guid("4E857350-FF3B-4B63-A51C-0FC4BBA1F3F9")]
	public enum EHeadCaptionAlign
	{
		F_E_HDFLeft = 0x0,
		
		F_E_HDFRight = 0x1,
		
		F_E_HDFCenter = 0x2,
	}

	[Guid("9A7BB0FF-3A5C-4C23-BEC1-0360500DB6ED")]
	public enum EHeadStyle
	{
		/// <summary>
		/// The two header styles are 0x200 and 0x2. They are not consecutive indexes.
		/// </summary>
		F_E_HDSflat = 0x200,
		
		F_E_HDSButton = 0x2,
	}

	[Guid("FE089039-7DF3-467F-AA7E-9AB08D376F47")]
	public enum ELockKeys
	{
		F_E_VK_CAPITAL = 0x14,
		F_E_VK_NUMLOCK = 0x90,
		F_E_VK_SCROLL = 0x91,
	}

	[Guid("067C9B95-D463-4CE1-A74C-432EE54874F4")]
	public enum EMath三角函数
	{
		/// <summary>
		/// No explicit values, so members number from 0 in declaration order. M正割 is 0 and the 19th
		/// member, M反双曲余割, is 18. Inserting or reordering members shifts every later value.
		/// </summary>
		M正割,
		M余割,
		M余切,
		M反正弦,
		M反余弦,
		M反余割,
		M反余切,
		M双曲正弦,
		M双曲余弦,
		M双曲正切,
		M双曲余切,
		M双曲正割,
		M双曲余割,
		M反双曲正弦,
		M反双曲余弦,
		M反双曲正切,
		M反双曲余切,
		M反双曲正割,
		M反双曲余割,
	}

	[Guid("99FEDBA1-9954-4A36-8C35-04F7FB2DAEAA")]
	public enum EMediaType
	{
		F_E_Speaker = 0x4,
		
		F_E_MicroPhone = 0x1003,
		
		F_E_WaveOut = 0x1008,
		
		F_E_LineIn = 0x1002,
		
		F_E_CdAutio = 0x1005,
		
		F_E_MIDI = 0x1004,
		
		F_E_PCSpeeker = 0x1007,
		
		F_E_Telephone = 0x1006,
	}

	[Guid("4B66E6EA-669D-46AB-8174-04985EC914B7")]
	public enum EMsgButton
	{
		/// <summary>
		/// Button-set values are not in list order. YesNo is 4 and YesNoCancel is 3.
		/// </summary>
		F_E_MsgBtn_OK = 0x0,
		
		F_E_MsgBtn_OKCancel = 0x1,
		
		F_E_MsgBtn_YesNo = 0x4,
		
		F_E_MsgBtn_YesNoCancel = 0x3,
		
		F_E_MsgBtn_AbortRetryIgnore = 0x2,
		
		F_E_MsgBtn_RetryCancel = 0x5,
	}

	[Guid("745A1443-6F46-40E2-B74F-5C72E8D51965")]
	public enum EMsgDefaultButton
	{
		F_E_MsgDefBtn_DefaultButton1 = 0x0,
		
		/// <summary>
		/// The default-button choices step by 0x100. They sit above the low byte used by EMsgButton
		/// and the 0x10–0x40 range of EMsgIcon, so one value from each can be OR-ed together: 0x1 |
		/// 0x100 | 0x20 = 0x121.
		/// </summary>
		F_E_MsgDefBtn_DefaultButton2 = 0x100,
		
		F_E_MsgDefBtn_DefaultButton3 = 0x200,
		
		F_E_MsgDefBtn_DefaultButton4 = 0x300,
	}

	[Guid("80164519-8FEC-4C99-953E-7B5E9571D403")]
	public enum EMsgIcon
	{
		F_E_MsgIcon_Error = 0x10,
		
		F_E_MsgIcon_Warning = 0x30,
		
		F_E_MsgIcon_Infomation = 0x40,
		
		F_E_MsgIcon_Question = 0x20,
		
		/// <summary>
		/// UserCustom is 0x21, which overlaps Question at 0x20 in bit 0x20, so it is not a separate
		/// flag bit.
		/// </summary>
		F_E_MsgIcon_UserCustom = 0x21,
	}

	[Guid("566B8C80-270F-47B1-B14B-6B57296ED96E")]
	public enum EMsgModal
	{
		F_E_MsgModal_Task = 0x2000,
		
		F_E_MsgModal_System = 0x1000,
	}

	[Guid("48FDBD5D-7162-4179-9EE6-217A1A0AB438")]
	public enum EMsgReturn
	{
		F_E_MsgRet_OK = 0x1,
		
		F_E_MsgRet_Yes = 0x6,
		
		F_E_MsgRet_No = 0x7,
		
		F_E_MsgRet_Retry = 0x4,
		
		F_E_MsgRet_Abort = 0x3,
		
		F_E_MsgRet_Cancel = 0x2,
		
		/// <summary>
		/// Continue is 0xb, leaving a gap after No (0x7).
		/// </summary>
		F_E_MsgRet_Continue = 0xb,
		
		F_E_MsgRet_Ignore = 0x5,
	}

	[Guid("697B30CF-4FC6-4A35-8690-8890E401F4D3")]
	public enum ENetFtpTransferType
	{
		F_E_不确定 = 0x0,
		
		F_E_ASCII方式 = 0x1,
		
		F_E_二进制方式 = 0x2,
	}

	[Guid("FEDDEF87-9563-404E-8D16-C2EB69BD1D06")]
	public enum EObjStyle
	{
		F_E_一般 = 0x0,
		
		F_E_立体 = 0x1,
		
		F_E_单色 = 0x2,
		
		F_E_虚线 = 0x3,
	}

	[Guid("1D50A2E2-3A0A-4CB0-B13E-3F3CB60FCC5D")]
	public enum EObjType
	{
		F_E_字符串 = 0x0,
		
		F_E_快捷键字符串 = 0x1,
		
		F_E_图标 = 0x2,
		
		F_E_位图 = 0x3,
	}

	[Guid("642F82B9-7C53-4CAA-BF6B-9E07DA659981")]
	public enum EOcx3D边框类型
	{
		F_E_平板 = 0x0,
		
		F_E_凹陷 = 0x1,
		
		F_E_平坦凹陷 = 0x2,
		
		F_E_突起 = 0x3,
		
		F_E_平坦突起 = 0x4,
		
		F_E_撞击 = 0x5,
		
		F_E_蚀刻 = 0x6,
	}

	[Guid("018226B6-1A3A-409D-88AF-F43592249C3F")]
	public enum EOcxEffect
	{
		F_E_立体化效果 = 0x0,
		
		F_E_一般窗口效果 = 0x1,
		
		F_E_排父对话框效果 = 0x2,
		
		F_E_可变尺寸非窗口效果 = 0x3,
	}

	[Guid("4A95710F-DC89-458E-A775-FC03F42AD68D")]
	public enum EOpenOrClose
	{
		F_E_关闭窗口 = 0x0,
		
		F_E_打开窗口 = 0x1,
	}

	[Guid("2190561D-B440-4B7C-9C21-E50B849BCF68")]
	public enum EOutOrIn
	{
		F_E_无效果 = 0x0,
		
		F_E_弹出效果 = 0x1,
		
		F_E_缩进效果 = 0x2,
	}

	[Guid("42BA404B-32B5-494D-A87E-265442B854BE")]
	public enum EPS进程优先级
	{
		/// <summary>
		/// Numeric order does not match the names: Idle (0x40) is larger than Normal (0x20).
		/// Compare these as codes, not as ranks.
		/// </summary>
		F_E_PS实时 = 0x100,
		
		F_E_PS高 = 0x80,
		
		F_E_PS中等 = 0x20,
		
		F_E_PS空闲 = 0x40,
	}

	[Guid("51463CAB-D221-464B-BD3F-64D2097B4DC1")]
	public enum EPowerPC
	{
		F_E_注销 = 0x0,
		
		F_E_关闭电源 = 0x1,
		
		F_E_重新启动 = 0x2,
		
		F_E_待机 = 0x3,
	}

	[Guid("2815C3AE-C61D-4159-A68A-9BEAB843B559")]
	public enum ERegHkey
	{
		/// <summary>
		/// These are the 32-bit patterns 0x80000000 upward stored in a signed int. 0x80000000 is
		/// int.MinValue (-2147483648), and each following key adds 1. CURRENT_CONFIG skips one step
		/// to -2147483643.
		/// </summary>
		F_E_HKEY_CLASSES_ROOT = -2147483648,
		
		F_E_HKEY_CURRENT_USER = -2147483647,
		
		F_E_HKEY_LOCAL_MACHINE = -2147483646,
		
		F_E_HKEY_USERS = -2147483645,
		
		F_E_HKEY_CURRENT_CONFIG = -2147483643,
		
		F_E_HKEY_DYN_DATA = -2147483642,
	}

	[Guid("D9CE73D5-3AEB-437E-987D-FEAFC69BD493")]
	public enum EShortDir
	{
		F_E_桌面 = 0x0,
		
		/// <summary>
		/// Start menu is 0xB, the same code EWin特殊文件夹 uses for its start-menu member. Desktop (0)
		/// and program menu (2) also match that enum.
		/// </summary>
		F_E_开始菜单 = 0xB,
		
		F_E_程序菜单 = 0x2,
		
		F_E_自定义 = 0x1,
	}

	[Guid("CBEBCB72-94ED-437D-8DB0-3CFB6C3F791F")]
	public enum EStatusBarPanelSimpleStyle
	{
		F_E_P凹陷 = 0x0,
		
		/// <summary>
		/// Raised is 0x200 and flat is 0x100, so the values do not follow the declaration order.
		/// </summary>
		F_E_P凸起 = 0x200,
		
		F_E_P平坦 = 0x100,
	}

	[Guid("98062242-AC17-47EF-B716-15D3CCAB4A45")]
	public enum EStrTrimProType
	{
		F_E_Ltrim = 0x0,
		
		F_E_Rtrim = 0x1,
		
		F_E_LRtrim = 0x2,
	}

	[Guid("20395448-1450-44D5-93DE-EBC548DCC62E")]
	public enum ETS线程优先级
	{
		/// <summary>
		/// Values are centered on zero: Normal is 0, with two steps either side from -2 to 2.
		/// </summary>
		F_E_TS空闲 = -2,
		
		F_E_TS非常低 = -1,
		
		F_E_TS中等 = 0,
		
		F_E_TS非常高 = 1,
		
		F_E_TS实时 = 2,
	}

	[Guid("7F438692-6199-492D-92A3-AF95C91C9ECB")]
	public enum ETaskOption
	{
		F_E_任务栏 = 0x0,
		
		F_E_开始按钮 = 0x1,
		
		F_E_系统区图标 = 0x2,
		
		F_E_程序按钮 = 0x3,
		
		F_E_任务栏时钟 = 0x4,
	}

	[Guid("3E6A46D0-1702-4DB3-A378-DE21D3614FB0")]
	public enum ETxtScroll
	{
		F_E_向前滚动一行 = 0x1,
		
		F_E_向后滚动一行 = 0x2,
		
		F_E_向前翻一页 = 0x3,
		
		F_E_向后翻一页 = 0x4,
		
		F_E_滚动至光标 = 0x5,
	}

	[Guid("C7EE8B27-3F91-4FC9-952B-3D046D1A13E7")]
	public enum EUnits
	{
		F_E_Byte = 0x0,
		
		F_E_KB = 0x1,
		
		F_E_MB = 0x2,
		
		F_E_Gb = 0x3,
	}

	[Guid("2078413D-790A-4586-A276-C25B3B863E36")]
	public enum EWinAnimate
	{
		/// <summary>
		/// Codes are grouped by tens. 0–2 are basic effects, 11–14 are straight directions and
		/// 21–24 are corners.
		/// </summary>
		F_E_CL缩进退出效果 = 0,
		
		F_E_CL扩展打开效果 = 1,
		
		F_E_CL透明退出效果XP = 2,
		
		F_E_CL向下效果 = 11,
		
		F_E_CL向上效果 = 12,
		
		F_E_CL向左效果 = 13,
		
		F_E_CL向右效果 = 14,
		
		F_E_CL往左上角效果 = 21,
		
		F_E_CL往右上角效果 = 22,
		
		F_E_CL往左下角效果 = 23,
		
		F_E_CL往右下角效果 = 24,
	}

	[Guid("E75B7581-3681-468C-B2CC-3E8F86E5DB0E")]
	public enum EWin特殊文件夹
	{
		F_E_Desktop_桌面 = 0x0,
		
		F_E_Program_程序菜单 = 0x2,
		
		F_E_Control_控制面板 = 0x3,
		
		F_E_Printers_打印机 = 0x4,
		
		F_E_Personal_个人文档 = 0x5,
		
		F_E_Favorites_收藏夹_ = 0x6,
		
		F_E_Startup_启动 = 0x7,
		
		F_E_Recent_文档 = 0x8,
		
		F_E_SendTo_发送到 = 0x9,
		
		F_E_Recycle_回收站 = 0xa,
		
		F_E_StartMenu_开始菜单 = 0xB,
		
		F_E_DesktopFolder_桌面文件夹 = 0x10,
		
		F_E_NetWork = 0x12,
		
		F_E_NetHood_网络邻居 = 0x13,
		
		F_E_Fonts_字体 = 0x14,
		
		F_E_ShellNews = 0x15,
	}

	[Guid("AA0B3D12-61ED-4230-8E18-02F934108A8E")]
	public enum E_AddressFamily
	{
		AF_UNSPEC = 0x0,
		
		AF_UNIX = 0x1,
		
		AF_INET = 0x2,
		
		AF_IMPLINK = 0x3,
		
		AF_PUP = 0x4,
		
		AF_CHAOS = 0x5,
		
		AF_NS = 0x6,
		
		/// <summary>
		/// AF_IPX shares 6 with AF_NS, and AF_OSI shares 7 with AF_ISO. Enum.ToString or a switch
		/// on these values cannot tell such pairs apart.
		/// </summary>
		AF_IPX = 0x6,
		
		AF_ISO = 0x7,
		
		AF_OSI = 0x7,
		
		AF_ECMA = 0x8,
		
		AF_DATAKIT = 0x9,
		
		AF_CCITT = 0xa,
		
		AF_SNA = 0xb,
		
		AF_DECnet = 0xc,
		
		AF_DLI = 0xd,
		
		AF_LAT = 0xe,
		
		AF_HYLINK = 0xf,
		
		AF_APPLETALK = 0x10,
		
		AF_NETBIOS = 0x11,
		
		AF_VOICEVIEW = 0x12,
		
		AF_FIREFOX = 0x13,
		
		AF_UNKNOWN1 = 0x14,
		
		AF_BAN = 0x15,
		
		AF_ATM = 0x16,
		
		AF_INET6 = 0x17,
		
		AF_CLUSTER = 0x18,
		
		AF_12844 = 0x19,
		
		AF_MAX = 0x1a,
	}

	[Guid("C7CB7556-0A9A-4C84-A02C-583BC0F1FCF6")]
	public enum E_GetPortInfo
	{
		EByName = 0x0,
		
		EByPort = 0x1,
	}

	[Guid("BD64D308-805F-4BCC-A3E8-AA967FA44388")]
	public enum E_SocketProtocol
	{
		IPPROTO_IP = 0x0,
		
		IPPROTO_ICMP = 0x1,
		
		IPPROTO_IGMP = 0x2,
		
		IPPROTO_GGP = 0x3,
		
		IPPROTO_TCP = 0x6,
		
		IPPROTO_PUP = 0xc,
		
		IPPROTO_UDP = 0x11,
		
		IPPROTO_IDP = 0x16,
		
		IPPROTO_ND = 0x4d,
		
		IPPROTO_RAW = 0xff,
		
		/// <summary>
		/// IPPROTO_MAX is 0x100, one past IPPROTO_RAW (0xff), so it works as an upper bound rather
		/// than a protocol.
		/// </summary>
		IPPROTO_MAX = 0x100,
	}

	[Guid("539CBB21-FC48-4264-ABDB-E459F0BB2D43")]
	public enum E_SocketType
	{
		SOCK_STREAM = 0x1,
		
		SOCK_DGRAM = 0x2,
		
		SOCK_RAW = 0x3,
		
		SOCK_RDM = 0x4,
		
		SOCK_SEQPACKET = 0x5,
	}

	[Guid("1F86DC55-A512-4B2D-884A-3DCF2DEE00CB")]
	public enum E_WinsockVersion
	{
		/// <summary>
		/// The low byte holds the major number and the high byte the minor number. For example,
		/// 0x202 gives 2 and 2.
		/// </summary>
		SOCKET_VERSION_11 = 0x101,
		
		SOCKET_VERSION_22 = 0x202,
	}

	[Guid("A967CFE1-C534-46D1-A15D-BC3BCDAA3ABC")]
	public enum E坐标方式
	{
		F_E_窗口内部坐标系 = 0x0,
		
		F_E_全屏坐标系 = 0x1,
	}

	[Guid("AF55E232-339D-4D6E-927A-69D082DDFCBA")]
	public enum E打开文件对话框
	{
		F_E_打开文件 = 0x0,
		
		F_E_保存文件 = 0x1,
	}

	[Guid("796BEF9C-62AB-4FC5-B085-9DDECA3FCADA")]
	public enum E抓屏选项
	{
		F_E_全屏 = 0x0,
		
		F_E_当前活动窗口 = 0x1,
		
		F_E_指定窗口 = 0x2,
		
		F_E_自定区域 = 0x3,
	}

	[Guid("326DEBC0-8796-4513-84B1-A4C551018BE6")]
	public enum E按钮文本位置
	{
		/// <summary>
		/// Bits 0x100 and 0x200 pick left and right, and their union 0x300 means centered. Bits
		/// 0x400 and 0x800 pick top and bottom, with neither meaning the vertical middle. For
		/// example, TopLeft is 0x400 | 0x100 = 0x500.
		/// </summary>
		F_E_BCAlignCentreLeft = 0x00000100,
		
		F_E_BCAlignCentreRight = 0x00000200,
		
		F_E_BCAlignCentre = 0x00000300,
		
		F_E_BCAlignTopLeft = 0x00000500,
		
		F_E_BCAlignTopRight = 0x00000600,
		
		F_E_BCAlignTopMiddle = 0x00000400,
		
		F_E_BCAlignBottomLeft = 0x00000900,
		
		F_E_BCAlignBottomRight = 0x00000A00,
		
		F_E_BCAlignBottomMiddle = 0x00000800,
	}

	[Guid("27E70D67-8595-45BB-9541-917085E032A3")]
	public enum E控制台字符颜色
	{
		/// <summary>
		/// Single bits that combine with OR. Red | Green = 0x6, and adding 0x8 sets the highlight
		/// bit.
		/// </summary>
		F_E_f红色 = 0x4,
		
		F_E_f绿色 = 0x2,
		
		F_E_f蓝色 = 0x1,
		
		F_E_f高亮 = 0x8,
	}

	[Guid("303D5776-20AB-4600-A1E0-B013FA5F6627")]
	public enum E控制台背景颜色
	{
		/// <summary>
		/// Each value is the matching foreground color shifted left 4 bits, for example 0x4
		/// &lt;&lt; 4 = 0x40. This lets one foreground and one background value be OR-ed into a
		/// single byte.
		/// </summary>
		F_E_b红色 = 0x40,
		
		F_E_b绿色 = 0x20,
		
		F_E_b蓝色 = 0x10,
		
		F_E_b高亮 = 0x80,
	}

	[Guid("BECA219D-37BA-4746-BA7F-DEC875AD436A")]
	public enum E控制面板
	{
		F_E_CP控制面板 = 0x0,
		
		F_E_App添加删除程序 = 0x1,
		
		F_E_Dispay显示属性 = 0x2,
		
		F_E_Area区域设置 = 0x3,
		
		F_E_Joy游戏杆设置 = 0x4,
		
		F_E_Mouse鼠标设置 = 0x5,
		
		F_E_Keyb键盘设置 = 0x6,
		F_E_Printer打印机设置 = 0x7,
		
		F_E_Fonts字体设置 = 0x8,
		
		F_E_MMedia多媒体设置 = 0x9,
		
		F_E_Sound声音设置 = 0xa,
		
		F_E_Modem调制解调器设置 = 0xb,
		
		F_E_Sys系统设置 = 0xc,
		
		F_E_PassWord密码 = 0xd,
		
		F_E_HardWare添加新硬件 = 0xe,
		
		F_E_TimeDate日期时间 = 0xf,
		
		F_E_NetM网络设置 = 0x10,
	}

	[Guid("A1CE1EE6-B6D1-4CFE-88F1-0541C625A802")]
	public enum E操作系统服务
	{
		F_E_启动服务 = 0x0,
		
		F_E_停止服务 = 0x1,
		
		F_E_暂停服务 = 0x2,
		
		F_E_恢复服务 = 0x3,
	}

	[Guid("4AF792DD-B2EA-4325-8E8D-9E0B9D541035")]
	public enum E文件属性
	{
		/// <summary>
		/// Flag bits that may be OR-ed together. Hidden | System = 0x6.
		/// </summary>
		F_E_CLArchive = 0x20,
		
		F_E_CLHidden = 0x2,
		
		F_E_CLSystem = 0x4,
		
		F_E_CLDrivers = 0x4000,
		
		F_E_CLDirectory = 0x10,
		
		F_E_CLDReadonly = 0x1,
	}

	[Guid("35B2AA9E-C276-4C44-A06B-D7F229E156BE")]
	public enum E文件框提示列表样式
	{
		F_E_BOTH = 0x0,
		
		F_E_文件系统 = 0x1,
		
		F_E_历史 = 0x6,
	}

	[Guid("697B2BF3-A360-4ED6-9140-6424F9AB343B")]
	public enum E标准图标
	{
		F_E_警告 = 0x7f03,
		
		F_E_信息 = 0x7f04,
		
		F_E_错误 = 0x7f01,
		
		F_E_疑问 = 0x7f02,
	}

	[Guid("3661BAF3-F5FB-4CF2-8B98-5C8B83D3DBC9")]
	public enum E窗口尺寸拖动方向
	{
		F_E_Left = 0x0a,
		
		F_E_Right = 0x0b,
		
		F_E_Top = 0x0c,
		
		/// <summary>
		/// Bottom is 0xf, placed after TopLeft (0xd) and TopRight (0xe) rather than after Top
		/// (0xc).
		/// </summary>
		F_E_Bottom = 0xf,
		
		F_E_TopLeft = 0x0d,
		
		F_E_TopRight = 0x0e,
		
		F_E_BottomLeft = 0x10,
		
		F_E_BottomRight = 0x11,
	}

	[Guid("AE677C8E-4008-4A48-AF17-0110F08C004A")]
	public enum E系统颜色
	{
		/// <summary>
		/// Members are listed out of numeric order, but every value is explicit, so reordering
		/// lines does not change them.
		/// </summary>
		F_E_工具提示背景 = 0x18,
		F_E_工具提示文本 = 0x17,
		F_E_滚动条 = 0,
		F_E_桌面背景 = 1,
		F_E_活动窗口标题 = 2,
		F_E_非活动窗口标题 = 3,
		F_E_活动窗口边框 = 10,
		F_E_非活动窗口边框 = 11,
		F_E_非活动窗口文本 = 0x13,
		F_E_菜单 = 4,
		F_E_窗口背景 = 5,
		F_E_窗口边框 = 6,
		F_E_窗口文本 = 7,
		F_E_3D阴影 = 8,
		F_E_标题文 = 9,
		F_E_MDI窗口背景 = 12,
		F_E_选择区背景 = 13,
		F_E_选择区文本 = 14,
		F_E_按钮背景 = 15,
		F_E_按钮文本 = 0x12,
		F_E_按钮阴影 = 0x10,
		F_E_灰度文本 = 0x11,
		F_E_按钮3D加亮区 = 20
	}

	[Guid("D236CC4F-6C90-42E1-9B0A-BF560E1A970B")]
	public enum E进度条位置
	{
		/// <summary>
		/// Implicit values 0 through 4 in declaration order. F_E_PBACustomize is 4.
		/// </summary>
		F_E_PBATop,
		F_E_PBABottom,
		F_E_PBALeft,
		F_E_PBARight,
		F_E_PBACustomize
	}

	[Guid("3CD51CF2-7B93-4B11-9E4C-970149FBC188")]
	public enum E透明窗口方式
	{
		/// <summary>
		/// Layered is 2 and color key is 1. These look like bit flags rather than list indexes.
		/// </summary>
		F_E_分层方式 = 2,
		F_E_抠色方式 = 1
	}
}
