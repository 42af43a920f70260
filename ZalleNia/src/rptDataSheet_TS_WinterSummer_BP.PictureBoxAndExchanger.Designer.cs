using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using DevExpress.XtraPrinting;
using braretia.Eng.Talrario;

namespace ZalleNia
{
    public partial class rptDataSheet_TS_WinterSummer_BP : DevExpress.XtraReports.UI.XtraReport
    {
        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox1
        {
            get
            {
                return _XrPictureBox1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrPictureBox1 = value;
            }
        }

        public object exchanger
        {
            get
            {
                return _exchanger;
            }
            set
            {
                _exchanger = RuntimeHelpers.GetObjectValue(value);
            }
        }
    }
}
