/*
 * Declares, as one part of a partial report class derived from the DevExpress XtraReport, typed
 * slots for the report's bands and for the controls placed on them: a detail band, top and bottom
 * margin bands, a report header, six labels and two tables with their rows and cells. No logic
 * lives here. Each member is an internal virtual auto-property, so it holds null until some other
 * code assigns it, and a derived class can override it. Other parts of the class, and any code in
 * the same assembly, reach the controls through these properties.
 */
namespace ZalleNia
{
	public partial class rptDataSheet_TSK_Summer_BP : DevExpress.XtraReports.UI.XtraReport
	{
		/// <summary>
		/// In an XtraReport the detail band is printed once for each record of the bound data
		/// source, so a control that shows per-record values belongs on this band rather than on
		/// the header.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.DetailBand Detail { get; set; }
		
		/// <summary>
		/// The top and bottom margin bands are printed on every page, in the page margins, so
		/// content placed on them repeats per page rather than per record.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.TopMarginBand TopMargin { get; set; }
internal virtual DevExpress.XtraReports.UI.BottomMarginBand BottomMargin { get; set; }
/// <summary>
/// The report header band prints once, at the start of the whole report, before the first detail
/// record.
/// </summary>
internal virtual DevExpress.XtraReports.UI.ReportHeaderBand ReportHeader { get; set; }
/// <summary>
/// The labels are declared out of numeric order. The order in which properties are declared has no
/// effect on where the controls appear, since position comes from each control's own settings.
/// </summary>
internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel1 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel6 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel5 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel4 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel3 { get; set; }
		internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel2 { get; set; }
		
		/// <summary>
		/// Seven row properties follow this table, each followed by four cell properties. The
		/// numbers in the cell names skip, as with 1, 4, 5 and 6 in the first row, so a cell's
		/// number cannot be read as its column index.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRTable XrTable1 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow1 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell1 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell4 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell5 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell6 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow2 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell7 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell10 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell11 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell12 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow3 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell13 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell16 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell17 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell18 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow4 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell19 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell22 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell23 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell24 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow5 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell25 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell28 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell29 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell30 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow6 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell31 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell34 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell35 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell36 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow7 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell37 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell40 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell41 { get; set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell42 { get; set; }
		/// <summary>
		/// Six row properties follow this second table, each again followed by its cell properties.
		/// The naming continues from the first table's numbering instead of restarting, so row 8
		/// and cell 43 are the first names here.
		/// </summary>
		internal virtual DevExpress.XtraReports.UI.XRTable XrTable2 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow8 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell43 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell46 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell47 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell48 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow9 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell49 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell52 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell53 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell54 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow10 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell55 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell58 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell59 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell60 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow11 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell61 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell64 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell65 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell66 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow12 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell67 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell70 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell71 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell72 { get; set; }
/// <summary>
/// Because these are virtual, an override in a derived class replaces the getter and setter. Code
/// in this class that reads a property then sees whatever control the override returns, not the
/// auto-property's stored value.
/// </summary>
internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow13 { get; set; }
internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell73 { get; set; }
		internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell76 { get; set; }
	}
}
