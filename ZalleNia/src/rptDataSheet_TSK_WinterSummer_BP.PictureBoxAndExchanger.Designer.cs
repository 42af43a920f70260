namespace ZalleNia
{
    using System.Runtime.CompilerServices;
    using Microsoft.VisualBasic.CompilerServices;
    using DevExpress.XtraReports.UI;

    public partial class rptDataSheet_TSK_WinterSummer_BP : DevExpress.XtraReports.UI.XtraReport
    {

        internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox1
        {
            get
            {
                return this._XrPictureBox1;
            }
            // Synchronized locks the report instance for the setter, so concurrent assignments of
            // the picture box are serialized; the getter takes no lock.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrPictureBox1 = value;
            }
        }

        /// <summary>
        /// Typed as object, so any value is accepted here without compile-time checking.
        /// </summary>
        public object exchanger
        {
            get
            {
                return this._exchanger;
            }
            set
            {
                this._exchanger = value;
            }
        }

    }
}
