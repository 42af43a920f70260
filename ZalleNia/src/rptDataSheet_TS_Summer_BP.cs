/*
 * Exposes the report's layout controls (table rows and cells, labels, picture boxes and a page
 * footer band) as internal virtual properties, each over its own backing field. Every getter
 * returns its field directly without locking. Every setter is marked
 * MethodImplOptions.Synchronized, so the runtime holds the monitor of the report instance while it
 * stores the new reference. No accessor validates, copies or attaches the control it is given, so
 * later reads return exactly what was last assigned, null included. Because all setters lock the
 * same object, they run one at a time with each other and with any other code that locks on this
 * report.
 */
using System.Drawing.Printing;
using System.Runtime.CompilerServices;
using DevExpress.Utils;
using DevExpress.XtraPrinting;
using DevExpress.XtraReports.UI;

namespace ZalleNia
{
    public partial class rptDataSheet_TS_Summer_BP : DevExpress.XtraReports.UI.XtraReport
    {
        /// <summary>
        /// Wraps the field for this table cell. Internal limits access to the declaring assembly.
        /// Virtual lets a derived report in that assembly replace either accessor.
        /// </summary>
        internal virtual XRTableCell XrTableCell77
        {
            // The getter takes no lock. A read that races with a set returns either the old or the
            // new reference. In .NET, reference reads and writes are atomic, so a half-written
            // value is never seen.
            get
            {
                return _XrTableCell77;
            }

            // On an instance accessor, Synchronized makes the runtime enter the monitor of this
            // report object before the body runs. It exits the monitor afterwards, even if the
            // body throws.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Stores the reference exactly as given. Null is accepted, and later reads then
                // return null. The assignment does not add the control to any band or table, or
                // remove it from one.
                _XrTableCell77 = value;
            }
        }

        /// <summary>
        /// Follows the same pattern as XrTableCell77: an unlocked read and a locked write, over its
        /// own separate field.
        /// </summary>
        internal virtual XRTableCell XrTableCell78
        {
            get
            {
                return _XrTableCell78;
            }

            // An override of this virtual setter does not inherit the Synchronized flag. It must
            // repeat the attribute to keep its writes under the instance lock.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell78 = value;
            }
        }

        /// <summary>
        /// The setter only changes what this property returns. It touches no other object, so the
        /// row's cells and parent are whatever they were before.
        /// </summary>
        internal virtual XRTableRow XrTableRow14
        {
            get
            {
                return _XrTableRow14;
            }

            // Every setter in the class locks the same object, the report instance. Two threads
            // setting different properties therefore run one after the other rather than in
            // parallel.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow14 = value;
            }
        }

        /// <summary>
        /// Plain accessor pair over its own field, with the same locking rules as the other cells.
        /// </summary>
        internal virtual XRTableCell XrTableCell79
        {
            get
            {
                return _XrTableCell79;
            }

            // Monitor locks are re-entrant. A thread that already holds lock(this) on the report
            // can call this setter without blocking itself.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell79 = value;
            }
        }

        /// <summary>
        /// Typed as XRTableCell, so only that control type or a subclass of it can be assigned.
        /// Other report controls are rejected at compile time.
        /// </summary>
        internal virtual XRTableCell XrTableCell82
        {
            get
            {
                return _XrTableCell82;
            }

            // The lock is held only for one field store, so contention between setters is brief.
            // Any wait comes mainly from other code that holds the same monitor.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell82 = value;
            }
        }

        /// <summary>
        /// Follows the same unlocked-get, synchronized-set pattern as its neighbours.
        /// </summary>
        internal virtual XRTableCell XrTableCell83
        {
            get
            {
                return _XrTableCell83;
            }

            // Example: thread A assigns XrTableCell83 while thread B assigns XrTableCell84.
            // Whichever enters second waits until the first exits the report's monitor, because
            // both lock the same instance.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell83 = value;
            }
        }

        /// <summary>
        /// Follows the same pattern as the other cell properties. A read here never waits for a
        /// setter on another thread.
        /// </summary>
        internal virtual XRTableCell XrTableCell84
        {
            get
            {
                return _XrTableCell84;
            }

            // The attribute applies to this setter alone. The getter has no such attribute and
            // never enters the monitor.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell84 = value;
            }
        }

        /// <summary>
        /// Wraps an XRTableRow field. The getter and setter behave the same way as the cell
        /// properties.
        /// </summary>
        internal virtual XRTableRow XrTableRow15
        {
            get
            {
                return _XrTableRow15;
            }

            // If another thread holds lock(this) on the report while it waits for this thread, a
            // call to this setter blocks there, and neither thread can go on.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow15 = value;
            }
        }

        /// <summary>
        /// Holds a cell reference with no side effects on get or set.
        /// </summary>
        internal virtual XRTableCell XrTableCell85
        {
            get
            {
                return _XrTableCell85;
            }

            // Assigning the same reference twice stores it again and raises no event. Nothing
            // tracks changes to this field.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell85 = value;
            }
        }

        /// <summary>
        /// The getter returns whatever was last stored. It returns the field's default, null, if
        /// nothing has been stored yet.
        /// </summary>
        internal virtual XRTableCell XrTableCell88
        {
            get
            {
                return _XrTableCell88;
            }

            // Same synchronized setter: the monitor is entered and released around a single store.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell88 = value;
            }
        }

        /// <summary>
        /// Follows the same pattern as the neighbouring cell properties, with its own field.
        /// </summary>
        internal virtual XRTableCell XrTableCell89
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

        /// <summary>
        /// Its field is separate from every other property's field. Setting this cell leaves all
        /// other properties unchanged.
        /// </summary>
        internal virtual XRTableCell XrTableCell90
        {
            get
            {
                return _XrTableCell90;
            }

            // An exception thrown inside this setter still releases the monitor, because the
            // runtime pairs the enter with an exit.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell90 = value;
            }
        }

        /// <summary>
        /// XRTableRow property, used the same way as the other row properties.
        /// </summary>
        internal virtual XRTableRow XrTableRow16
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

        /// <summary>
        /// Cell accessor with the same locking rules as the others.
        /// </summary>
        internal virtual XRTableCell XrTableCell91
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

        /// <summary>
        /// Follows the same pattern as its neighbours. Reads are not ordered against writes by any
        /// lock.
        /// </summary>
        internal virtual XRTableCell XrTableCell94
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

        /// <summary>
        /// Unlocked get and synchronized set. To see a value written by another thread, the reader
        /// relies on atomic reference access, not on the monitor.
        /// </summary>
        internal virtual XRTableCell XrTableCell95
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

        /// <summary>
        /// Follows the same pattern as the other cell properties.
        /// </summary>
        internal virtual XRTableCell XrTableCell96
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

        /// <summary>
        /// Row accessor. The setter only changes the field and does not alter any cells it
        /// contains.
        /// </summary>
        internal virtual XRTableRow XrTableRow17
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

        /// <summary>
        /// Cell accessor over its own field.
        /// </summary>
        internal virtual XRTableCell XrTableCell97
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
        /// Plain cell accessor. Setting it does not change which row the cell belongs to.
        /// </summary>
        internal virtual XRTableCell XrTableCell100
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

        internal virtual XRTableCell XrTableCell101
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

        /// <summary>
        /// Same pattern. A subclass overriding only the getter keeps this class's synchronized
        /// setter.
        /// </summary>
        internal virtual XRTableCell XrTableCell102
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

        /// <summary>
        /// Row accessor with the same shape as the other row properties.
        /// </summary>
        internal virtual XRTableRow XrTableRow18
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

        /// <summary>
        /// Follows the same pattern as the other cell properties.
        /// </summary>
        internal virtual XRTableCell XrTableCell103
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

        /// <summary>
        /// Follows the same pattern as the other cell properties. Reads and writes go straight to
        /// its field.
        /// </summary>
        internal virtual XRTableCell XrTableCell106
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

        internal virtual XRTableCell XrTableCell107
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

        /// <summary>
        /// Same pattern. Assigning null here does not affect any other cell.
        /// </summary>
        internal virtual XRTableCell XrTableCell108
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

        /// <summary>
        /// Row accessor. The locking is identical to the earlier rows.
        /// </summary>
        internal virtual XRTableRow XrTableRow19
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

        /// <summary>
        /// Cell accessor over its own field.
        /// </summary>
        internal virtual XRTableCell XrTableCell109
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

        /// <summary>
        /// Follows the same pattern. A concurrent reader may still see the previous reference until
        /// the write completes.
        /// </summary>
        internal virtual XRTableCell XrTableCell112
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

        internal virtual XRTableCell XrTableCell113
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

        /// <summary>
        /// Cell accessor with the same synchronized setter.
        /// </summary>
        internal virtual XRTableCell XrTableCell114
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

        /// <summary>
        /// Row accessor, the last of the row properties, with the same behaviour as the others.
        /// </summary>
        internal virtual XRTableRow XrTableRow20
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

        /// <summary>
        /// Cell accessor following the same pattern.
        /// </summary>
        internal virtual XRTableCell XrTableCell115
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

        internal virtual XRTableCell XrTableCell118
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

        /// <summary>
        /// Same pattern. The getter can be overridden separately from the setter.
        /// </summary>
        internal virtual XRTableCell XrTableCell119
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

        /// <summary>
        /// Last of the cell properties. It behaves like all the others.
        /// </summary>
        internal virtual XRTableCell XrTableCell120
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

        /// <summary>
        /// Typed as XRLabel. The property name does not limit which label may be assigned; any
        /// XRLabel instance compiles.
        /// </summary>
        internal virtual XRLabel XrLblExchanger_Type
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

        /// <summary>
        /// Label accessor over its own field, with no behaviour beyond get and set.
        /// </summary>
        internal virtual XRLabel XrLabel7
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
        /// Typed as PageFooterBand, so only that band type or a subclass can be assigned here. A
        /// general band type does not compile.
        /// </summary>
        internal virtual PageFooterBand PageFooter
        {
            get
            {
                return _PageFooter;
            }

            // Replacing the footer reference here does not move or remove the band already in the
            // report's bands. Only this field changes.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _PageFooter = value;
            }
        }

        internal virtual XRLabel XrLabel14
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
        /// Label accessor. The getter returns the stored control, not its text.
        /// </summary>
        internal virtual XRLabel XrLblTotalPrice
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

        internal virtual XRLabel XrLabel13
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
        /// Label accessor with the same locking as the others.
        /// </summary>
        internal virtual XRLabel XrLblTotalWeight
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

        internal virtual XRLabel XrLabel11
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

        internal virtual XRLabel XrLabel8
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
        /// Label accessor. Nothing here formats or converts values.
        /// </summary>
        internal virtual XRLabel XrLblBarometricPressure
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

        internal virtual XRLabel XrLabel12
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
        /// Label accessor over its own field.
        /// </summary>
        internal virtual XRLabel XrLblExchanger_QuantityAndSizes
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

        internal virtual XRLabel XrLblExchanger_Quantity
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

        internal virtual XRLabel XrLabel10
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
        /// Typed as XRPictureBox. The setter stores the control reference only and loads no image.
        /// </summary>
        internal virtual XRPictureBox XrPictureBox4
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
        /// Label accessor used as it stands. The same locking rules apply.
        /// </summary>
        internal virtual XRLabel XrLblNorm308_Capacity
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

        internal virtual XRLabel XrLabel24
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

        /// <summary>
        /// Label accessor. Reads never wait for the instance lock.
        /// </summary>
        internal virtual XRLabel XrLblNorm308_Efficiency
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

        internal virtual XRLabel XrLabel28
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

        internal virtual XRLabel XrLabel26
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

        internal virtual XRLabel XrLabel31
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

        internal virtual XRLabel XrLabel30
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

        internal virtual XRLabel XrLabel29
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

        internal virtual XRLabel XrLabel27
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

        internal virtual XRLabel XrLabel25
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

        /// <summary>
        /// Second picture box property. It behaves the same as XrPictureBox4, with a separate
        /// field.
        /// </summary>
        internal virtual XRPictureBox XrPictureBox2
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

        internal virtual XRLabel XrLabel33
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

        internal virtual XRLabel XrLabel32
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
        /// Label accessor over its own field.
        /// </summary>
        internal virtual XRLabel XrLblExchanger_OpeningHeight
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

        internal virtual XRLabel XrLabel34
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

        internal virtual XRLabel XrLabel22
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

        internal virtual XRLabel XrLabel20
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

        internal virtual XRLabel XrLabel18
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
        /// Label accessor with the same locking rules as the others.
        /// </summary>
        internal virtual XRLabel XrLblExchanger_Total_With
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

        internal virtual XRLabel XrLabel36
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

        internal virtual XRLabel XrLabel9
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
        /// Label accessor following the same pattern.
        /// </summary>
        internal virtual XRLabel XrLblExchanger_Width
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

        /// <summary>
        /// Final label accessor. Like every property here, it has a lock-free getter and a setter
        /// synchronized on the report instance.
        /// </summary>
        internal virtual XRLabel XrLabel21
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
