/*
 * Declares plain value records that carry data across a COM boundary, each tagged with a fixed
 * GUID and laid out sequentially with 4-byte packing. The structs hold no methods and share no
 * state; callers fill and read the public fields directly. Strings are marshaled as BSTRs and the
 * other fields are fixed-width integers, doubles, a date or enums. Because of this, the declared
 * field order is the native memory layout, and reordering, adding or retyping any field changes
 * what unmanaged code reads at every later offset.
 */
namespace GARNETOR
{
    using System.Runtime.InteropServices;
    using VBRUN;


    /// <summary>
    /// The GUID identifies this record type to COM. Changing it makes the struct a different type
    /// to any caller bound to the old identifier.
    /// </summary>
    [Guid("F10FE6B6-D2B7-419C-B828-3C75967EE864")]
    [StructLayout(LayoutKind.Sequential, Pack=4)]
    public struct TDiskInfo
    {
        /// <summary>
        /// Each BStr string is marshaled as a pointer to a length-prefixed BSTR, so the field takes
        /// 4 bytes in a 32-bit process and 8 in a 64-bit one. In a 32-bit process this struct takes
        /// 28 bytes: three pointers (12), an int (4), a pointer (4) and an int (4) make 24. The
        /// short adds 2 to reach 26, and the struct is then padded to 28 to keep its 4-byte
        /// alignment.
        /// </summary>
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_磁盘符;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_磁盘类型;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_磁盘卷标;
        public int F_T_磁盘序列号;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_磁盘文件系统类型;
        public int F_T_文件名最大长度;
        /// <summary>
        /// A 16-bit field. Because it is last, it is followed by 2 bytes of trailing padding.
        /// </summary>
        public short F_T_压缩磁盘;
    }

    [Guid("1252FE42-B2EE-4816-B449-16D45323FB2B")]
    [StructLayout(LayoutKind.Sequential, Pack=4)]
    public struct TFTPFileInfo
    {
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_FileName;
        /// <summary>
        /// With Pack=4 the double is aligned to 4 rather than 8. In a 32-bit process the name
        /// pointer sits at offset 0 and the size at offset 4, with no gap.
        /// </summary>
        public double F_T_FileSize;
        public short F_T_FileIsDir;
        /// <summary>
        /// A DateTime field in a marshaled struct becomes an OLE DATE, which is an 8-byte double.
        /// In a 32-bit process the short at offset 12 ends at 14, so this field starts at 16 and
        /// the struct totals 24 bytes.
        /// </summary>
        public System.DateTime F_T_AccessTime;
    }

    [Guid("52BA7548-DC87-4012-B3C3-0142FEA2CBF9")]
    [StructLayout(LayoutKind.Sequential, Pack=4)]
    public struct TFileVerInfo
    {
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sFileFullName;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sFileVersion;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sFileProducerVersion;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sFileFlags;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sFileOS;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sFileType;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sFileSubType;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sFileDescription;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sFileProdecerName;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sFileSourceName;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sFileInternalName;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sFileCorporationInfo;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sFileCopyrightInfo;
    }

    /// <summary>
    /// BStr pointers are interleaved with 32-bit integers here. Moving a string changes the offset
    /// of every integer that follows it.
    /// </summary>
    [StructLayout(LayoutKind.Sequential, Pack=4)]
    [Guid("CC43155B-0AF8-4DC5-8CD0-63C8E635E2DA")]
    public struct THDInfo
    {
        public int F_T_GenConfig;
        public int F_T_NumCyls;
        public int F_T_NumHeads;
        public int F_T_BytesPerTrack;
        public int F_T_BytesPerSector;
        public int F_T_SectorsPerTrack;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_SerialNumber;
        public int F_T_BufferType;
        public int F_T_BufferSize;
        public int F_T_ECCSize;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sFirmwareRev;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sModelNumber;
        public int F_T_DoubleWordIO;
        public int F_T_Capabilities;
        public int F_T_PIOTiming;
        public int F_T_DMATiming;
        public int F_T_BS;
        public int F_T_NumCurrentCyls;
        public int F_T_NumCurrentHeads;
        public int F_T_NumCurrentSectorsPerTrack;
        public int F_T_CurrentSectorCapacity;
        public int F_T_MultSectorStuff;
        public int F_T_TotalAddressableSectors;
        public int F_T_SingleWordDMA;
        public int F_T_MultiWordDMA;
    }

    [Guid("9D57D1DB-ED68-4F71-A605-8DBA9612ABAD")]
    [StructLayout(LayoutKind.Sequential, Pack=4)]
    public struct TIPAddress
    {
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sIPAddress;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sIPSubnetMask;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sBroadCastIPAddress;
    }

    [Guid("BB18F437-62F1-4BD3-B713-60D6D06B9510")]
    [StructLayout(LayoutKind.Sequential, Pack=4)]
    public struct TImeInfo
    {
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sImmName;
        /// <summary>
        /// A 32-bit integer field between two BSTR pointers. In a 64-bit process, Pack=4 lets the
        /// following pointer start at a 4-byte boundary instead of 8.
        /// </summary>
        public int F_T_lImmHKL;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sImmFileName;
    }

    [Guid("ED54C353-3F53-4CEF-8938-0B8B857DC8B6")]
    [StructLayout(LayoutKind.Sequential, Pack=4)]
    public struct TMemStatus
    {
        public int F_T_内存使用百分比;
        public int F_T_实际内存容量;
        public int F_T_实际可用内存容量;
        public int F_T_分页文件容量;
        public int F_T_分页文件可用容量;
        public int F_T_虚拟内存总容量;
        public int F_T_虚拟内存可用容量;
    }

    [Guid("84C09521-3566-402E-80B3-33FC1FE4CDDB")]
    [StructLayout(LayoutKind.Sequential, Pack=4)]
    public struct TNTServicesInfo
    {
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sServiceName;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sDiscription;
        public int F_T_EStatus;
        public int F_T_EType;
    }

    [StructLayout(LayoutKind.Sequential, Pack=4)]
    [Guid("E6D7ADCD-F842-4EB6-9E82-9ACC69BF846B")]
    public struct TPingIPEcho
    {
        public int F_T_lErrorNum;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sErrorMsg;
        public int F_T_lIPAddress;
        public int F_T_lRoundTripTimeMs;
        public int F_T_lDataSize;
        public int F_T_lTTL;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sData;
    }

    [StructLayout(LayoutKind.Sequential, Pack=4)]
    [Guid("6BE61CDA-78F0-4F89-9AED-C8336B3D5AC9")]
    public struct TPortInfo
    {
        /// <summary>
        /// These fields follow the same marshaling rules as the other records even though their
        /// names differ in style.
        /// </summary>
        [MarshalAs(UnmanagedType.BStr)]
        public string sPortName;
        [MarshalAs(UnmanagedType.BStr)]
        public string sDescription;
        [MarshalAs(UnmanagedType.BStr)]
        public string sMonitorName;
        /// <summary>
        /// Four consecutive 16-bit fields fill 8 bytes with no padding between them.
        /// </summary>
        public short bWriteType;
        public short bReadType;
        public short bRedirected;
        public short bAttached;
    }

    [Guid("55E0511D-2629-481E-8EA1-45560887392D")]
    [StructLayout(LayoutKind.Sequential, Pack=4)]
    public struct TfFont
    {
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_字体;
        public int F_T_大小;
        public int F_T_颜色;
        public short F_T_粗体;
        public short F_T_斜体;
        public short F_T_下划线;
        public short F_T_删除线;
    }

    [Guid("D295FB98-3098-4796-8071-E88B1D6166E3")]
    [StructLayout(LayoutKind.Sequential, Pack=4)]
    public struct T子窗口信息
    {
        /// <summary>
        /// This struct has the same field layout as T现行窗口信息 but a different GUID, so COM sees two
        /// distinct types. Values must be copied field by field to move between them.
        /// </summary>
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sType;
        public int F_T_lHwnd;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sClassName;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sTitle;
    }

    [StructLayout(LayoutKind.Sequential, Pack=4)]
    [Guid("BBC67A1E-C094-475B-AB9A-9BB00012BE02")]
    public struct T模块信息
    {
        /// <summary>
        /// Only the two string fields are pointers. The other fields are 32-bit integers, so every
        /// field in this struct is 4-byte aligned.
        /// </summary>
        public int F_T_hModule;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sDllName;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sFullDllName;
        public int F_T_lProcessID;
        public int F_T_lModuleID;
        public int F_T_lUsed;
        public int F_T_lGlobUsed;
    }

    [StructLayout(LayoutKind.Sequential, Pack=4)]
    [Guid("2633957A-1986-489D-964B-4DBD76F389DA")]
    public struct T现行窗口信息
    {
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sType;
        public int F_T_lHwnd;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sClassName;
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sTitle;
    }

    [StructLayout(LayoutKind.Sequential, Pack=4)]
    [Guid("E684C731-9699-418D-9C26-477BDCACD8EA")]
    public struct T线程信息
    {
        public int F_T_lThreadID;
        public int F_T_lOwnerProcessID;
        public int F_T_lUsed;
        /// <summary>
        /// Enum fields marshal as their enum's underlying integer type. That underlying type
        /// therefore sets this field's native size and the offset of the next field.
        /// </summary>
        public GARNETOR.EPS进程优先级 F_T_lBasePriority;
        public GARNETOR.ETS线程优先级 F_T_lThreadPriority;
    }

    [StructLayout(LayoutKind.Sequential, Pack=4)]
    [Guid("EBEB3453-69B5-4ACD-9D65-E4CAFCB375A6")]
    public struct T运行程序信息
    {
        [MarshalAs(UnmanagedType.BStr)]
        public string F_T_sExeName;
        public int F_T_lProcessID;
        public int F_T_lParentProcessID;
        public int F_T_lModuleID;
        public int F_T_lThreads;
        public int F_T_lUsed;
        /// <summary>
        /// This enum field is last, so a change in its enum's underlying size alters only the
        /// struct's total size and trailing padding.
        /// </summary>
        public GARNETOR.EPS进程优先级 F_T_lPriority;
    }
}
