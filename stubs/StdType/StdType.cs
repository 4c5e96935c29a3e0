// Stand-in for the OLE standard types library (StdType) that the gauge control's type library
// refers to. Only IPictureDisp is named (by the Picture and MouseIcon properties); no member of it
// is called, so it has none.
namespace StdType
{
    using System.Runtime.InteropServices;

    [ComImport, Guid("7BF80981-BF32-101A-8BBB-00AA00300CAB"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IPictureDisp
    {
    }
}
