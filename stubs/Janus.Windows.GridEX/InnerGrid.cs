// Part of the Janus GridEX stand-in: the DataGridView (virtual mode) that shows a GridEX's rows.
using System;
using System.Windows.Forms;

namespace Janus.Windows.GridEX
{
    internal sealed class InnerGrid : DataGridView
    {
        readonly GridEX owner;
        internal bool syncing;
        public InnerGrid(GridEX owner)
        {
            this.owner = owner;
            VirtualMode = true;
            AllowUserToAddRows = false;
            AllowUserToDeleteRows = false;
            AllowUserToResizeRows = false;
            SelectionMode = DataGridViewSelectionMode.FullRowSelect;
            MultiSelect = false;
            RowHeadersVisible = false;
            EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2;
            BackgroundColor = System.Drawing.SystemColors.Window;
            StandardTab = true;
        }

        internal void MoveToNextCell()
        {
            var c = CurrentCell;
            if (c == null) return;
            for (int col = c.ColumnIndex + 1; col < ColumnCount; col++)
                if (Columns[col].Visible) { try { CurrentCell = Rows[c.RowIndex].Cells[col]; } catch (Exception) { } return; }
            if (c.RowIndex + 1 < RowCount) { try { CurrentCell = Rows[c.RowIndex + 1].Cells[0]; } catch (Exception) { } }
        }

        protected override void OnCellValueNeeded(DataGridViewCellValueEventArgs e)
        {
            e.Value = owner.CellValue(e.RowIndex, e.ColumnIndex, true);
            base.OnCellValueNeeded(e);
        }

        protected override void OnCellValuePushed(DataGridViewCellValueEventArgs e)
        {
            if (!syncing) owner.PushCellValue(e.RowIndex, e.ColumnIndex, e.Value);
            base.OnCellValuePushed(e);
        }

        protected override void OnCellFormatting(DataGridViewCellFormattingEventArgs e)
        {
            owner.FormatCell(e);
            base.OnCellFormatting(e);
        }

        protected override void OnRowPrePaint(DataGridViewRowPrePaintEventArgs e)
        {
            owner.RaiseFormattingRow(e.RowIndex);
            base.OnRowPrePaint(e);
        }

        protected override void OnCellBeginEdit(DataGridViewCellCancelEventArgs e)
        {
            if (owner.IsCellReadOnly(e.RowIndex, e.ColumnIndex)) e.Cancel = true;
            else if (owner.IsCustomColumn(e.ColumnIndex))
            {
                e.Cancel = true;
                if (!owner.CustomEditing) BeginInvokeOrRun(() => owner.StartCustomEdit(""));
            }
            base.OnCellBeginEdit(e);
        }

        void BeginInvokeOrRun(Action a) { if (IsHandleCreated) BeginInvoke(a); else a(); }

        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            var c = CurrentCell;
            if (c != null && !IsCurrentCellInEditMode && owner.IsCustomColumn(c.ColumnIndex) && !char.IsControl(e.KeyChar) && !owner.IsCellReadOnly(c.RowIndex, c.ColumnIndex))
            {
                e.Handled = true;
                owner.StartCustomEdit(e.KeyChar.ToString());
                return;
            }
            base.OnKeyPress(e);
        }

        protected override bool ProcessDataGridViewKey(KeyEventArgs e)
        {
            if (owner.HandleKey(e.KeyData)) return true;
            var c = CurrentCell;
            if (c != null && owner.IsCustomColumn(c.ColumnIndex) && !owner.CustomEditing && char.IsLetterOrDigit((char)(e.KeyValue)) && !e.Control && !e.Alt)
                return false; // let KeyPress start the custom editor with the typed character
            return base.ProcessDataGridViewKey(e);
        }

        protected override void OnCurrentCellChanged(EventArgs e)
        {
            base.OnCurrentCellChanged(e);
            if (!syncing) owner.OnGridCurrentCellChanged(Focused || ContainsFocus || Control.MouseButtons != MouseButtons.None);
        }

        protected override void OnColumnHeaderMouseClick(DataGridViewCellMouseEventArgs e)
        {
            base.OnColumnHeaderMouseClick(e);
            if (e.Button == MouseButtons.Left) owner.OnGridHeaderClick(e.ColumnIndex);
        }

        protected override void OnCellClick(DataGridViewCellEventArgs e)
        {
            base.OnCellClick(e);
            owner.OnGridCellClick(e.RowIndex, e.ColumnIndex);
        }

        protected override void OnCellDoubleClick(DataGridViewCellEventArgs e)
        {
            base.OnCellDoubleClick(e);
            owner.OnGridRowDoubleClick(e.RowIndex);
            if (owner.IsCustomColumn(e.ColumnIndex) && !owner.CustomEditing) owner.StartCustomEdit("");
        }

        protected override void OnColumnWidthChanged(DataGridViewColumnEventArgs e)
        {
            base.OnColumnWidthChanged(e);
            if (e.Column.Tag is GridEXColumn c) c.WidthSilently = e.Column.Width;
        }

        /// <summary>
        /// Unlike the base DataGridView, whose OnDataError raises the DataError event and, when no
        /// handler is attached and the flag asks for it, shows an error dialog, this override never
        /// calls the base method: no DataError handler runs, no dialog appears, no exception is
        /// thrown, and the failing operation is cancelled.
        /// </summary>
        protected override void OnDataError(bool displayErrorDialogIfNoHandler, DataGridViewDataErrorEventArgs e)
        {
            e.ThrowException = false;
            e.Cancel = true;
        }

        System.Drawing.Point dragStart; int dragRow = -1;
        protected override void OnMouseDown(MouseEventArgs e)
        {
            base.OnMouseDown(e);
            var h = HitTest(e.X, e.Y);
            dragRow = e.Button == MouseButtons.Left && h.Type == DataGridViewHitTestType.Cell ? h.RowIndex : -1;
            dragStart = e.Location;
        }
        protected override void OnMouseMove(MouseEventArgs e)
        {
            base.OnMouseMove(e);
            if (dragRow >= 0 && e.Button == MouseButtons.Left && owner.HasRowDrag && !IsCurrentCellInEditMode &&
                (Math.Abs(e.X - dragStart.X) > SystemInformation.DragSize.Width || Math.Abs(e.Y - dragStart.Y) > SystemInformation.DragSize.Height))
            {
                int r = dragRow; dragRow = -1;
                owner.RaiseRowDrag(r);
            }
        }
        protected override void OnMouseUp(MouseEventArgs e) { base.OnMouseUp(e); dragRow = -1; }
    }
}
