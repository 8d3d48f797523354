/*
 * Stores the controls of a DevExpress XtraReport layout (table cells and rows, labels, picture
 * boxes and a page footer band), each in a private field reached through a virtual internal
 * property. Every getter returns its field directly. Every setter takes the Synchronized lock on
 * the report instance and stores the reference, so that instance lock is the one piece of shared
 * state. No accessor validates, wires events or changes the layout. Each field reads null until
 * its setter runs, so a control must be assigned before code uses its property, and setting one
 * property never changes another.
 */
namespace CaldeTec
{
    public partial class rptDataSheet_TS_Summer_BP : DevExpress.XtraReports.UI.XtraReport
    {
        /// <summary>
        /// Exposes a table cell of the data sheet layout through a property instead of the raw
        /// field. Being virtual internal, it can be overridden only from within the same assembly.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell77
        {
            // Because the field is private, this getter is the only way code outside this class
            // can reach the cell. A subclass in the same assembly that overrides the property can
            // return a different cell, and then the property and _XrTableCell77 can disagree
            // inside this class.
            get
            {
                // Returns the backing field as it stands, which is null until something assigns
                // this property.
                return _XrTableCell77;
            }
            // The setter carries MethodImplOptions.Synchronized, so each assignment takes a lock
            // on this report instance for the duration of the call. The getter has no such
            // attribute and reads the backing field without that lock. A reader on another thread
            // is therefore not ordered against a setter by this attribute alone.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // The setter only stores the reference. It attaches no handlers and does not move
                // the cell between rows, so the layout is unchanged by the assignment itself.
                _XrTableCell77 = value;
            }
        }
        /// <summary>
        /// Same plain-read, locked-write pair as XrTableCell77. Nothing stored here links this cell
        /// to XrTableRow14 or to any other row property; any parent relation is kept by the
        /// DevExpress controls themselves, not by these fields.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell78
        {
            get
            {
                // The read takes no lock, so it never waits behind a setter on another thread.
                // Because writing a reference is atomic in .NET, it returns either the cell stored
                // before that write or the one stored by it, never a mix of the two.
                return _XrTableCell78;
            }
            // Every setter in this class uses the same lock on the report instance. Assigning
            // several controls from different threads serializes those assignments against each
            // other and against any other code that locks this instance.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // There is no equality check: assigning the cell already stored writes the same
                // reference again and has no further effect, and there is no change notice to
                // suppress.
                _XrTableCell78 = value;
            }
        }
        /// <summary>
        /// A row property: the table cell properties that follow belong visually to rows like this
        /// one. Replacing this reference does not re-parent the cells, which stay wherever they
        /// were added.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow14
        {
            // Returns the stored row without checking that it is still inside a table or that its
            // cells are the ones exposed by the neighbouring cell properties.
            get
            {
                return _XrTableRow14;
            }
            // Row and cell setters share the one instance lock. A row write and a cell write
            // started together on two threads therefore run one after the other, in whichever
            // order the threads win the lock, and neither waits for any getter.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Storing null is accepted and simply clears the field. Later reads of
                // XrTableRow14 then return null.
                _XrTableRow14 = value;
            }
        }
        /// <summary>
        /// A subclass override replaces both accessors. Because _XrTableCell79 is private, the
        /// override can store a cell into it only by calling base.XrTableCell79; skipping that call
        /// leaves the field, and any code here that reads it, at its old value.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell79
        {
            get
            {
                return _XrTableCell79;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Overwriting the field drops only this class's reference to the previous cell; a
                // cell already added to a row is still held by that row.
                _XrTableCell79 = value;
            }
        }
        /// <summary>
        /// Uses the identical pattern to the cells above. Since every cell property shares the same
        /// accessors, a change to locking or null handling has to be applied to all of them for the
        /// set to keep behaving alike.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell82
        {
            get
            {
                return _XrTableCell82;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell82 = value;
            }
        }
        /// <summary>
        /// For example, a read made before any assignment yields null, so code that then sets text
        /// on XrTableCell83 throws a NullReferenceException instead of doing nothing.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell83
        {
            get
            {
                return _XrTableCell83;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Assigning null here is allowed and clears the reference, after which later reads
                // return null.
                _XrTableCell83 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell84
        {
            get
            {
                return _XrTableCell84;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell84 = value;
            }
        }
        /// <summary>
        /// Row property with the same contract as XrTableRow14: null until assigned, an unlocked
        /// read, and a write under the instance lock.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow15
        {
            get
            {
                return _XrTableRow15;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Swapping the row reference leaves the cells of the old row untouched; the new
                // row keeps whatever cells it already contains.
                _XrTableRow15 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell85
        {
            get
            {
                return _XrTableCell85;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell85 = value;
            }
        }
        /// <summary>
        /// Because the property is virtual, a call through a reference typed as this report still
        /// reaches an override defined in a derived report class in the same assembly.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell88
        {
            get
            {
                return _XrTableCell88;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell88 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell89
        {
            get
            {
                return _XrTableCell89;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell89 = value;
            }
        }
        /// <summary>
        /// Each getter is a single field load, so reading a cell has no side effects, and calling
        /// it repeatedly, for instance in a loop, changes nothing.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell90
        {
            get
            {
                return _XrTableCell90;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell90 = value;
            }
        }
        /// <summary>
        /// Each row property stands alone. Writing XrTableRow16 does not reset or check
        /// XrTableRow15 or XrTableRow17, and no check stops two row properties from being given the
        /// same row object.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow16
        {
            get
            {
                return _XrTableRow16;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow16 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell91
        {
            get
            {
                return _XrTableCell91;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell91 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell94
        {
            get
            {
                return _XrTableCell94;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell94 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell95
        {
            get
            {
                return _XrTableCell95;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // The setter body holds a single assignment, so the lock covers one store; there
                // is no compound update across several fields that the lock would need to keep
                // consistent.
                _XrTableCell95 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell96
        {
            get
            {
                return _XrTableCell96;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell96 = value;
            }
        }
        /// <summary>
        /// Same contract as the other row properties. A read that races with a write to
        /// XrTableRow17 sees either the old row or the new one.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow17
        {
            get
            {
                return _XrTableRow17;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow17 = value;
            }
        }
        /// <summary>
        /// Setting this cell does not copy it. The field keeps the very object the caller passed,
        /// so later changes made through either reference are visible through both.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell97
        {
            get
            {
                return _XrTableCell97;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell97 = value;
            }
        }
        /// <summary>
        /// Null is a legal value for the setter and is simply stored. The getter therefore cannot
        /// tell a cell that was never assigned from one that was cleared.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell100
        {
            get
            {
                return _XrTableCell100;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell100 = value;
            }
        }
        /// <summary>
        /// Because no setter raises an event, code that cached the old cell elsewhere is not told
        /// when XrTableCell101 is replaced and keeps using the old object.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell101
        {
            get
            {
                return _XrTableCell101;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell101 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell102
        {
            get
            {
                return _XrTableCell102;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell102 = value;
            }
        }
        /// <summary>
        /// When a row is replaced, the old row object is simply no longer reachable through
        /// XrTableRow18; no cleanup or disposal is done here.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow18
        {
            get
            {
                return _XrTableRow18;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow18 = value;
            }
        }
        /// <summary>
        /// The private field behind this property starts as null when the report object is
        /// constructed, since reference-type fields default to null, and the getter reports exactly
        /// that until the setter runs.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell103
        {
            get
            {
                return _XrTableCell103;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell103 = value;
            }
        }
        /// <summary>
        /// As written, the setter accepts any XRTableCell or null; an override in a derived report
        /// is the only place such a value could be checked before it is stored.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell106
        {
            get
            {
                return _XrTableCell106;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell106 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell107
        {
            get
            {
                return _XrTableCell107;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell107 = value;
            }
        }
        /// <summary>
        /// Like each property here, XrTableCell108 is internal, so code in another assembly cannot
        /// read or replace this cell through it.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell108
        {
            get
            {
                return _XrTableCell108;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell108 = value;
            }
        }
        /// <summary>
        /// Reading XrTableRow19 never creates a row; it returns null until a row has been assigned.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow19
        {
            get
            {
                return _XrTableRow19;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow19 = value;
            }
        }
        /// <summary>
        /// An override of this property does not inherit the setter's MethodImpl flag. An override
        /// that needs the instance lock must apply the attribute to its own setter.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell109
        {
            get
            {
                return _XrTableCell109;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell109 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell112
        {
            get
            {
                return _XrTableCell112;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell112 = value;
            }
        }
        /// <summary>
        /// Reading the property twice with no set in between returns the same reference both times;
        /// no new cell is ever created in these accessors.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell113
        {
            get
            {
                return _XrTableCell113;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell113 = value;
            }
        }
        /// <summary>
        /// Example of ordering: thread A sets XrTableCell114 to cell X while thread B reads it. B
        /// gets the earlier value or X depending on timing, and a read on thread A after its set
        /// has returned gets X.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell114
        {
            get
            {
                return _XrTableCell114;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell114 = value;
            }
        }
        /// <summary>
        /// Writing this row uses the same instance lock as the other row properties, and reading it
        /// is the same unlocked field load.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableRow XrTableRow20
        {
            get
            {
                return _XrTableRow20;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableRow20 = value;
            }
        }
        /// <summary>
        /// Writes through any two properties on the same report object are serialized. Writes on
        /// two different report objects take different locks and can run in parallel.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell115
        {
            get
            {
                return _XrTableCell115;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell115 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell118
        {
            get
            {
                return _XrTableCell118;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell118 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell119
        {
            get
            {
                return _XrTableCell119;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell119 = value;
            }
        }
        /// <summary>
        /// Each property's type matches its field, so only XRTableCell values fit the cell
        /// properties and only XRTableRow values fit the row ones; any other type is rejected at
        /// compile time.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRTableCell XrTableCell120
        {
            get
            {
                return _XrTableCell120;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrTableCell120 = value;
            }
        }
        /// <summary>
        /// Label that shows the exchanger type on the printed sheet. Like the other XrLbl
        /// properties, it is a plain reference and holds no text of its own beyond what the control
        /// keeps.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Type
        {
            // Returns whichever XRLabel was last stored, or null; it does not read the label's
            // text.
            get
            {
                return _XrLblExchanger_Type;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Assigning a new label replaces only the field. A label already placed on a band
                // stays in that band, so swapping this reference without updating the band leaves
                // the old control printing.
                _XrLblExchanger_Type = value;
            }
        }
        /// <summary>
        /// The getter returns the label object itself. A caller that changes the label's properties
        /// changes the shared control, and every holder of that reference sees the change.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel7
        {
            get
            {
                return _XrLabel7;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel7 = value;
            }
        }
        /// <summary>
        /// The page footer band is exposed the same way as the controls. Replacing it here does not
        /// remove the previous band from the report's band collection.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.PageFooterBand PageFooter
        {
            // Typed as PageFooterBand, so only a page footer band or a subclass of it can be
            // stored; a label or another band type is rejected at compile time.
            get
            {
                return _PageFooter;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // The same instance lock applies to band assignment as to control assignment.
                _PageFooter = value;
            }
        }
        /// <summary>
        /// Picture box properties follow the identical pattern. The image they print belongs to the
        /// control, not to this property.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRPictureBox XrPictureBox3
        {
            // Returns the stored picture box or null; it neither loads nor checks an image.
            get
            {
                return _XrPictureBox3;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrPictureBox3 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel14
        {
            get
            {
                return _XrLabel14;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel14 = value;
            }
        }
        /// <summary>
        /// Holds the label for the total price. The property carries no number formatting or
        /// currency rule; whatever text the control is given is printed as is.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLblTotalPrice
        {
            // Reading returns the control, not a price value. Callers set or read its text
            // themselves, and no number parsing happens in this accessor.
            get
            {
                return _XrLblTotalPrice;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLblTotalPrice = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel13
        {
            get
            {
                return _XrLabel13;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel13 = value;
            }
        }
        /// <summary>
        /// Holds the label for the total weight, under the same pass-through rules as the price
        /// label.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLblTotalWeight
        {
            get
            {
                return _XrLblTotalWeight;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLblTotalWeight = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel11
        {
            get
            {
                return _XrLabel11;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel11 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel8
        {
            get
            {
                return _XrLabel8;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel8 = value;
            }
        }
        /// <summary>
        /// Holds the label for the barometric pressure. No unit conversion or range check happens
        /// at this level.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLblBarometricPressure
        {
            get
            {
                return _XrLblBarometricPressure;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLblBarometricPressure = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel12
        {
            get
            {
                return _XrLabel12;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel12 = value;
            }
        }
        /// <summary>
        /// Quantity-and-sizes and plain quantity are two separate labels. Setting one never touches
        /// the other.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLblExchanger_QuantityAndSizes
        {
            // Reads and writes of this label and of XrLblExchanger_Quantity go through separate
            // fields; only their setters contend, and only for the shared instance lock.
            get
            {
                return _XrLblExchanger_QuantityAndSizes;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLblExchanger_QuantityAndSizes = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Quantity
        {
            get
            {
                return _XrLblExchanger_Quantity;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLblExchanger_Quantity = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel10
        {
            get
            {
                return _XrLabel10;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel10 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRPictureBox XrPictureBox4
        {
            get
            {
                return _XrPictureBox4;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrPictureBox4 = value;
            }
        }
        /// <summary>
        /// Holds the standard-rated capacity label. Its efficiency counterpart,
        /// XrLblNorm308_Efficiency, is a distinct control with its own backing field.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLblNorm308_Capacity
        {
            // Returns the capacity label itself, or null when none has been assigned.
            get
            {
                return _XrLblNorm308_Capacity;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLblNorm308_Capacity = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel24
        {
            get
            {
                return _XrLabel24;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel24 = value;
            }
        }
        /// <summary>
        /// This getter reads _XrLblNorm308_Efficiency without locking, so it returns at once even
        /// while another thread is inside a setter that holds the report lock.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLblNorm308_Efficiency
        {
            get
            {
                return _XrLblNorm308_Efficiency;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLblNorm308_Efficiency = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel28
        {
            get
            {
                return _XrLabel28;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel28 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel26
        {
            get
            {
                return _XrLabel26;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel26 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel31
        {
            get
            {
                return _XrLabel31;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel31 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel30
        {
            get
            {
                return _XrLabel30;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel30 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel29
        {
            get
            {
                return _XrLabel29;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel29 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel27
        {
            get
            {
                return _XrLabel27;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel27 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel25
        {
            get
            {
                return _XrLabel25;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel25 = value;
            }
        }
        /// <summary>
        /// A separate picture box from XrPictureBox3 and XrPictureBox4. Storing the same control in
        /// two of these properties is not prevented, since no setter compares its value with the
        /// other fields.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRPictureBox XrPictureBox2
        {
            get
            {
                return _XrPictureBox2;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrPictureBox2 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel33
        {
            get
            {
                return _XrLabel33;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel33 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel32
        {
            get
            {
                return _XrLabel32;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel32 = value;
            }
        }
        /// <summary>
        /// Holds the exchanger opening height label, which is one of the dimension values on the
        /// sheet.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLblExchanger_OpeningHeight
        {
            // Returns the label control, not a height number; any units or formatting come from
            // the text placed on the label.
            get
            {
                return _XrLblExchanger_OpeningHeight;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLblExchanger_OpeningHeight = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel34
        {
            get
            {
                return _XrLabel34;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel34 = value;
            }
        }
        /// <summary>
        /// Within this class declaration, _XrLabel22 is written only by the setter below, so
        /// replacing the label is a whole-reference swap with no partial update.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel22
        {
            get
            {
                return _XrLabel22;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel22 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel20
        {
            get
            {
                return _XrLabel20;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel20 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel18
        {
            get
            {
                return _XrLabel18;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel18 = value;
            }
        }
        /// <summary>
        /// The name is used exactly as it appears in the code. Renaming this property would break
        /// every reference to XrLblExchanger_Total_With.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Total_With
        {
            // Returns the label object stored by the setter below, or null before any assignment.
            get
            {
                return _XrLblExchanger_Total_With;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLblExchanger_Total_With = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel36
        {
            get
            {
                return _XrLabel36;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel36 = value;
            }
        }
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLabel9
        {
            get
            {
                return _XrLabel9;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _XrLabel9 = value;
            }
        }
        /// <summary>
        /// Holds the exchanger width label, which is separate from XrLblExchanger_Total_With. Both
        /// need to be kept if the sheet prints both values.
        /// </summary>
        virtual internal DevExpress.XtraReports.UI.XRLabel XrLblExchanger_Width
        {
            // Same unlocked read of its own field as every getter above.
            get
            {
                return _XrLblExchanger_Width;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // The lock is held only while the reference is written, which is a short critical
                // section. It still blocks if another thread holds a lock on this report instance.
                _XrLblExchanger_Width = value;
            }
        }
        /// <summary>
        /// Backing fields for the properties above, one per property. Each is private and starts
        /// null, each getter reads only its own field, and the setters above write them.
        /// </summary>
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell77;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell78;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow14;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell79;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell82;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell83;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell84;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow15;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell85;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell88;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell89;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell90;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow16;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell91;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell94;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell95;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell96;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow17;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell97;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell100;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell101;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell102;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow18;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell103;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell106;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell107;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell108;
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow19;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell109;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell112;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell113;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell114;
        /// <summary>
        /// The row fields sit among the cell fields in the same order as the properties, so a
        /// missing or extra property-and-field pair is easy to spot when the list is edited.
        /// </summary>
        private DevExpress.XtraReports.UI.XRTableRow _XrTableRow20;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell115;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell118;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell119;
        private DevExpress.XtraReports.UI.XRTableCell _XrTableCell120;
        /// <summary>
        /// The label, band and picture box fields start here. Each field's type must stay equal to
        /// its property's type, or the getter and setter stop compiling.
        /// </summary>
        private DevExpress.XtraReports.UI.XRLabel _XrLblExchanger_Type;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel7;
        /// <summary>
        /// Holds the band returned by PageFooter; as a plain field it is independent of the
        /// report's band collection.
        /// </summary>
        private DevExpress.XtraReports.UI.PageFooterBand _PageFooter;
        private DevExpress.XtraReports.UI.XRPictureBox _XrPictureBox3;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel14;
        private DevExpress.XtraReports.UI.XRLabel _XrLblTotalPrice;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel13;
        private DevExpress.XtraReports.UI.XRLabel _XrLblTotalWeight;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel11;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel8;
        private DevExpress.XtraReports.UI.XRLabel _XrLblBarometricPressure;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel12;
        private DevExpress.XtraReports.UI.XRLabel _XrLblExchanger_QuantityAndSizes;
        private DevExpress.XtraReports.UI.XRLabel _XrLblExchanger_Quantity;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel10;
        private DevExpress.XtraReports.UI.XRPictureBox _XrPictureBox4;
        private DevExpress.XtraReports.UI.XRLabel _XrLblNorm308_Capacity;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel24;
        private DevExpress.XtraReports.UI.XRLabel _XrLblNorm308_Efficiency;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel28;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel26;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel31;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel30;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel29;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel27;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel25;
        private DevExpress.XtraReports.UI.XRPictureBox _XrPictureBox2;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel33;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel32;
        private DevExpress.XtraReports.UI.XRLabel _XrLblExchanger_OpeningHeight;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel34;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel22;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel20;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel18;
        private DevExpress.XtraReports.UI.XRLabel _XrLblExchanger_Total_With;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel36;
        private DevExpress.XtraReports.UI.XRLabel _XrLabel9;
        /// <summary>
        /// Backing field of XrLblExchanger_Width; within this class declaration, that property's
        /// two accessors are its only users.
        /// </summary>
        private DevExpress.XtraReports.UI.XRLabel _XrLblExchanger_Width;
    }
}
