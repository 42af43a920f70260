/*
 * Exposes a run of the report's table rows and cells as internal, overridable properties, so other
 * code in the same assembly can read or replace each control by name. Each property reads and
 * writes one underscore-prefixed field of the same name, and neither accessor does anything else.
 * The members come in groups: one XRTableRow, then six XRTableCell members, from XrTableRow10 with
 * cells 55 to 60 up to XrTableRow19 with cells 109 to 114. The last group, XrTableRow20, has only
 * four cells, 115 to 118. Setters lock the report instance and getters take no lock, so callers
 * need no particular call order.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using DevExpress.XtraReports.Parameters;
using DevExpress.XtraReports.UI;
using DevExpress.XtraPrinting.BarCode;
using System.Media;
using System.Data.SqlClient;
using System.Data.OleDb;
using System.Runtime.CompilerServices;
using ZalleNia;
using System.Security.Cryptography;
using System.Windows.Forms;
using DevExpress.XtraBars;
using DevExpress.XtraGrid.Views.Grid;
using DevExpress.XtraGrid.Views.BandedGrid;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;

namespace ZalleNia
{
	public partial class rptDataSheet_TSK_WinterSummer_BP : DevExpress.XtraReports.UI.XtraReport
	{
		/// <summary>
		/// Opens the first group. The first cell after any row is 55 + 6 × (row number − 10), so
		/// for XrTableRow10 the cells declared next run from 55 to 60.
		/// </summary>
		internal virtual XRTableRow XrTableRow10
		{
			// The getter reads the field without taking the lock that the setter uses. Reference
			// reads and writes are atomic in .NET, so a read that overlaps a set sees either the
			// old or the new control, never a mix.
			get
			{
				return _XrTableRow10;
			}
			// MethodImplOptions.Synchronized on an instance setter makes the runtime hold the
			// monitor of this report object for the whole call. Two threads assigning any of these
			// properties at the same time therefore run one after the other.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				// The setter stores whatever it is given, null included. It does no check, raises
				// no notification and does not detach the previous control, so the caller handles
				// anything still tied to the old row.
				_XrTableRow10 = value;
			}
		}
		/// <summary>
		/// First cell after XrTableRow10. The property is virtual, so a derived report can override
		/// the accessor pair, and code that reads XrTableCell55 through a base reference then runs
		/// the override instead of reading the field.
		/// </summary>
		internal virtual XRTableCell XrTableCell55
		{
			get
			{
				return _XrTableCell55;
			}
			// The lock is the report instance itself. Any other code that locks the same report
			// object, or runs another Synchronized instance member of it, blocks this setter until
			// it lets go.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell55 = value;
			}
		}
		internal virtual XRTableCell XrTableCell56
		{
			get
			{
				return _XrTableCell56;
			}
			// The lock lasts only for the single store. Reading the cell and then using it, or
			// reading and then setting, is not atomic as a pair, because another thread can assign
			// a different cell in between.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell56 = value;
			}
		}
		internal virtual XRTableCell XrTableCell57
		{
			get
			{
				return _XrTableCell57;
			}
			// The property type is the concrete XRTableCell, so the setter accepts only an
			// XRTableCell or a class derived from it.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell57 = value;
			}
		}
		internal virtual XRTableCell XrTableCell58
		{
			get
			{
				return _XrTableCell58;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell58 = value;
			}
		}
		internal virtual XRTableCell XrTableCell59
		{
			get
			{
				return _XrTableCell59;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell59 = value;
			}
		}
		/// <summary>
		/// Last cell of the first group. 55 + 6 − 1 = 60, which confirms the six-cell width used to
		/// number later groups.
		/// </summary>
		internal virtual XRTableCell XrTableCell60
		{
			get
			{
				return _XrTableCell60;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell60 = value;
			}
		}
		/// <summary>
		/// Second group: 55 + 6 × (11 − 10) = 61, so XrTableCell61 to XrTableCell66 come next.
		/// </summary>
		internal virtual XRTableRow XrTableRow11
		{
			get
			{
				return _XrTableRow11;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableRow11 = value;
			}
		}
		/// <summary>
		/// Internal access limits direct reads and writes to code compiled into the same assembly.
		/// Outside callers cannot swap this cell through the property.
		/// </summary>
		internal virtual XRTableCell XrTableCell61
		{
			get
			{
				return _XrTableCell61;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell61 = value;
			}
		}
		internal virtual XRTableCell XrTableCell62
		{
			get
			{
				return _XrTableCell62;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell62 = value;
			}
		}
		internal virtual XRTableCell XrTableCell63
		{
			get
			{
				return _XrTableCell63;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell63 = value;
			}
		}
		internal virtual XRTableCell XrTableCell64
		{
			get
			{
				return _XrTableCell64;
			}
			// The getter is unsynchronized, so it never waits on a setter running on another
			// thread. A reader may therefore get the value from just before a concurrent
			// assignment.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell64 = value;
			}
		}
		internal virtual XRTableCell XrTableCell65
		{
			get
			{
				return _XrTableCell65;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell65 = value;
			}
		}
		internal virtual XRTableCell XrTableCell66
		{
			get
			{
				return _XrTableCell66;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell66 = value;
			}
		}
		/// <summary>
		/// Third group: 55 + 6 × 2 = 67, so cells 67 to 72 follow.
		/// </summary>
		internal virtual XRTableRow XrTableRow12
		{
			get
			{
				return _XrTableRow12;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableRow12 = value;
			}
		}
		internal virtual XRTableCell XrTableCell67
		{
			get
			{
				return _XrTableCell67;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell67 = value;
			}
		}
		internal virtual XRTableCell XrTableCell68
		{
			get
			{
				return _XrTableCell68;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell68 = value;
			}
		}
		internal virtual XRTableCell XrTableCell69
		{
			get
			{
				return _XrTableCell69;
			}
			// The setter behaves like the other setters here: it takes the monitor on the report,
			// stores the reference and releases the monitor.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell69 = value;
			}
		}
		internal virtual XRTableCell XrTableCell70
		{
			get
			{
				return _XrTableCell70;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell70 = value;
			}
		}
		internal virtual XRTableCell XrTableCell71
		{
			get
			{
				return _XrTableCell71;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell71 = value;
			}
		}
		internal virtual XRTableCell XrTableCell72
		{
			get
			{
				return _XrTableCell72;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell72 = value;
			}
		}
		/// <summary>
		/// Fourth group: 55 + 6 × 3 = 73, giving XrTableCell73 to XrTableCell78.
		/// </summary>
		internal virtual XRTableRow XrTableRow13
		{
			get
			{
				return _XrTableRow13;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableRow13 = value;
			}
		}
		internal virtual XRTableCell XrTableCell73
		{
			get
			{
				return _XrTableCell73;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell73 = value;
			}
		}
		internal virtual XRTableCell XrTableCell74
		{
			get
			{
				return _XrTableCell74;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell74 = value;
			}
		}
		internal virtual XRTableCell XrTableCell75
		{
			get
			{
				return _XrTableCell75;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell75 = value;
			}
		}
		internal virtual XRTableCell XrTableCell76
		{
			get
			{
				return _XrTableCell76;
			}
			// The setter returns nothing and cannot fail on input, so a bad or null cell only
			// shows up later, when the field is used.
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell76 = value;
			}
		}
		internal virtual XRTableCell XrTableCell77
		{
			get
			{
				return _XrTableCell77;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell77 = value;
			}
		}
		internal virtual XRTableCell XrTableCell78
		{
			get
			{
				return _XrTableCell78;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell78 = value;
			}
		}
		/// <summary>
		/// Fifth group: 55 + 6 × 4 = 79, giving cells 79 to 84.
		/// </summary>
		internal virtual XRTableRow XrTableRow14
		{
			get
			{
				return _XrTableRow14;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableRow14 = value;
			}
		}
		internal virtual XRTableCell XrTableCell79
		{
			get
			{
				return _XrTableCell79;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell79 = value;
			}
		}
		internal virtual XRTableCell XrTableCell80
		{
			get
			{
				return _XrTableCell80;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell80 = value;
			}
		}
		internal virtual XRTableCell XrTableCell81
		{
			get
			{
				return _XrTableCell81;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell81 = value;
			}
		}
		/// <summary>
		/// An override in a derived class keeps the virtual dispatch but not the Synchronized
		/// attribute. The override must apply its own locking if it needs the same ordering.
		/// </summary>
		internal virtual XRTableCell XrTableCell82
		{
			get
			{
				return _XrTableCell82;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell82 = value;
			}
		}
		internal virtual XRTableCell XrTableCell83
		{
			get
			{
				return _XrTableCell83;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell83 = value;
			}
		}
		internal virtual XRTableCell XrTableCell84
		{
			get
			{
				return _XrTableCell84;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell84 = value;
			}
		}
		/// <summary>
		/// Sixth group: 55 + 6 × 5 = 85, so cells 85 to 90 follow.
		/// </summary>
		internal virtual XRTableRow XrTableRow15
		{
			get
			{
				return _XrTableRow15;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableRow15 = value;
			}
		}
		internal virtual XRTableCell XrTableCell85
		{
			get
			{
				return _XrTableCell85;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell85 = value;
			}
		}
		internal virtual XRTableCell XrTableCell86
		{
			get
			{
				return _XrTableCell86;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell86 = value;
			}
		}
		internal virtual XRTableCell XrTableCell87
		{
			get
			{
				return _XrTableCell87;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell87 = value;
			}
		}
		internal virtual XRTableCell XrTableCell88
		{
			get
			{
				// A plain field read with no side effects, so calling it repeatedly is cheap and
				// returns the same reference until a setter runs.
				return _XrTableCell88;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell88 = value;
			}
		}
		internal virtual XRTableCell XrTableCell89
		{
			get
			{
				return _XrTableCell89;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell89 = value;
			}
		}
		internal virtual XRTableCell XrTableCell90
		{
			get
			{
				return _XrTableCell90;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell90 = value;
			}
		}
		/// <summary>
		/// Seventh group: 55 + 6 × 6 = 91, giving cells 91 to 96.
		/// </summary>
		internal virtual XRTableRow XrTableRow16
		{
			get
			{
				return _XrTableRow16;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableRow16 = value;
			}
		}
		internal virtual XRTableCell XrTableCell91
		{
			get
			{
				return _XrTableCell91;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell91 = value;
			}
		}
		internal virtual XRTableCell XrTableCell92
		{
			get
			{
				return _XrTableCell92;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell92 = value;
			}
		}
		internal virtual XRTableCell XrTableCell93
		{
			get
			{
				return _XrTableCell93;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell93 = value;
			}
		}
		internal virtual XRTableCell XrTableCell94
		{
			get
			{
				return _XrTableCell94;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell94 = value;
			}
		}
		internal virtual XRTableCell XrTableCell95
		{
			get
			{
				return _XrTableCell95;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell95 = value;
			}
		}
		internal virtual XRTableCell XrTableCell96
		{
			get
			{
				return _XrTableCell96;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell96 = value;
			}
		}
		/// <summary>
		/// Eighth group: 55 + 6 × 7 = 97, giving cells 97 to 102.
		/// </summary>
		internal virtual XRTableRow XrTableRow17
		{
			get
			{
				return _XrTableRow17;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableRow17 = value;
			}
		}
		internal virtual XRTableCell XrTableCell97
		{
			get
			{
				return _XrTableCell97;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell97 = value;
			}
		}
		internal virtual XRTableCell XrTableCell98
		{
			get
			{
				return _XrTableCell98;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell98 = value;
			}
		}
		internal virtual XRTableCell XrTableCell99
		{
			get
			{
				return _XrTableCell99;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell99 = value;
			}
		}
		internal virtual XRTableCell XrTableCell100
		{
			get
			{
				return _XrTableCell100;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell100 = value;
			}
		}
		internal virtual XRTableCell XrTableCell101
		{
			get
			{
				return _XrTableCell101;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell101 = value;
			}
		}
		internal virtual XRTableCell XrTableCell102
		{
			get
			{
				return _XrTableCell102;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell102 = value;
			}
		}
		/// <summary>
		/// Ninth group: 55 + 6 × 8 = 103, giving XrTableCell103 to XrTableCell108.
		/// </summary>
		internal virtual XRTableRow XrTableRow18
		{
			get
			{
				return _XrTableRow18;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableRow18 = value;
			}
		}
		internal virtual XRTableCell XrTableCell103
		{
			get
			{
				return _XrTableCell103;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell103 = value;
			}
		}
		internal virtual XRTableCell XrTableCell104
		{
			get
			{
				return _XrTableCell104;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell104 = value;
			}
		}
		internal virtual XRTableCell XrTableCell105
		{
			get
			{
				return _XrTableCell105;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell105 = value;
			}
		}
		internal virtual XRTableCell XrTableCell106
		{
			get
			{
				return _XrTableCell106;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell106 = value;
			}
		}
		internal virtual XRTableCell XrTableCell107
		{
			get
			{
				return _XrTableCell107;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				// Assigning the same cell twice just stores the same reference again. Nothing
				// counts or rejects duplicates.
				_XrTableCell107 = value;
			}
		}
		internal virtual XRTableCell XrTableCell108
		{
			get
			{
				return _XrTableCell108;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell108 = value;
			}
		}
		/// <summary>
		/// Tenth group: 55 + 6 × 9 = 109, giving cells 109 to 114.
		/// </summary>
		internal virtual XRTableRow XrTableRow19
		{
			get
			{
				return _XrTableRow19;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableRow19 = value;
			}
		}
		internal virtual XRTableCell XrTableCell109
		{
			get
			{
				return _XrTableCell109;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell109 = value;
			}
		}
		internal virtual XRTableCell XrTableCell110
		{
			get
			{
				return _XrTableCell110;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell110 = value;
			}
		}
		internal virtual XRTableCell XrTableCell111
		{
			get
			{
				return _XrTableCell111;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell111 = value;
			}
		}
		internal virtual XRTableCell XrTableCell112
		{
			get
			{
				return _XrTableCell112;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell112 = value;
			}
		}
		internal virtual XRTableCell XrTableCell113
		{
			get
			{
				return _XrTableCell113;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell113 = value;
			}
		}
		internal virtual XRTableCell XrTableCell114
		{
			get
			{
				return _XrTableCell114;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell114 = value;
			}
		}
		/// <summary>
		/// Final group: 55 + 6 × 10 = 115, but only four cells, 115 to 118, are declared after it.
		/// Counting all groups, ten groups of six plus four gives the 64 cells, 55 through 118.
		/// </summary>
		internal virtual XRTableRow XrTableRow20
		{
			get
			{
				return _XrTableRow20;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableRow20 = value;
			}
		}
		/// <summary>
		/// First of the last four cells. This group breaks the six-per-row pattern, so the group
		/// formula gives the right start but not the right end here.
		/// </summary>
		internal virtual XRTableCell XrTableCell115
		{
			get
			{
				return _XrTableCell115;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell115 = value;
			}
		}
		internal virtual XRTableCell XrTableCell116
		{
			get
			{
				return _XrTableCell116;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell116 = value;
			}
		}
		internal virtual XRTableCell XrTableCell117
		{
			get
			{
				return _XrTableCell117;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				_XrTableCell117 = value;
			}
		}
		internal virtual XRTableCell XrTableCell118
		{
			get
			{
				return _XrTableCell118;
			}
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)] set
			{
				// Last declared member. Its setter takes the same instance lock, so writes to it
				// are ordered with writes to every other row and cell property above.
				_XrTableCell118 = value;
			}
		}
	}
}
