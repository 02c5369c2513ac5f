// Stand-in for VBRUN, the Visual Basic 6 runtime's type library, which is not to be had here.
// It holds only the two enums the GARNETOR interop types use.
namespace VBRUN
{
    public enum MouseButtonConstants
    {
        vbLeftButton = 1
    }

    public enum ScrollBarConstants
    {
        vbBoth = 3
    }
}
