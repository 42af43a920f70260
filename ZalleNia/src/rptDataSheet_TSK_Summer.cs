/*
 * Exposes the layout objects of a DevExpress XtraReport as internal virtual properties over
 * private fields: four bands, six labels, two tables, thirteen table rows and fifty table cells.
 * Each getter returns its field unchanged. Each setter only assigns its field, while holding a
 * lock on the report instance taken through MethodImplOptions.Synchronized. The properties carry
 * no report logic of their own. Any code that builds or fills the report reaches these objects
 * through them, and gets the same shared instances the report holds.
 */
namespace ZalleNia
{
    using System.Runtime.CompilerServices;
    using DevExpress.XtraReports.UI;
    using Microsoft.VisualBasic.CompilerServices;

    [DesignerGenerated()]
    public partial class rptDataSheet_TSK_Summer : DevExpress.XtraReports.UI.XtraReport
    {
        /// <summary>
        /// The detail band, which DevExpress prints once for each record of the report's data
        /// source. The getter returns the stored reference, not a copy, so any change made through
        /// the returned band shows up in the report itself.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.DetailBand Detail
        {
            get
            {
                return this._Detail;
            }
            // Synchronized on an instance member locks this report object for the whole setter
            // body. Two threads setting properties on the same report therefore run one after the
            // other, while the getter above takes no lock at all.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The value is stored with no null check. After a null is assigned, the getter
                // returns null, and any caller that dereferences Detail throws
                // NullReferenceException.
                this._Detail = value;
            }
        }

        /// <summary>
        /// The band that fills the top margin area of every printed page.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.TopMarginBand TopMargin
        {
            get
            {
                return this._TopMargin;
            }
            // The lock is on the report instance itself. Any other code that holds a lock on the
            // same report object blocks this setter until that lock is released.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Only the field changes here. The old band is not removed from, and the new one
                // is not added to, the report's Bands collection.
                this._TopMargin = value;
            }
        }

        /// <summary>
        /// The band printed in the bottom margin of every page. Being virtual, it can be overridden
        /// by a derived report type to return a different band.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.BottomMarginBand BottomMargin
        {
            get
            {
                return this._BottomMargin;
            }
            // An override in a derived class is a separate method. It needs its own MethodImpl
            // attribute to keep this setter's locking.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._BottomMargin = value;
            }
        }

        /// <summary>
        /// The band that DevExpress prints once at the start of the report, before the first detail
        /// record.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.ReportHeaderBand ReportHeader
        {
            get
            {
                return this._ReportHeader;
            }
            // Setting this property swaps only the reference returned by the getter. It does not
            // move the label or table controls inside the old band's Controls collection to the
            // new band.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._ReportHeader = value;
            }
        }

        /// <summary>
        /// The first of six XRLabel properties, XrLabel1 to XrLabel6. All six are stored and
        /// returned the same way as the bands above.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel1
        {
            get
            {
                return this._XrLabel1;
            }
            // Internal limits setter callers to this assembly, so the lock only has to cover
            // in-assembly callers of the report.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // A label's text, bindings and position all live on the XRLabel object itself.
                // Replacing the reference here does not copy any of them to the new label.
                this._XrLabel1 = value;
            }
        }

        /// <summary>
        /// XrLabel6 is declared ahead of labels 5 to 2. Property order in the class has no effect
        /// on how the report lays its controls out.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel6
        {
            get
            {
                return this._XrLabel6;
            }
            // Same instance lock as the other setters. A long-running lock on the report elsewhere
            // stalls this assignment.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel6 = value;
            }
        }

        /// <summary>
        /// Returns the label by reference, so setting its properties through this getter changes
        /// the label the report prints.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel5
        {
            get
            {
                return this._XrLabel5;
            }
            // Passing null is accepted, and later reads of XrLabel5 then return null.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel5 = value;
            }
        }

        /// <summary>
        /// Another plain reference to an XRLabel, with no conversion or formatting on the way in or
        /// out.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel4
        {
            get
            {
                return this._XrLabel4;
            }
            // The setter holds the lock only for a single field write. It does not make a
            // multi-step change across several labels atomic.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel4 = value;
            }
        }

        /// <summary>
        /// Reads are not synchronized. A getter that runs while another thread sets XrLabel3 sees
        /// either the old or the new reference, because a reference write is atomic in .NET.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel3
        {
            get
            {
                return this._XrLabel3;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel3 = value;
            }
        }

        /// <summary>
        /// The last label property. Like the others, it exposes the object so that report code can
        /// set its text before printing.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRLabel XrLabel2
        {
            get
            {
                return this._XrLabel2;
            }
            // Each setter locks the same object, this report. Setting XrLabel2 and XrTable1 from
            // different threads therefore also serializes.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrLabel2 = value;
            }
        }

        /// <summary>
        /// The first of two XRTable properties. In DevExpress an XRTable holds XRTableRow objects
        /// in its Rows collection, and each row holds XRTableCell objects in its Cells collection.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTable XrTable1
        {
            get
            {
                return this._XrTable1;
            }
            // Assigning a different table here does not carry over the rows. The XrTableRow
            // properties keep pointing at whatever row objects they were set to.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTable1 = value;
            }
        }

        /// <summary>
        /// Which table this row belongs to is set by that table's Rows collection, not by this
        /// property. The property only keeps a reference so code can reach the row directly.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow1
        {
            get
            {
                return this._XrTableRow1;
            }
            // Row setters follow the same instance lock and do no validation.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableRow1 = value;
            }
        }

        /// <summary>
        /// Cell property names skip numbers, going from XrTableCell1 to XrTableCell4. There is no
        /// property for the numbers in between, so code must use only the names declared here.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell1
        {
            get
            {
                return this._XrTableCell1;
            }
            // The setter replaces the reference only. The row's Cells collection keeps the old
            // cell object.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell1 = value;
            }
        }

        /// <summary>
        /// Text written to this cell through the getter is written to the cell object the report
        /// renders, since no copy is made.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell4
        {
            get
            {
                return this._XrTableCell4;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell4 = value;
            }
        }

        /// <summary>
        /// One of fifty XRTableCell properties. Every one returns its field as is and stores
        /// through a synchronized setter.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell5
        {
            get
            {
                return this._XrTableCell5;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell5 = value;
            }
        }

        /// <summary>
        /// Set and read the same way as XrTableCell5 above. The getter has no null guard, so
        /// reading after a null assignment yields null.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell6
        {
            get
            {
                return this._XrTableCell6;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell6 = value;
            }
        }

        /// <summary>
        /// The second of thirteen row properties, XrTableRow1 to XrTableRow13.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow2
        {
            get
            {
                return this._XrTableRow2;
            }
            // A derived report that overrides this property must apply
            // MethodImplOptions.Synchronized itself to keep its setter locked.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableRow2 = value;
            }
        }

        /// <summary>
        /// Cell names jump again here, from XrTableCell7 to XrTableCell10.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell7
        {
            get
            {
                return this._XrTableCell7;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell7 = value;
            }
        }

        /// <summary>
        /// Like every cell property, this one is internal and virtual, so code outside the assembly
        /// cannot reach the cell through it.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell10
        {
            get
            {
                return this._XrTableCell10;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell10 = value;
            }
        }

        /// <summary>
        /// Returns the stored cell. Setting its Text changes what the report shows in that cell on
        /// the next print or preview.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell11
        {
            get
            {
                return this._XrTableCell11;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell11 = value;
            }
        }

        /// <summary>
        /// Another cell reference, with the same unsynchronized getter and synchronized setter.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell12
        {
            get
            {
                return this._XrTableCell12;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell12 = value;
            }
        }

        /// <summary>
        /// The third row property. It holds a reference and no index, so a row's position in a
        /// table comes from the Rows collection.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow3
        {
            get
            {
                return this._XrTableRow3;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableRow3 = value;
            }
        }

        /// <summary>
        /// Cell names jump from XrTableCell13 to XrTableCell16.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell13
        {
            get
            {
                return this._XrTableCell13;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell13 = value;
            }
        }

        /// <summary>
        /// A null assigned here is stored unchanged and handed back by the getter.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell16
        {
            get
            {
                return this._XrTableCell16;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell16 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell17
        {
            get
            {
                return this._XrTableCell17;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell17 = value;
            }
        }

        /// <summary>
        /// The getter and setter do no work beyond reading and writing the field. Adding logic here
        /// would run on every access to the cell.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell18
        {
            get
            {
                return this._XrTableCell18;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell18 = value;
            }
        }

        /// <summary>
        /// The fourth row property, with the same pattern as the rows above.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow4
        {
            get
            {
                return this._XrTableRow4;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableRow4 = value;
            }
        }

        /// <summary>
        /// Cell names jump from XrTableCell19 to XrTableCell22.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell19
        {
            get
            {
                return this._XrTableCell19;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell19 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell22
        {
            get
            {
                return this._XrTableCell22;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell22 = value;
            }
        }

        /// <summary>
        /// The setter lock covers only this one field. Assigning several cells in turn gives no
        /// all-or-nothing update across them.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell23
        {
            get
            {
                return this._XrTableCell23;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell23 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell24
        {
            get
            {
                return this._XrTableCell24;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell24 = value;
            }
        }

        /// <summary>
        /// The fifth row property.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow5
        {
            get
            {
                return this._XrTableRow5;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableRow5 = value;
            }
        }

        /// <summary>
        /// Cell names jump from XrTableCell25 to XrTableCell28.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell25
        {
            get
            {
                return this._XrTableCell25;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell25 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell28
        {
            get
            {
                return this._XrTableCell28;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell28 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell29
        {
            get
            {
                return this._XrTableCell29;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell29 = value;
            }
        }

        /// <summary>
        /// Returned by reference, so formatting applied through it affects the report's own cell.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell30
        {
            get
            {
                return this._XrTableCell30;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell30 = value;
            }
        }

        /// <summary>
        /// The sixth row property.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow6
        {
            get
            {
                return this._XrTableRow6;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableRow6 = value;
            }
        }

        /// <summary>
        /// Cell names jump from XrTableCell31 to XrTableCell34.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell31
        {
            get
            {
                return this._XrTableCell31;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell31 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell34
        {
            get
            {
                return this._XrTableCell34;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell34 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell35
        {
            get
            {
                return this._XrTableCell35;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell35 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell36
        {
            get
            {
                return this._XrTableCell36;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell36 = value;
            }
        }

        /// <summary>
        /// The seventh row property. It is the last one declared before XrTable2.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow7
        {
            get
            {
                return this._XrTableRow7;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableRow7 = value;
            }
        }

        /// <summary>
        /// Cell names jump from XrTableCell37 to XrTableCell40.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell37
        {
            get
            {
                return this._XrTableCell37;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell37 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell40
        {
            get
            {
                return this._XrTableCell40;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell40 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell41
        {
            get
            {
                return this._XrTableCell41;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell41 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell42
        {
            get
            {
                return this._XrTableCell42;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell42 = value;
            }
        }

        /// <summary>
        /// The second XRTable property, separate from XrTable1. Each table keeps its own Rows
        /// collection, and replacing one table reference does not touch the other.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTable XrTable2
        {
            get
            {
                return this._XrTable2;
            }
            // Same instance-level lock as every other setter here, so it also waits on a thread
            // that is setting a label or band.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTable2 = value;
            }
        }

        /// <summary>
        /// The eighth row property. It is the first one declared after XrTable2.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow8
        {
            get
            {
                return this._XrTableRow8;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableRow8 = value;
            }
        }

        /// <summary>
        /// Cell names jump from XrTableCell43 to XrTableCell46.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell43
        {
            get
            {
                return this._XrTableCell43;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell43 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell46
        {
            get
            {
                return this._XrTableCell46;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell46 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell47
        {
            get
            {
                return this._XrTableCell47;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell47 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell48
        {
            get
            {
                return this._XrTableCell48;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell48 = value;
            }
        }

        /// <summary>
        /// The ninth row property.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow9
        {
            get
            {
                return this._XrTableRow9;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableRow9 = value;
            }
        }

        /// <summary>
        /// Cell names jump from XrTableCell49 to XrTableCell52.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell49
        {
            get
            {
                return this._XrTableCell49;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell49 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell52
        {
            get
            {
                return this._XrTableCell52;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell52 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell53
        {
            get
            {
                return this._XrTableCell53;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell53 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell54
        {
            get
            {
                return this._XrTableCell54;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell54 = value;
            }
        }

        /// <summary>
        /// The tenth row property.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow10
        {
            get
            {
                return this._XrTableRow10;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableRow10 = value;
            }
        }

        /// <summary>
        /// Cell names jump from XrTableCell55 to XrTableCell58.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell55
        {
            get
            {
                return this._XrTableCell55;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell55 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell58
        {
            get
            {
                return this._XrTableCell58;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell58 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell59
        {
            get
            {
                return this._XrTableCell59;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell59 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell60
        {
            get
            {
                return this._XrTableCell60;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell60 = value;
            }
        }

        /// <summary>
        /// The eleventh row property.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow11
        {
            get
            {
                return this._XrTableRow11;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableRow11 = value;
            }
        }

        /// <summary>
        /// Cell names jump from XrTableCell61 to XrTableCell64.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell61
        {
            get
            {
                return this._XrTableCell61;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell61 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell64
        {
            get
            {
                return this._XrTableCell64;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell64 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell65
        {
            get
            {
                return this._XrTableCell65;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell65 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell66
        {
            get
            {
                return this._XrTableCell66;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell66 = value;
            }
        }

        /// <summary>
        /// The twelfth row property.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow12
        {
            get
            {
                return this._XrTableRow12;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableRow12 = value;
            }
        }

        /// <summary>
        /// Cell names jump from XrTableCell67 to XrTableCell70.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell67
        {
            get
            {
                return this._XrTableCell67;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell67 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell70
        {
            get
            {
                return this._XrTableCell70;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell70 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell71
        {
            get
            {
                return this._XrTableCell71;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell71 = value;
            }
        }

        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell72
        {
            get
            {
                return this._XrTableCell72;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell72 = value;
            }
        }

        /// <summary>
        /// The thirteenth and last row property.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableRow XrTableRow13
        {
            get
            {
                return this._XrTableRow13;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableRow13 = value;
            }
        }

        /// <summary>
        /// Cell names jump from XrTableCell73 to XrTableCell76. Only these two cell properties
        /// follow the thirteenth row property.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell73
        {
            get
            {
                return this._XrTableCell73;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell73 = value;
            }
        }

        /// <summary>
        /// The last property of the class. Like every other one, it returns its field as is and
        /// assigns it only under the lock on the report.
        /// </summary>
        internal virtual DevExpress.XtraReports.UI.XRTableCell XrTableCell76
        {
            get
            {
                return this._XrTableCell76;
            }
            // Storing null is allowed here as well. The getter then returns null until another
            // value is set.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._XrTableCell76 = value;
            }
        }
    }
}
