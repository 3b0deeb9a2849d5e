using System;
using System.Runtime.InteropServices;

namespace Lanterex.Forms
{
  /// <summary>
  /// The tree view item that TVM_SETITEM takes (the Win32 TVITEM layout).
  /// </summary>
  [StructLayout(LayoutKind.Sequential, CharSet = CharSet.Ansi)]
  public struct TV_ITEM
  {
    public Int32 mask;
    public IntPtr hItem;
    public Int32 state;
    public Int32 stateMask;
    public IntPtr pszText;
    public Int32 cchTextMax;
    public Int32 iImage;
    public Int32 iSelectedImage;
    public Int32 cChildren;
    public IntPtr lParam;
  }
}
