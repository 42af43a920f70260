using System.Runtime.CompilerServices;
using DevExpress.XtraPrinting;
using DevExpress.XtraReports.UI;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace ZalleNia
{
    [DesignerGenerated()]
    public partial class rptDataSheet_TSK_WinterSummer_BP : DevExpress.XtraReports.UI.XtraReport
    {
        /// <summary>
        /// Every control on the sheet follows this same pattern: an internal virtual property over
        /// a private backing field, with the lock only on the setter. Keep new controls in this
        /// shape so they match the rest. The property is virtual, so a derived class can override
        /// it and run extra work when a control is assigned.
        /// </summary>
        internal virtual XRTableCell XrTableCell119
        {
            // This returns the field as it stands, which is null until the setter has been called.
            // Code that reads a control before the report's controls are assigned gets null back
            // rather than an exception.
            get
            {
                return _XrTableCell119;
            }
            // Synchronized on an instance setter makes the runtime take a lock on this report
            // object for the duration of the set. The lock is shared by every setter in the class
            // and also by any lock(this) elsewhere. Swapping or removing the attribute changes
            // what serialises against what. The getter takes no lock, so a read can run alongside
            // a set.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // This is a plain reference assignment with no null check and no event hookup.
                // Assigning null is accepted and later reads return null. Assigning a second
                // control replaces the reference, but it does not detach the first control from
                // any band it was added to.
                _XrTableCell119 = value;
            }
        }
        /// <summary>
        /// This field is written only through the property setter in this file. Writing it directly
        /// would skip the synchronized setter and any override of the property in a derived class.
        /// </summary>
        private XRTableCell _XrTableCell119;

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
        private XRTableCell _XrTableCell120;

        /// <summary>
        /// This is one of the exchanger labels with a descriptive name. The properties only hold
        /// references, and the text shown on the sheet is set outside this file.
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
        private XRLabel _XrLblExchanger_Type;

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
        private XRLabel _XrLabel7;

        /// <summary>
        /// This property holds the band object itself rather than a single control. Replacing it
        /// swaps the reference here, but the band that the report actually prints is whichever one
        /// sits in the report's band collection.
        /// </summary>
        internal virtual PageFooterBand PageFooter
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
        /// <summary>
        /// The band is kept in the same field-plus-property shape as the controls it contains, so
        /// it goes through the same locked setter.
        /// </summary>
        private PageFooterBand _PageFooter;

        internal virtual XRLabel XrLabel15
        {
            get
            {
                return _XrLabel15;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel15 = value;
            }
        }
        private XRLabel _XrLabel15;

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
        private XRLabel _XrLabel14;

        /// <summary>
        /// The total-price label stores a reference only. No formatting or currency handling
        /// happens here.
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
        private XRLabel _XrLblTotalPrice;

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
        private XRLabel _XrLabel13;

        /// <summary>
        /// The total-weight label stores a reference only. No unit or number formatting happens
        /// here.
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
        private XRLabel _XrLblTotalWeight;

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
        private XRLabel _XrLabel11;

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
        private XRLabel _XrLabel8;

        /// <summary>
        /// The barometric-pressure label is held by reference only, with no value conversion in
        /// this file.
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
        private XRLabel _XrLblBarometricPressure;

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
        private XRLabel _XrLabel12;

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
        private XRLabel _XrLblExchanger_QuantityAndSizes;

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
        private XRLabel _XrLblExchanger_Quantity;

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
        private XRLabel _XrLabel10;

        /// <summary>
        /// A picture box is held here by reference like the labels. The image it shows is not set
        /// anywhere in this file.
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
        private XRPictureBox _XrPictureBox4;

        /// <summary>
        /// This label and the total-with label further down share a naming suffix. Each one is
        /// still a separate field with its own setter.
        /// </summary>
        internal virtual XRLabel XrLblExchanger_Bypass_With
        {
            get
            {
                return _XrLblExchanger_Bypass_With;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrLblExchanger_Bypass_With = value;
            }
        }
        private XRLabel _XrLblExchanger_Bypass_With;

        internal virtual XRLabel XrLabel23
        {
            get
            {
                return _XrLabel23;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel23 = value;
            }
        }
        private XRLabel _XrLabel23;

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
        private XRLabel _XrLblExchanger_Width;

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
        private XRLabel _XrLabel21;

        internal virtual XRLabel XrLabel16
        {
            get
            {
                return _XrLabel16;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel16 = value;
            }
        }
        private XRLabel _XrLabel16;

        internal virtual XRLabel XrLabel17
        {
            get
            {
                return _XrLabel17;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel17 = value;
            }
        }
        private XRLabel _XrLabel17;

        internal virtual XRLabel XrLblExchanger_Length
        {
            get
            {
                return _XrLblExchanger_Length;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrLblExchanger_Length = value;
            }
        }
        private XRLabel _XrLblExchanger_Length;

        internal virtual XRLabel XrLabel19
        {
            get
            {
                return _XrLabel19;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel19 = value;
            }
        }
        private XRLabel _XrLabel19;

        internal virtual XRLabel XrLblExchanger_Height
        {
            get
            {
                return _XrLblExchanger_Height;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrLblExchanger_Height = value;
            }
        }
        private XRLabel _XrLblExchanger_Height;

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
        private XRLabel _XrLabel22;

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
        private XRLabel _XrLabel20;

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
        private XRLabel _XrLabel18;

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
        private XRLabel _XrLabel9;

        /// <summary>
        /// The capacity and efficiency labels hold references only, with no calculation in this
        /// file.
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
        private XRLabel _XrLblNorm308_Capacity;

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
        private XRLabel _XrLabel24;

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
        private XRLabel _XrLblNorm308_Efficiency;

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
        private XRLabel _XrLabel28;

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
        private XRLabel _XrLabel26;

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
        private XRLabel _XrLabel31;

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
        private XRLabel _XrLabel30;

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
        private XRLabel _XrLabel29;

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
        private XRLabel _XrLabel27;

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
        private XRLabel _XrLabel25;

        /// <summary>
        /// This second picture box follows the same pattern, with nothing assigned to it in this
        /// file.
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
        private XRPictureBox _XrPictureBox2;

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
        private XRLabel _XrLabel32;

        /// <summary>
        /// The opening-height label follows the same field-plus-property pattern as the other
        /// dimension labels.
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
        private XRLabel _XrLblExchanger_OpeningHeight;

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
        private XRLabel _XrLabel34;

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
        private XRLabel _XrLabel33;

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
        private XRLabel _XrLblExchanger_Total_With;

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
        private XRLabel _XrLabel36;

        /// <summary>
        /// This is a table row. Its cells are declared as separate properties below, and this file
        /// does not show which row owns them. Moving a cell between rows does not update these
        /// references.
        /// </summary>
        internal virtual XRTableRow XrTableRow21
        {
            get
            {
                return _XrTableRow21;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow21 = value;
            }
        }
        private XRTableRow _XrTableRow21;

        internal virtual XRTableCell XrTableCell121
        {
            get
            {
                return _XrTableCell121;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell121 = value;
            }
        }
        private XRTableCell _XrTableCell121;

        internal virtual XRTableCell XrTableCell122
        {
            get
            {
                return _XrTableCell122;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell122 = value;
            }
        }
        private XRTableCell _XrTableCell122;

        internal virtual XRTableCell XrTableCell123
        {
            get
            {
                return _XrTableCell123;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell123 = value;
            }
        }
        private XRTableCell _XrTableCell123;

        internal virtual XRTableCell XrTableCell124
        {
            get
            {
                return _XrTableCell124;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell124 = value;
            }
        }
        private XRTableCell _XrTableCell124;

        internal virtual XRTableCell XrTableCell125
        {
            get
            {
                return _XrTableCell125;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell125 = value;
            }
        }
        private XRTableCell _XrTableCell125;

        internal virtual XRTableCell XrTableCell126
        {
            get
            {
                return _XrTableCell126;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell126 = value;
            }
        }
        private XRTableCell _XrTableCell126;

        /// <summary>
        /// This row follows the same pattern as the row above, with its cells held as separate
        /// properties.
        /// </summary>
        internal virtual XRTableRow XrTableRow22
        {
            get
            {
                return _XrTableRow22;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow22 = value;
            }
        }
        private XRTableRow _XrTableRow22;

        internal virtual XRTableCell XrTableCell127
        {
            get
            {
                return _XrTableCell127;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell127 = value;
            }
        }
        private XRTableCell _XrTableCell127;

        internal virtual XRTableCell XrTableCell128
        {
            get
            {
                return _XrTableCell128;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell128 = value;
            }
        }
        private XRTableCell _XrTableCell128;

        internal virtual XRTableCell XrTableCell129
        {
            get
            {
                return _XrTableCell129;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell129 = value;
            }
        }
        private XRTableCell _XrTableCell129;

        internal virtual XRTableCell XrTableCell130
        {
            get
            {
                return _XrTableCell130;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell130 = value;
            }
        }
        private XRTableCell _XrTableCell130;

        internal virtual XRTableCell XrTableCell131
        {
            get
            {
                return _XrTableCell131;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell131 = value;
            }
        }
        private XRTableCell _XrTableCell131;

        internal virtual XRTableCell XrTableCell132
        {
            get
            {
                return _XrTableCell132;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell132 = value;
            }
        }
        private XRTableCell _XrTableCell132;

        /// <summary>
        /// This is the first of several footer labels with descriptive names. Nothing in this file
        /// sets their text. Whatever fills them has to run after the setters have assigned the
        /// controls, or the reads return null.
        /// </summary>
        internal virtual XRLabel XrLblDateTimeStamp
        {
            get
            {
                return _XrLblDateTimeStamp;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrLblDateTimeStamp = value;
            }
        }
        private XRLabel _XrLblDateTimeStamp;
        /// <summary>
        /// This label sits with the date stamp and version labels, using the same pattern and the
        /// same locked setter.
        /// </summary>
        internal virtual XRLabel XrLblLicensedTo
        {
            get
            {
                return _XrLblLicensedTo;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrLblLicensedTo = value;
            }
        }
        private XRLabel _XrLblLicensedTo;

        internal virtual XRLabel XrLblSoftwareVersion
        {
            get
            {
                return _XrLblSoftwareVersion;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrLblSoftwareVersion = value;
            }
        }
        private XRLabel _XrLblSoftwareVersion;

        internal virtual XRLabel XrLblFileVersion
        {
            get
            {
                return _XrLblFileVersion;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrLblFileVersion = value;
            }
        }
        private XRLabel _XrLblFileVersion;

        internal virtual XRLabel XrLblProgramName
        {
            get
            {
                return _XrLblProgramName;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrLblProgramName = value;
            }
        }
        private XRLabel _XrLblProgramName;

        /// <summary>
        /// This row follows the same pattern. The pressure-difference cell is the only cell in the
        /// file given a descriptive name.
        /// </summary>
        internal virtual XRTableRow XrTableRow23
        {
            get
            {
                return _XrTableRow23;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow23 = value;
            }
        }
        private XRTableRow _XrTableRow23;

        /// <summary>
        /// Unlike the numbered cells around it, this cell has a descriptive name. Renaming it
        /// changes the internal member name that any code using it refers to.
        /// </summary>
        internal virtual XRTableCell XrTableCell_PressDiffOnDP
        {
            get
            {
                return _XrTableCell_PressDiffOnDP;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell_PressDiffOnDP = value;
            }
        }
        private XRTableCell _XrTableCell_PressDiffOnDP;

        internal virtual XRTableCell XrTableCell134
        {
            get
            {
                return _XrTableCell134;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell134 = value;
            }
        }
        private XRTableCell _XrTableCell134;

        internal virtual XRTableCell XrTableCell135
        {
            get
            {
                return _XrTableCell135;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell135 = value;
            }
        }
        private XRTableCell _XrTableCell135;

        internal virtual XRTableCell XrTableCell136
        {
            get
            {
                return _XrTableCell136;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell136 = value;
            }
        }
        private XRTableCell _XrTableCell136;

        internal virtual XRTableCell XrTableCell137
        {
            get
            {
                return _XrTableCell137;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell137 = value;
            }
        }
        private XRTableCell _XrTableCell137;

        internal virtual XRTableCell XrTableCell138
        {
            get
            {
                return _XrTableCell138;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell138 = value;
            }
        }
        private XRTableCell _XrTableCell138;
    }
}
