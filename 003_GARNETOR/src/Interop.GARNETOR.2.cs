namespace GARNETOR
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// Member values are fixed by the library's type definition; changing or renumbering any of
    /// them breaks callers that pass these numbers across the interop boundary.
    /// </summary>
    [Guid("AE677C8E-4008-4A48-AF17-0110F08C004A")]
    public enum E系统颜色
    {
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
        /// Values are implicit, 0 through 4 in declaration order, so inserting or reordering
        /// members shifts every later value.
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
        /// Explicit values, not declaration order, decide the number passed, so the layered mode is
        /// 2 even though it is listed first.
        /// </summary>
        F_E_分层方式 = 2,
        F_E_抠色方式 = 1
    }
}
