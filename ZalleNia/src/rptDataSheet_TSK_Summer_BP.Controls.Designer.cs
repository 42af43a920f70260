using System.Runtime.CompilerServices;
using System.Data.OleDb;
using System.Windows.Forms;
using Microsoft.Win32;
using DevExpress.XtraReports.UI;

namespace ZalleNia
{
	public partial class rptDataSheet_TSK_Summer_BP : DevExpress.XtraReports.UI.XtraReport
	{
		/// <summary>
		/// These accessors are all shaped the same way: the getter returns the backing field as is,
		/// and the setter stores whatever it is given, null included, with no checks. A null here
		/// means the control is not placed on the report, so code that reads a cell must allow for
		/// that.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell77
		{
			// The getter takes no lock. It is still coherent because a reference assignment in
			// .NET is atomic, so a reader sees either the old control or the new one, never a mix.
			get
			{
				return _XrTableCell77;
			}
			// Synchronized on an instance setter locks on the report object itself for the whole
			// call. Any other code that locks on this report will wait on the same monitor.
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell77 = value;
			}
		}
		/// <summary>
		/// Being virtual, a derived report can override this accessor to supply another control.
		/// Callers should go through the property, not the field, or an override is bypassed.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell78
		{
			get
			{
				return _XrTableCell78;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell78 = value;
			}
		}
		// Included or excluded according to call to InitializeComponent
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow14
		{
			get
			{
				return _XrTableRow14;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableRow14 = value;
			}
		}
		/// <summary>
		/// Cell numbers in a row are not consecutive (79, then 82 to 84). The cells in between are
		/// not exposed here, so code must not step through the numbers expecting each one to exist.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell79
		{
			get
			{
				return _XrTableCell79;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell79 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell82
		{
			get
			{
				return _XrTableCell82;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell82 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell83
		{
			get
			{
				return _XrTableCell83;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell83 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell84
		{
			get
			{
				return _XrTableCell84;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell84 = value;
			}
		}
		// Included or excluded according to call to InitializeComponent
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow15
		{
			get
			{
				return _XrTableRow15;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableRow15 = value;
			}
		}
		/// <summary>
		/// Same layout as the rows before it: one leading cell, then three adjacent ones.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell85
		{
			get
			{
				return _XrTableCell85;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell85 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell88
		{
			get
			{
				return _XrTableCell88;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell88 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell89
		{
			get
			{
				return _XrTableCell89;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell89 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell90
		{
			get
			{
				return _XrTableCell90;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell90 = value;
			}
		}
		// Included or excluded according to call to InitializeComponent
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow16
		{
			get
			{
				return _XrTableRow16;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableRow16 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell91
		{
			get
			{
				return _XrTableCell91;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell91 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell94
		{
			get
			{
				return _XrTableCell94;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell94 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell95
		{
			get
			{
				return _XrTableCell95;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell95 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell96
		{
			get
			{
				return _XrTableCell96;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell96 = value;
			}
		}
		// Included or excluded according to call to InitializeComponent
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow17
		{
			get
			{
				return _XrTableRow17;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableRow17 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell97
		{
			get
			{
				return _XrTableCell97;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell97 = value;
			}
		}
		/// <summary>
		/// From here the cell numbers pass 99. Code that builds names by joining a prefix and a
		/// number must not pad them to two digits.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell100
		{
			get
			{
				return _XrTableCell100;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell100 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell101
		{
			get
			{
				return _XrTableCell101;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell101 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell102
		{
			get
			{
				return _XrTableCell102;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell102 = value;
			}
		}
		// Included or excluded according to call to InitializeComponent
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow18
		{
			get
			{
				return _XrTableRow18;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableRow18 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell103
		{
			get
			{
				return _XrTableCell103;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell103 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell106
		{
			get
			{
				return _XrTableCell106;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell106 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell107
		{
			get
			{
				return _XrTableCell107;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell107 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell108
		{
			get
			{
				return _XrTableCell108;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell108 = value;
			}
		}
		// Included or excluded according to call to InitializeComponent
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow19
		{
			get
			{
				return _XrTableRow19;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableRow19 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell109
		{
			get
			{
				return _XrTableCell109;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell109 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell112
		{
			get
			{
				return _XrTableCell112;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell112 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell113
		{
			get
			{
				return _XrTableCell113;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell113 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell114
		{
			get
			{
				return _XrTableCell114;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell114 = value;
			}
		}
		// Included or excluded according to call to InitializeComponent
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow20
		{
			get
			{
				return _XrTableRow20;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableRow20 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell115
		{
			get
			{
				return _XrTableCell115;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell115 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell118
		{
			get
			{
				return _XrTableCell118;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell118 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell119
		{
			get
			{
				return _XrTableCell119;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell119 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell120
		{
			get
			{
				return _XrTableCell120;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrTableCell120 = value;
			}
		}
		// Included or excluded according to call to InitializeComponent
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Type
		{
			get
			{
				return _XrLblExchanger_Type;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLblExchanger_Type = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel7
		{
			get
			{
				return _XrLabel7;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLabel7 = value;
			}
		}
		/// <summary>
		/// The footer band holds whatever is printed at the foot of each page. Replacing it through
		/// this setter after layout leaves the old band attached wherever it was already added.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.PageFooterBand PageFooter
		{
			get
			{
				return _PageFooter;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_PageFooter = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel14
		{
			get
			{
				return _XrLabel14;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLabel14 = value;
			}
		}
		/// <summary>
		/// The total price label shows only text. Any sum behind it is worked out elsewhere and
		/// written to its Text.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLblTotalPrice
		{
			get
			{
				return _XrLblTotalPrice;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLblTotalPrice = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel13
		{
			get
			{
				return _XrLabel13;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLabel13 = value;
			}
		}
		/// <summary>
		/// The total weight label is likewise display only. Its value must be formatted before it
		/// is assigned.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLblTotalWeight
		{
			get
			{
				return _XrLblTotalWeight;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLblTotalWeight = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel11
		{
			get
			{
				return _XrLabel11;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLabel11 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel8
		{
			get
			{
				return _XrLabel8;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLabel8 = value;
			}
		}
		/// <summary>
		/// The pressure shown in this label must match the value used in the calculation that fills
		/// the capacity and efficiency labels, or the sheet contradicts itself.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLblBarometricPressure
		{
			get
			{
				return _XrLblBarometricPressure;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLblBarometricPressure = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel12
		{
			get
			{
				return _XrLabel12;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLabel12 = value;
			}
		}
		/// <summary>
		/// Quantity and sizes share one label here, while quantity also has its own label below.
		/// Both must be updated together to stay consistent.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_QuantityAndSizes
		{
			get
			{
				return _XrLblExchanger_QuantityAndSizes;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLblExchanger_QuantityAndSizes = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Quantity
		{
			get
			{
				return _XrLblExchanger_Quantity;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLblExchanger_Quantity = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel10
		{
			get
			{
				return _XrLabel10;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLabel10 = value;
			}
		}
		/// <summary>
		/// A picture box with no image prints as empty space at its fixed size. It does not
		/// collapse the layout around it.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox4
		{
			get
			{
				return _XrPictureBox4;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrPictureBox4 = value;
			}
		}
		/// <summary>
		/// Capacity and efficiency are labelled under the same Norm308 prefix. They are meant to be
		/// filled as a pair from the same result.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLblNorm308_Capacity
		{
			get
			{
				return _XrLblNorm308_Capacity;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLblNorm308_Capacity = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel24
		{
			get
			{
				return _XrLabel24;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLabel24 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLblNorm308_Efficiency
		{
			get
			{
				return _XrLblNorm308_Efficiency;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLblNorm308_Efficiency = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel28
		{
			get
			{
				return _XrLabel28;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLabel28 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel26
		{
			get
			{
				return _XrLabel26;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLabel26 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel31
		{
			get
			{
				return _XrLabel31;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLabel31 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel30
		{
			get
			{
				return _XrLabel30;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLabel30 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel29
		{
			get
			{
				return _XrLabel29;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLabel29 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel27
		{
			get
			{
				return _XrLabel27;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLabel27 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel25
		{
			get
			{
				return _XrLabel25;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLabel25 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRPictureBox XrPictureBox2
		{
			get
			{
				return _XrPictureBox2;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrPictureBox2 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel33
		{
			get
			{
				return _XrLabel33;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLabel33 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel32
		{
			get
			{
				return _XrLabel32;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLabel32 = value;
			}
		}
		/// <summary>
		/// The opening height is shown on its own, separate from the width and total-width labels
		/// further down.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_OpeningHeight
		{
			get
			{
				return _XrLblExchanger_OpeningHeight;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLblExchanger_OpeningHeight = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel34
		{
			get
			{
				return _XrLabel34;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLabel34 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel22
		{
			get
			{
				return _XrLabel22;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLabel22 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel20
		{
			get
			{
				return _XrLabel20;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLabel20 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel18
		{
			get
			{
				return _XrLabel18;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLabel18 = value;
			}
		}
		/// <summary>
		/// The name is used exactly as spelled. Renaming it breaks every reference to this member.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Total_With
		{
			get
			{
				return _XrLblExchanger_Total_With;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLblExchanger_Total_With = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel36
		{
			get
			{
				return _XrLabel36;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLabel36 = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel9
		{
			get
			{
				return _XrLabel9;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLabel9 = value;
			}
		}
		/// <summary>
		/// Width is the last dimension label in this part. Together with the opening height and
		/// total width it makes up the size block on the sheet.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Width
		{
			get
			{
				return _XrLblExchanger_Width;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLblExchanger_Width = value;
			}
		}
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel21
		{
			get
			{
				return _XrLabel21;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			set
			{
				_XrLabel21 = value;
			}
		}
	}
}
