// Stand-in for the ADO data control of the VB6 compatibility library, which is not to be had here:
// it keeps the properties that Form1 sets and draws the control's bar; it opens no connection.
using System.Drawing;
using System.Windows.Forms;

namespace Microsoft.VisualBasic.Compatibility.VB6
{
    public class ADODC : Control
    {
        public enum BOFActionEnum { adDoMoveFirst }
        public enum EOFActionEnum { adDoMoveLast }
        public enum OrientationEnum { adHorizontal }

        public BOFActionEnum BOFAction { get; set; }
        public int CommandTimeout { get; set; }
        public ADODB.CommandTypeEnum CommandType { get; set; }
        public string ConnectionString { get; set; }
        public ADODB.CursorLocationEnum CursorLocation { get; set; }
        public ADODB.CursorTypeEnum CursorType { get; set; }
        public EOFActionEnum EOFAction { get; set; }
        public ADODB.LockTypeEnum LockType { get; set; }
        public ADODB.ConnectModeEnum Mode { get; set; }
        public OrientationEnum Orientation { get; set; }
        public string UserName { get; set; }

        // First and previous at the left, next and last at the right, the caption between them.
        protected override void OnPaint(PaintEventArgs e)
        {
            ControlPaint.DrawBorder3D(e.Graphics, ClientRectangle);
            int w = Width / 8;
            string[] marks = { "|<", "<", ">", ">|" };
            int[] lefts = { 0, w, Width - 2 * w, Width - w };
            for (int i = 0; i < 4; i++)
            {
                var button = new Rectangle(lefts[i], 0, w, Height);
                ControlPaint.DrawButton(e.Graphics, button, ButtonState.Normal);
                TextRenderer.DrawText(e.Graphics, marks[i], Font, button, ForeColor);
            }
            TextRenderer.DrawText(e.Graphics, Text, Font, new Rectangle(2 * w, 0, Width - 4 * w, Height), ForeColor);
        }
    }
}
