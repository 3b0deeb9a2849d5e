/*
 * Applies or clears bold on one tree node: the Bold setter gives the node a bold or regular font
 * built from the tree view's font, then on Windows NT sends TVM_SETITEM to the native tree view
 * with the bold state bit.
 */
using System;
using System.Windows.Forms;
using System.Runtime.InteropServices;
using System.Drawing;

namespace Lanterex.Forms
{
  public class TreeItemState
  {
    #region Private Methods

    [DllImport("user32.dll", CharSet = CharSet.Ansi, SetLastError = true,
                  ExactSpelling = false)]
    private static extern IntPtr SendMessage(IntPtr hWnd, UInt32 msg,
              IntPtr wParam, ref TV_ITEM lParam);

    private const Int32 TVIF_STATE = 0x8; // mask
    private const Int32 TVIS_BOLD = 0x10; // state

    private const UInt32 TVM_SETITEM = 0x1100 + 63;
    #endregion
    #region Private Data Members.

    readonly TreeNode _node;

    #endregion
    public TreeItemState(TreeNode node)
    {
      _node = node;
    }
    /// <summary>
    /// Sets/unsets the bold style on the tree view node
    /// </summary>
    public bool Bold
    {
      set
      {
        TV_ITEM item = new TV_ITEM();
        item.hItem = _node.Handle;
        // When the node reports no native handle, Bounds is read and Handle is read again before
        // the message is built.
        if (item.hItem == IntPtr.Zero)
        {
          Rectangle bounds = _node.Bounds;
          item.hItem = _node.Handle;
        }

        item.mask = TVIF_STATE;
        // The state mask limits the change to the bold bit, so other item state bits stay as they
        // are.
        item.stateMask = TVIS_BOLD;
        item.state = value ? TVIS_BOLD : 0;
        _node.NodeFont = new Font(_node.TreeView.Font, value ? FontStyle.Bold : FontStyle.Regular);
        // On other platforms only NodeFont changes.
        if (Environment.OSVersion.Platform == PlatformID.Win32NT)
          SendMessage(_node.TreeView.Handle, TVM_SETITEM, IntPtr.Zero, ref item);

      }

    }

  }
}
