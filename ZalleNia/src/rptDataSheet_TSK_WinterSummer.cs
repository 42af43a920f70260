/*
 * Declares references to eleven DevExpress table rows (XrTableRow10 to XrTableRow20) and
 * sixty-four table cells (XrTableCell55 to XrTableCell118) as internal virtual auto-properties on
 * a partial XtraReport subclass. The properties hold no logic, so each getter returns whatever was
 * last stored and is null until something assigns it. Being internal, any code in the same
 * assembly can read or replace these controls. Being virtual, a subclass in that assembly can
 * override any of them. Each row is declared before its own block of cells, in rising number
 * order.
 */
namespace ZalleNia
{
    public partial class rptDataSheet_TSK_WinterSummer : DevExpress.XtraReports.UI.XtraReport
    {
        /// <summary>
        /// Each row in this list is followed by six cell properties, so row n's first cell is
        /// numbered 55 + 6 × (n − 10). For this row that gives 55, and its block runs from 55 to
        /// 60.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow10 { get; set; }
        /// <summary>
        /// Setting a cell property only stores the new reference in the property. An auto-property
        /// setter does nothing else, so it does not move or attach the cell object anywhere.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell55 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell56 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell57 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell58 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell59 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell60 { get; set; }
        /// <summary>
        /// The block rule gives 55 + 6 × 1 = 61, so this row's cells are 61 to 66.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow11 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell61 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell62 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell63 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell64 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell65 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell66 { get; set; }
        /// <summary>
        /// The block rule gives 55 + 6 × 2 = 67, so cells 67 to 72 follow this row.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow12 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell67 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell68 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell69 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell70 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell71 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell72 { get; set; }
        /// <summary>
        /// The block rule gives 55 + 6 × 3 = 73, so cells 73 to 78 follow.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow13 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell73 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell74 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell75 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell76 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell77 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell78 { get; set; }
        /// <summary>
        /// The block rule gives 55 + 6 × 4 = 79, so cells 79 to 84 follow. Rows 10 to 19 all keep
        /// the six-cell pattern.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow14 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell79 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell80 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell81 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell82 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell83 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell84 { get; set; }
        /// <summary>
        /// The block rule gives 55 + 6 × 5 = 85, so cells 85 to 90 follow.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow15 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell85 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell86 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell87 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell88 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell89 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell90 { get; set; }
        /// <summary>
        /// The block rule gives 55 + 6 × 6 = 91, so cells 91 to 96 follow.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow16 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell91 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell92 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell93 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell94 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell95 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell96 { get; set; }
        /// <summary>
        /// The block rule gives 55 + 6 × 7 = 97, so cells 97 to 102 follow this row.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow17 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell97 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell98 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell99 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell100 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell101 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell102 { get; set; }
        /// <summary>
        /// The block rule gives 55 + 6 × 8 = 103, so cells 103 to 108 follow.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow18 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell103 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell104 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell105 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell106 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell107 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell108 { get; set; }
        /// <summary>
        /// This is the last full six-cell block. The rule gives 55 + 6 × 9 = 109, ending at 114.
        /// Together, rows 10 to 19 account for 60 of the 64 cells.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow19 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell109 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell110 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell111 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell112 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell113 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell114 { get; set; }
        /// <summary>
        /// The block rule still gives this row's first cell as 55 + 6 × 10 = 115. Only four cells
        /// follow it, though, so anything that assumes six cells per row would look for 119 and
        /// 120, and no such properties are declared.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow20 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell115 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell116 { get; set; }
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell117 { get; set; }
        /// <summary>
        /// XrTableCell118 is the highest-numbered cell declared and closes the four-cell block that
        /// follows XrTableRow20.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell118 { get; set; }
    }
}
