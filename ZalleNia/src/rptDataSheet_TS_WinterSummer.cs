/*
 * Declares part of an XtraReport subclass in which every member shown is a table row or table cell
 * reference, each exposed as an internal virtual auto-property. Every setter carries
 * MethodImplOptions.Synchronized, so assigning any of these properties locks the report instance
 * for the duration of the store, while every getter reads its backing field without taking that
 * lock. No methods run here; each property holds null until something assigns it, so reading one
 * first yields null. The rows run from XrTableRow10 to XrTableRow20, and after each row come cell
 * properties whose numbers continue in sequence from the group before.
 */
using DevExpress.XtraPrinting;
using DevExpress.XtraPrinting.Drawing;
using DevExpress.XtraPrinting.Native;
using System.Drawing.Design;
using DevExpress.Data;
using DevExpress.XtraPrinting.BarCode;
using DevExpress.XtraReports.Parameters;
using DevExpress.XtraReports.UI;
using System.Xml.XPath;
using System.Xml.Xsl;

namespace ZalleNia
{
	public partial class rptDataSheet_TS_WinterSummer : DevExpress.XtraReports.UI.XtraReport
	{

		/// <summary>
		/// XrTableRow10 opens the first group, and the cells declared after it are XrTableCell55
		/// through XrTableCell60. For an instance member the Synchronized setter locks the report
		/// object itself. That single monitor is shared by the setters of every property in this
		/// list, so two threads assigning different properties still run one after the other.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow10 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		/// <summary>
		/// Because the property is virtual, a derived report can override its accessors.
		/// MethodImplOptions flags belong to each method body, so an overriding setter does not
		/// take the lock unless it is marked the same way.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell55 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		/// <summary>
		/// Only the setter is marked, so a read of XrTableCell56 never waits on the monitor. Code
		/// that reads the property and then assigns it in two steps is not made atomic by the
		/// attribute, because the lock is released between the two calls.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell56 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		/// <summary>
		/// The internal modifier lets any code in the same assembly read or replace XrTableCell57,
		/// not only the report class itself.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell57 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		/// <summary>
		/// Until assigned, the backing field holds null, so code that dereferences XrTableCell58
		/// before any assignment throws a NullReferenceException.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell58 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell59 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell60 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		/// <summary>
		/// For XrTableRow10 through XrTableRow19, the first cell declared after row n is
		/// XrTableCell(55 + 6 × (n − 10)). For XrTableRow11 that gives 55 + 6 = 61, and its six
		/// cells run from 61 to 66.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow11 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell61 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell62 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell63 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell64 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell65 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell66 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		/// <summary>
		/// Monitor locks are reentrant, so a thread already holding the report's lock can assign
		/// XrTableRow12 without blocking. Another thread assigning any property here waits until
		/// that lock is released.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow12 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell67 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell68 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell69 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell70 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell71 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell72 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		/// <summary>
		/// Since the synchronized setters lock the report instance, any other code that locks on
		/// the same report object contends with assignments to XrTableRow13 and every property
		/// beside it.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow13 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell73 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell74 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell75 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell76 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell77 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell78 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		/// <summary>
		/// XRTableRow and XRTableCell are reference types, so the setter stores a reference to an
		/// existing control. Assigning XrTableRow14 makes it share that control with whatever else
		/// holds it.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow14 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell79 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell80 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell81 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell82 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell83 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell84 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		/// <summary>
		/// No declaration ties a cell to a row: the grouping follows only from declaration order
		/// and numbering. Moving these lines around changes nothing in what the accessors do.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow15 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell85 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell86 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell87 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell88 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell89 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell90 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		/// <summary>
		/// An override of this internal virtual property can only be written in a type that can see
		/// the member. For an internal member, that means the same assembly or one granted friend
		/// access.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow16 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell91 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell92 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell93 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell94 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell95 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell96 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		/// <summary>
		/// XrTableRow17 is the eighth row declared, and 55 + 6 × 7 = 97 is the number of the first
		/// cell declared after it. Its group therefore runs from XrTableCell97 to XrTableCell102.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow17 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell97 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell98 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell99 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell100 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell101 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell102 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		/// <summary>
		/// The setter holds the lock only for the single field store. Contention between a thread
		/// assigning XrTableRow18 and one assigning any other property here lasts no longer than
		/// one write.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow18 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell103 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell104 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell105 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell106 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell107 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell108 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		/// <summary>
		/// XrTableRow19 is the tenth row, and 55 + 6 × 9 = 109 gives the first cell declared after
		/// it. Its group runs from XrTableCell109 to XrTableCell114.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow19 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell109 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell110 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell111 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell112 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell113 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell114 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		/// <summary>
		/// XrTableRow20 is the last row property. The cells declared after it continue the
		/// numbering at XrTableCell115, one past the 114 that ends the previous group.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow20 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell115 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell116 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell117 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }
		/// <summary>
		/// XrTableCell118 is the last property declared. Any further member added with the same
		/// attribute would join the same instance lock that every setter above takes.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell118 { get; [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set; }


	}

}
