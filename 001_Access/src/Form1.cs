/*
 * Windows Forms window that hosts one VB6-compatibility ADO data control, with its connection
 * string left null. Main runs the window, the constructor builds the control through
 * InitializeComponent, and Dispose releases the component container.
 */
using Microsoft.VisualBasic.Compatibility.VB6;

namespace 连接Access数据库
{
    public partial class Form1 : System.Windows.Forms.Form
    {
        public static void Main()
        {
            // Run blocks until the form closes, so Main returns only after that.
            System.Windows.Forms.Application.Run(new Form1());
        }
        public Form1()
        {
            InitializeComponent();
        }

        //Form 重写 Dispose，以清理组件列表。
        protected override void Dispose(bool disposing)
        {
            // Managed components are released only when disposing is true, not on the finalizer
            // path.
            if (disposing)
            {
                if (components is not null)
                {
                    components.Dispose();
                }
            }
            base.Dispose(disposing);
        }

        private System.ComponentModel.IContainer components;
        /// <summary>
        /// The code here reads and writes this field only through the Adodc1 property.
        /// </summary>
        private ADODC _Adodc1;

        internal virtual ADODC Adodc1
        {
            // Synchronized makes the setter lock on the form instance, so concurrent assignments
            // run one at a time.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_Adodc1 is not null)
                {
                }
                _Adodc1 = value;
                if (_Adodc1 is not null)
                {
                }
            }
            get
            {
                return _Adodc1;
            }
        }

        //注意: 以下过程是 Windows 窗体设计器所必需的
        //可以使用 Windows 窗体设计器修改此过程。
        //不要使用代码编辑器修改它。
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            Adodc1 = new ADODC();
            SuspendLayout();
            // 
            // Adodc1
            // 
            Adodc1.BackColor = System.Drawing.SystemColors.Control;
            Adodc1.BOFAction = ADODC.BOFActionEnum.adDoMoveFirst;
            Adodc1.CommandTimeout = 0;
            Adodc1.CommandType = ADODB.CommandTypeEnum.adCmdUnknown;
            Adodc1.ConnectionString = null;
            Adodc1.CursorLocation = ADODB.CursorLocationEnum.adUseClient;
            Adodc1.CursorType = ADODB.CursorTypeEnum.adOpenStatic;
            Adodc1.EOFAction = ADODC.EOFActionEnum.adDoMoveLast;
            Adodc1.Location = new System.Drawing.Point(56, 72);
            Adodc1.LockType = ADODB.LockTypeEnum.adLockOptimistic;
            Adodc1.Mode = ADODB.ConnectModeEnum.adModeUnknown;
            Adodc1.Name = "Adodc1";
            Adodc1.Orientation = ADODC.OrientationEnum.adHorizontal;
            Adodc1.Size = new System.Drawing.Size(144, 40);
            Adodc1.TabIndex = 0;
            Adodc1.Text = "Adodc1";
            Adodc1.UserName = "\0";
            // 
            // Form1
            // 
            AutoScaleBaseSize = new System.Drawing.Size(5, 13);
            ClientSize = new System.Drawing.Size(292, 214);
            Controls.Add(Adodc1);
            Name = "Form1";
            Text = "Form1";
            ResumeLayout(false);
        }

        private void DataGrid1_Navigate(object sender, System.Windows.Forms.NavigateEventArgs ne)
        {
        }
    }
}
