/*
 * Wraps a COM report control as a Windows Forms control by deriving from AxHost. The constructor
 * hands AxHost the class id, AttachInterfaces stores the created COM instance in ocx, and
 * CreateSink connects an event multicaster to the control's event interface through a
 * ConnectionPointCookie, which DetachSink later disconnects. Every public property and public
 * method follows one rule: while ocx is null it throws InvalidActiveXStateException naming the
 * member and the kind of access, and otherwise it forwards the call and its arguments unchanged to
 * ocx and returns the result as is. Nothing is cached or validated in this class, so all report
 * state lives in the COM control.
 */
namespace AxCrystal;

using System;
using System.ComponentModel;
using System.Runtime.InteropServices;
using System.Windows.Forms;

/// <summary>
/// AxHost wrapper for the Crystal Report ActiveX control.
/// </summary>
[DesignTimeVisible(true)]
[AxHost.Clsid("{00025601-0000-0000-c000-000000000046}")]
public class AxCrystalReport : AxHost
{
    /// <summary>
    /// Typed reference to the COM instance. It stays null until AttachInterfaces stores it, and
    /// each public member tests it first, so any use before attachment, or after a failed cast in
    /// AttachInterfaces, ends in InvalidActiveXStateException.
    /// </summary>
    private Crystal.CrystalCtrl? ocx;
    /// <summary>
    /// Event receiver handed to the connection point in CreateSink. Holding it in a field keeps it
    /// reachable for as long as the connection exists, instead of leaving it only to the cookie.
    /// </summary>
    private AxCrystalReportEventMulticaster? eventMulticaster;
    /// <summary>
    /// Handle to the event connection made in CreateSink and used by DetachSink to disconnect. It
    /// stays null when building the cookie throws, and DetachSink then does nothing.
    /// </summary>
    private ConnectionPointCookie? cookie;

    /// <summary>
    /// Initializes a new instance of the AxCrystalReport class.
    /// </summary>
    public AxCrystalReport() : base("00025601-0000-0000-C000-000000000046")
    {
        // AxHost routes its About command through this delegate to AboutBox below, which also
        // throws while ocx is null. The base constructor receives the same GUID as the Clsid
        // attribute, differing only in letter case, which GUID parsing ignores.
        SetAboutBoxDelegate(new AboutBoxDelegate(this.AboutBox));
    }

    #region Properties

    /// <summary>
    /// Gets or sets the report filename.
    /// </summary>
    [DispId(3)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string ReportFileName
    {
        // Each read goes to the control through ocx; no copy is kept here, so the value returned
        // is whatever the control currently holds, not the last one assigned through this wrapper.
        get
        {
            // PropertyGet in the exception marks a failed read; the setter below reports
            // PropertySet for the same name, so the caller can tell which direction failed.
            if (this.ocx == null)
                throw new InvalidActiveXStateException("ReportFileName", ActiveXInvokeKind.PropertyGet);
            return this.ocx.ReportFileName;
        }
        // The file name, null or empty included, is forwarded unaltered; this wrapper neither
        // resolves relative paths nor checks that the file exists.
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("ReportFileName", ActiveXInvokeKind.PropertySet);
            this.ocx.ReportFileName = value;
        }
    }

    /// <summary>
    /// Gets or sets the left position of the window.
    /// </summary>
    [DispId(4)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual short WindowLeft
    {
        // Window coordinates are 16-bit: values from -32768 to 32767 pass through. A caller
        // holding an int such as 40000 has to cast, and an unchecked cast wraps it to -25536
        // (40000 - 65536) before it reaches this property.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowLeft", ActiveXInvokeKind.PropertyGet);
            return this.ocx.WindowLeft;
        }
        set
        {
            // No clamping takes place, so a negative left position is forwarded exactly as given.
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowLeft", ActiveXInvokeKind.PropertySet);
            this.ocx.WindowLeft = value;
        }
    }

    /// <summary>
    /// Gets or sets the top position of the window.
    /// </summary>
    [DispId(5)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual short WindowTop
    {
        // Same short range as WindowLeft. The wrapper does not relate it to WindowHeight or check
        // that top plus height stays within any bound.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowTop", ActiveXInvokeKind.PropertyGet);
            return this.ocx.WindowTop;
        }
        set
        {
            // The setter forwards the short unchanged; bounds, if any, are applied only by the
            // control.
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowTop", ActiveXInvokeKind.PropertySet);
            this.ocx.WindowTop = value;
        }
    }

    /// <summary>
    /// Gets or sets the width of the window.
    /// </summary>
    [DispId(6)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual short WindowWidth
    {
        // Width is a signed short, so zero and negative widths reach the control unchanged;
        // nothing in this class rejects them.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowWidth", ActiveXInvokeKind.PropertyGet);
            return this.ocx.WindowWidth;
        }
        set
        {
            // Setting the width has no effect on WindowHeight or any other member here; each
            // geometry setter is an independent forward.
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowWidth", ActiveXInvokeKind.PropertySet);
            this.ocx.WindowWidth = value;
        }
    }

    /// <summary>
    /// Gets or sets the height of the window.
    /// </summary>
    [DispId(7)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual short WindowHeight
    {
        // Like the other geometry values, each read is a fresh call on ocx, so it reflects the
        // control's current state rather than a cached number.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowHeight", ActiveXInvokeKind.PropertyGet);
            return this.ocx.WindowHeight;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowHeight", ActiveXInvokeKind.PropertySet);
            this.ocx.WindowHeight = value;
        }
    }

    /// <summary>
    /// Gets or sets the window title.
    /// </summary>
    [DispId(8)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string WindowTitle
    {
        // The title string comes straight from the control on every read; this class holds no
        // copy.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowTitle", ActiveXInvokeKind.PropertyGet);
            return this.ocx.WindowTitle;
        }
        set
        {
            // If this literal is edited, keep it equal to the property name, because
            // InvalidActiveXStateException uses it to tell the caller which member was accessed
            // too early.
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowTitle", ActiveXInvokeKind.PropertySet);
            // Empty strings and null are passed on without substitution.
            this.ocx.WindowTitle = value;
        }
    }

    /// <summary>
    /// Gets or sets a value indicating whether the window control box.
    /// </summary>
    [DispId(9)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual bool WindowControlBox
    {
        // Both accessors touch only ocx; toggling this flag changes nothing inside the wrapper, so
        // any visible effect comes from the control itself.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowControlBox", ActiveXInvokeKind.PropertyGet);
            return this.ocx.WindowControlBox;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowControlBox", ActiveXInvokeKind.PropertySet);
            // true and false are forwarded alike; no event is raised by this class when the value
            // changes.
            this.ocx.WindowControlBox = value;
        }
    }

    /// <summary>
    /// Gets or sets a value indicating whether the window max button.
    /// </summary>
    [DispId(10)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual bool WindowMaxButton
    {
        // Same flag pattern as WindowControlBox, with its own dispatch id 10, which AxHost uses to
        // match the control's change notifications to this property.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowMaxButton", ActiveXInvokeKind.PropertyGet);
            return this.ocx.WindowMaxButton;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowMaxButton", ActiveXInvokeKind.PropertySet);
            this.ocx.WindowMaxButton = value;
        }
    }

    /// <summary>
    /// Gets or sets a value indicating whether the window min button.
    /// </summary>
    [DispId(11)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual bool WindowMinButton
    {
        // The minimum-button flag is independent of WindowMaxButton here; setting one leaves the
        // other as the control holds it.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowMinButton", ActiveXInvokeKind.PropertyGet);
            return this.ocx.WindowMinButton;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowMinButton", ActiveXInvokeKind.PropertySet);
            this.ocx.WindowMinButton = value;
        }
    }

    /// <summary>
    /// Gets or sets the print file name.
    /// </summary>
    [DispId(12)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string PrintFileName
    {
        // The output path is forwarded verbatim; relative paths are not resolved against any
        // folder by this wrapper.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintFileName", ActiveXInvokeKind.PropertyGet);
            return this.ocx.PrintFileName;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintFileName", ActiveXInvokeKind.PropertySet);
            // No check that the target folder exists or is writable happens before the value is
            // handed over.
            this.ocx.PrintFileName = value;
        }
    }

    /// <summary>
    /// Gets or sets the selection formula.
    /// </summary>
    [DispId(13)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string SelectionFormula
    {
        // The formula text is opaque to this class: it is neither parsed nor escaped, so a syntax
        // problem can only be reported by the control.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("SelectionFormula", ActiveXInvokeKind.PropertyGet);
            return this.ocx.SelectionFormula;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("SelectionFormula", ActiveXInvokeKind.PropertySet);
            // Assigning an empty string forwards an empty string; nothing here turns it into null
            // or the reverse.
            this.ocx.SelectionFormula = value;
        }
    }

    /// <summary>
    /// Gets or sets the group selection formula.
    /// </summary>
    [DispId(14)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string GroupSelectionFormula
    {
        // Kept apart from SelectionFormula in this wrapper; setting one never touches the other
        // here.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("GroupSelectionFormula", ActiveXInvokeKind.PropertyGet);
            return this.ocx.GroupSelectionFormula;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("GroupSelectionFormula", ActiveXInvokeKind.PropertySet);
            this.ocx.GroupSelectionFormula = value;
        }
    }

    /// <summary>
    /// Gets or sets the window parent handle.
    /// </summary>
    [DispId(15)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual int WindowParentHandle
    {
        // Typed as a 32-bit int. Control.Handle is an IntPtr, so callers convert it, and in a
        // 64-bit process IntPtr.ToInt32 throws OverflowException when the handle value does not
        // fit in 32 bits.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowParentHandle", ActiveXInvokeKind.PropertyGet);
            return this.ocx.WindowParentHandle;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowParentHandle", ActiveXInvokeKind.PropertySet);
            // The int is forwarded without checking that it names a live window.
            this.ocx.WindowParentHandle = value;
        }
    }

    /// <summary>
    /// Gets or sets the copies to printer.
    /// </summary>
    [DispId(16)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual short CopiesToPrinter
    {
        // Copy counts are shorts, so at most 32767 can be expressed; zero and negative counts are
        // forwarded as they are.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("CopiesToPrinter", ActiveXInvokeKind.PropertyGet);
            return this.ocx.CopiesToPrinter;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("CopiesToPrinter", ActiveXInvokeKind.PropertySet);
            this.ocx.CopiesToPrinter = value;
        }
    }

    /// <summary>
    /// Gets or sets the action.
    /// </summary>
    [DispId(17)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual short Action
    {
        // Reading returns whatever short the control currently reports; the wrapper gives no
        // meaning to particular numbers.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("Action", ActiveXInvokeKind.PropertyGet);
            return this.ocx.Action;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("Action", ActiveXInvokeKind.PropertySet);
            // Assignment is a plain forward. Any work the control does in response runs inside
            // this COM call, so the setter returns only when that call returns, and any exception
            // from it propagates to the caller.
            this.ocx.Action = value;
        }
    }

    /// <summary>
    /// Gets or sets the last error number.
    /// </summary>
    [DispId(18)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual short LastErrorNumber
    {
        // Read separately from LastErrorString; the two are independent COM calls, so nothing here
        // guarantees they describe the same moment.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("LastErrorNumber", ActiveXInvokeKind.PropertyGet);
            return this.ocx.LastErrorNumber;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("LastErrorNumber", ActiveXInvokeKind.PropertySet);
            // A setter is exposed as well, and it forwards the short like any other property.
            this.ocx.LastErrorNumber = value;
        }
    }

    /// <summary>
    /// Gets or sets the last error string.
    /// </summary>
    [DispId(19)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string LastErrorString
    {
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("LastErrorString", ActiveXInvokeKind.PropertyGet);
            // The returned string is exactly what the control produces, with no trimming or
            // formatting added.
            return this.ocx.LastErrorString;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("LastErrorString", ActiveXInvokeKind.PropertySet);
            this.ocx.LastErrorString = value;
        }
    }

    /// <summary>
    /// Gets or sets the connect.
    /// </summary>
    [DispId(20)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string Connect
    {
        // The connection text is handled as one string; this class does not split it or inspect
        // its parts.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("Connect", ActiveXInvokeKind.PropertyGet);
            return this.ocx.Connect;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("Connect", ActiveXInvokeKind.PropertySet);
            this.ocx.Connect = value;
        }
    }

    /// <summary>
    /// Gets or sets the session handle.
    /// </summary>
    [DispId(21)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual int SessionHandle
    {
        // Handle-like value typed as int, so it carries 32 bits. It is forwarded without ownership
        // tracking, and nothing in this class closes or releases it.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("SessionHandle", ActiveXInvokeKind.PropertyGet);
            return this.ocx.SessionHandle;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("SessionHandle", ActiveXInvokeKind.PropertySet);
            this.ocx.SessionHandle = value;
        }
    }

    /// <summary>
    /// Gets or sets the user name.
    /// </summary>
    [DispId(22)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string UserName
    {
        // UserName and Password are separate properties; each setter forwards only its own part
        // and neither touches the other.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("UserName", ActiveXInvokeKind.PropertyGet);
            return this.ocx.UserName;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("UserName", ActiveXInvokeKind.PropertySet);
            this.ocx.UserName = value;
        }
    }

    /// <summary>
    /// Gets or sets the password.
    /// </summary>
    [DispId(23)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string Password
    {
        // This class keeps no copy of the value; both accessors go straight to ocx.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("Password", ActiveXInvokeKind.PropertyGet);
            return this.ocx.Password;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("Password", ActiveXInvokeKind.PropertySet);
            this.ocx.Password = value;
        }
    }

    /// <summary>
    /// Gets or sets the destination.
    /// </summary>
    [DispId(24)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual Crystal.DestinationConstants Destination
    {
        // Enum-typed. C# allows any integer to be cast to Crystal.DestinationConstants, and such a
        // value passes through here unchecked.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("Destination", ActiveXInvokeKind.PropertyGet);
            return this.ocx.Destination;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("Destination", ActiveXInvokeKind.PropertySet);
            this.ocx.Destination = value;
        }
    }

    /// <summary>
    /// Gets or sets the print file type.
    /// </summary>
    [DispId(25)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual Crystal.PrintFileTypeConstants PrintFileType
    {
        // Another enum pass-through. No switch or mapping happens here, so new constants in the
        // enum need no change in this class.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintFileType", ActiveXInvokeKind.PropertyGet);
            return this.ocx.PrintFileType;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintFileType", ActiveXInvokeKind.PropertySet);
            this.ocx.PrintFileType = value;
        }
    }

    /// <summary>
    /// Gets or sets the window border style.
    /// </summary>
    [DispId(26)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual Crystal.WindowBorderStyleConstants WindowBorderStyle
    {
        // A read returns the value the control reports now, not a cached copy of the last
        // assignment.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowBorderStyle", ActiveXInvokeKind.PropertyGet);
            return this.ocx.WindowBorderStyle;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowBorderStyle", ActiveXInvokeKind.PropertySet);
            this.ocx.WindowBorderStyle = value;
        }
    }

    /// <summary>
    /// Gets or sets the bound report heading.
    /// </summary>
    [DispId(1)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string BoundReportHeading
    {
        // Dispatch ids 1 and 2 belong to this property and BoundReportFooter even though they sit
        // in the middle of the list; the id, not the source order, identifies the member to COM
        // and to AxHost.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("BoundReportHeading", ActiveXInvokeKind.PropertyGet);
            return this.ocx.BoundReportHeading;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("BoundReportHeading", ActiveXInvokeKind.PropertySet);
            this.ocx.BoundReportHeading = value;
        }
    }

    /// <summary>
    /// Gets or sets a value indicating whether the bound report footer.
    /// </summary>
    [DispId(2)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual bool BoundReportFooter
    {
        // If properties are reordered, keep DispId 2 attached to this member; moving the attribute
        // to another property would pair that property with this id.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("BoundReportFooter", ActiveXInvokeKind.PropertyGet);
            return this.ocx.BoundReportFooter;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("BoundReportFooter", ActiveXInvokeKind.PropertySet);
            this.ocx.BoundReportFooter = value;
        }
    }

    /// <summary>
    /// Gets or sets the report source.
    /// </summary>
    [DispId(27)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual Crystal.ReportSourceConstants ReportSource
    {
        // Enum value forwarded as is; the wrapper does not restrict it to the named constants.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("ReportSource", ActiveXInvokeKind.PropertyGet);
            return this.ocx.ReportSource;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("ReportSource", ActiveXInvokeKind.PropertySet);
            this.ocx.ReportSource = value;
        }
    }

    /// <summary>
    /// Gets or sets the detail copies.
    /// </summary>
    [DispId(33)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual short DetailCopies
    {
        // Dispatch ids jump from 27 to 33 at this property; no member of this class uses ids 28 to
        // 32.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("DetailCopies", ActiveXInvokeKind.PropertyGet);
            return this.ocx.DetailCopies;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("DetailCopies", ActiveXInvokeKind.PropertySet);
            // A short copy count, forwarded without checks against CopiesToPrinter or
            // PrinterCopies.
            this.ocx.DetailCopies = value;
        }
    }

    /// <summary>
    /// Gets or sets a value indicating whether the discard saved data.
    /// </summary>
    [DispId(34)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual bool DiscardSavedData
    {
        // A plain flag forward; the wrapper does not discard or store any data itself.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("DiscardSavedData", ActiveXInvokeKind.PropertyGet);
            return this.ocx.DiscardSavedData;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("DiscardSavedData", ActiveXInvokeKind.PropertySet);
            this.ocx.DiscardSavedData = value;
        }
    }

    /// <summary>
    /// Gets or sets the e mail c c list.
    /// </summary>
    [DispId(35)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string EMailCCList
    {
        // The address list is a single string; this wrapper neither splits, joins nor validates
        // the addresses in it.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("EMailCCList", ActiveXInvokeKind.PropertyGet);
            return this.ocx.EMailCCList;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("EMailCCList", ActiveXInvokeKind.PropertySet);
            this.ocx.EMailCCList = value;
        }
    }

    /// <summary>
    /// Gets or sets the e mail message.
    /// </summary>
    [DispId(36)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string EMailMessage
    {
        // The message body passes through as one string, line breaks included, with no length
        // check in this class.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("EMailMessage", ActiveXInvokeKind.PropertyGet);
            return this.ocx.EMailMessage;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("EMailMessage", ActiveXInvokeKind.PropertySet);
            this.ocx.EMailMessage = value;
        }
    }

    /// <summary>
    /// Gets or sets the e mail subject.
    /// </summary>
    [DispId(37)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string EMailSubject
    {
        // The subject is forwarded unchanged; null and empty strings are not replaced.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("EMailSubject", ActiveXInvokeKind.PropertyGet);
            return this.ocx.EMailSubject;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("EMailSubject", ActiveXInvokeKind.PropertySet);
            this.ocx.EMailSubject = value;
        }
    }

    /// <summary>
    /// Gets or sets the e mail to list.
    /// </summary>
    [DispId(38)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string EMailToList
    {
        // Same single-string form as EMailCCList. Dispatch id 39, between this property and
        // MarginBottom, has no member here.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("EMailToList", ActiveXInvokeKind.PropertyGet);
            return this.ocx.EMailToList;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("EMailToList", ActiveXInvokeKind.PropertySet);
            this.ocx.EMailToList = value;
        }
    }

    /// <summary>
    /// Gets or sets the margin bottom.
    /// </summary>
    [DispId(40)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual short MarginBottom
    {
        // Margins are shorts like the window geometry, limited to -32768..32767; nothing here
        // converts units, so the value is whatever the control expects.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("MarginBottom", ActiveXInvokeKind.PropertyGet);
            return this.ocx.MarginBottom;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("MarginBottom", ActiveXInvokeKind.PropertySet);
            this.ocx.MarginBottom = value;
        }
    }

    /// <summary>
    /// Gets or sets the margin left.
    /// </summary>
    [DispId(41)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual short MarginLeft
    {
        // The four margin properties are independent; setting one leaves the others as the control
        // has them.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("MarginLeft", ActiveXInvokeKind.PropertyGet);
            return this.ocx.MarginLeft;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("MarginLeft", ActiveXInvokeKind.PropertySet);
            this.ocx.MarginLeft = value;
        }
    }

    /// <summary>
    /// Gets or sets the margin right.
    /// </summary>
    [DispId(42)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual short MarginRight
    {
        // No check that left plus right margins leave room on a page; both values are forwarded
        // separately.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("MarginRight", ActiveXInvokeKind.PropertyGet);
            return this.ocx.MarginRight;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("MarginRight", ActiveXInvokeKind.PropertySet);
            this.ocx.MarginRight = value;
        }
    }

    /// <summary>
    /// Gets or sets the margin top.
    /// </summary>
    [DispId(43)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual short MarginTop
    {
        // Top margin follows the same short pass-through as the other three margins.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("MarginTop", ActiveXInvokeKind.PropertyGet);
            return this.ocx.MarginTop;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("MarginTop", ActiveXInvokeKind.PropertySet);
            this.ocx.MarginTop = value;
        }
    }

    /// <summary>
    /// Gets or sets the print day.
    /// </summary>
    [DispId(44)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual short PrintDay
    {
        // PrintDay, PrintMonth and PrintYear are three separate calls, and nothing here checks
        // that together they form a real date: day 31 with month 2 is forwarded as given.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintDay", ActiveXInvokeKind.PropertyGet);
            return this.ocx.PrintDay;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintDay", ActiveXInvokeKind.PropertySet);
            this.ocx.PrintDay = value;
        }
    }

    /// <summary>
    /// Gets or sets the printer collation.
    /// </summary>
    [DispId(45)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual Crystal.PrinterCollationConstants PrinterCollation
    {
        // Collation is an enum passed through without mapping, so any integer cast to the enum
        // reaches the control.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrinterCollation", ActiveXInvokeKind.PropertyGet);
            return this.ocx.PrinterCollation;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrinterCollation", ActiveXInvokeKind.PropertySet);
            this.ocx.PrinterCollation = value;
        }
    }

    /// <summary>
    /// Gets or sets the printer copies.
    /// </summary>
    [DispId(46)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual short PrinterCopies
    {
        // Separate from CopiesToPrinter; each property forwards to its own member on the control,
        // and the wrapper does not keep them in step.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrinterCopies", ActiveXInvokeKind.PropertyGet);
            return this.ocx.PrinterCopies;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrinterCopies", ActiveXInvokeKind.PropertySet);
            this.ocx.PrinterCopies = value;
        }
    }

    /// <summary>
    /// Gets or sets the printer driver.
    /// </summary>
    [DispId(47)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string PrinterDriver
    {
        // Driver, name and port are three separate properties, so a caller switching printers sets
        // each in turn; the wrapper applies no grouping between them.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrinterDriver", ActiveXInvokeKind.PropertyGet);
            return this.ocx.PrinterDriver;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrinterDriver", ActiveXInvokeKind.PropertySet);
            this.ocx.PrinterDriver = value;
        }
    }

    /// <summary>
    /// Gets or sets the printer name.
    /// </summary>
    [DispId(48)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string PrinterName
    {
        // The printer name string is forwarded unchanged; this class does not look it up among
        // installed printers.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrinterName", ActiveXInvokeKind.PropertyGet);
            return this.ocx.PrinterName;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrinterName", ActiveXInvokeKind.PropertySet);
            this.ocx.PrinterName = value;
        }
    }

    /// <summary>
    /// Gets or sets the printer port.
    /// </summary>
    [DispId(49)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string PrinterPort
    {
        // The port string passes through as given; no format is checked here.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrinterPort", ActiveXInvokeKind.PropertyGet);
            return this.ocx.PrinterPort;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrinterPort", ActiveXInvokeKind.PropertySet);
            this.ocx.PrinterPort = value;
        }
    }

    /// <summary>
    /// Gets or sets the printer start page.
    /// </summary>
    [DispId(50)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual short PrinterStartPage
    {
        // There is no check that the start page does not exceed the stop page; start 5 with stop 3
        // is forwarded as given.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrinterStartPage", ActiveXInvokeKind.PropertyGet);
            return this.ocx.PrinterStartPage;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrinterStartPage", ActiveXInvokeKind.PropertySet);
            this.ocx.PrinterStartPage = value;
        }
    }

    /// <summary>
    /// Gets or sets the printer stop page.
    /// </summary>
    [DispId(51)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual short PrinterStopPage
    {
        // Stop page is a short like the start page, so page numbers above 32767 cannot be
        // expressed through this property.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrinterStopPage", ActiveXInvokeKind.PropertyGet);
            return this.ocx.PrinterStopPage;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrinterStopPage", ActiveXInvokeKind.PropertySet);
            this.ocx.PrinterStopPage = value;
        }
    }

    /// <summary>
    /// Gets or sets the print file char sep quote.
    /// </summary>
    [DispId(52)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string PrintFileCharSepQuote
    {
        // The quote is typed as a string, not a char, so empty or multi-character values reach the
        // control unchanged.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintFileCharSepQuote", ActiveXInvokeKind.PropertyGet);
            return this.ocx.PrintFileCharSepQuote;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintFileCharSepQuote", ActiveXInvokeKind.PropertySet);
            this.ocx.PrintFileCharSepQuote = value;
        }
    }

    /// <summary>
    /// Gets or sets the print file char sep separator.
    /// </summary>
    [DispId(53)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string PrintFileCharSepSeparator
    {
        // Same string typing as PrintFileCharSepQuote; a separator such as ";" or a longer text is
        // forwarded without a length check.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintFileCharSepSeparator", ActiveXInvokeKind.PropertyGet);
            return this.ocx.PrintFileCharSepSeparator;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintFileCharSepSeparator", ActiveXInvokeKind.PropertySet);
            this.ocx.PrintFileCharSepSeparator = value;
        }
    }

    /// <summary>
    /// Gets or sets a value indicating whether the print file use report date fmt.
    /// </summary>
    [DispId(54)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual bool PrintFileUseRptDateFmt
    {
        // Date-format flag forwarded as is; it is unrelated to PrintFileUseRptNumberFmt in this
        // class.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintFileUseRptDateFmt", ActiveXInvokeKind.PropertyGet);
            return this.ocx.PrintFileUseRptDateFmt;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintFileUseRptDateFmt", ActiveXInvokeKind.PropertySet);
            this.ocx.PrintFileUseRptDateFmt = value;
        }
    }

    /// <summary>
    /// Gets or sets a value indicating whether the print file use report number fmt.
    /// </summary>
    [DispId(55)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual bool PrintFileUseRptNumberFmt
    {
        // Number-format flag, independent of the date-format flag; each has its own dispatch id.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintFileUseRptNumberFmt", ActiveXInvokeKind.PropertyGet);
            return this.ocx.PrintFileUseRptNumberFmt;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintFileUseRptNumberFmt", ActiveXInvokeKind.PropertySet);
            this.ocx.PrintFileUseRptNumberFmt = value;
        }
    }

    /// <summary>
    /// Gets or sets the print month.
    /// </summary>
    [DispId(56)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual short PrintMonth
    {
        // Month is a short; values such as 0 or 13 are forwarded without a range check.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintMonth", ActiveXInvokeKind.PropertyGet);
            return this.ocx.PrintMonth;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintMonth", ActiveXInvokeKind.PropertySet);
            this.ocx.PrintMonth = value;
        }
    }

    /// <summary>
    /// Gets or sets the print year.
    /// </summary>
    [DispId(57)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual short PrintYear
    {
        // Year fits in a short up to 32767, so four-digit years pass without overflow.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintYear", ActiveXInvokeKind.PropertyGet);
            return this.ocx.PrintYear;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintYear", ActiveXInvokeKind.PropertySet);
            this.ocx.PrintYear = value;
        }
    }

    /// <summary>
    /// Gets or sets the records printed.
    /// </summary>
    [DispId(58)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual int RecordsPrinted
    {
        // Record counts are 32-bit ints, unlike the short page and copy numbers, so values up to
        // 2147483647 can be read.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("RecordsPrinted", ActiveXInvokeKind.PropertyGet);
            return this.ocx.RecordsPrinted;
        }
        // A setter is exposed too, and it forwards assignments to the control like any other
        // property.
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("RecordsPrinted", ActiveXInvokeKind.PropertySet);
            this.ocx.RecordsPrinted = value;
        }
    }

    /// <summary>
    /// Gets or sets the records read.
    /// </summary>
    [DispId(59)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual int RecordsRead
    {
        // Read on demand from the control; calling it twice may return different numbers if the
        // control has changed them in between, since nothing is cached.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("RecordsRead", ActiveXInvokeKind.PropertyGet);
            return this.ocx.RecordsRead;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("RecordsRead", ActiveXInvokeKind.PropertySet);
            this.ocx.RecordsRead = value;
        }
    }

    /// <summary>
    /// Gets or sets the records selected.
    /// </summary>
    [DispId(60)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual int RecordsSelected
    {
        // Same int pass-through as RecordsRead and RecordsPrinted; the three counts are read
        // independently.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("RecordsSelected", ActiveXInvokeKind.PropertyGet);
            return this.ocx.RecordsSelected;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("RecordsSelected", ActiveXInvokeKind.PropertySet);
            this.ocx.RecordsSelected = value;
        }
    }

    /// <summary>
    /// Gets or sets the report display page.
    /// </summary>
    [DispId(61)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual short ReportDisplayPage
    {
        // Page numbers here are shorts; the wrapper does not compare this value with
        // ReportLatestPage or PageCount.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("ReportDisplayPage", ActiveXInvokeKind.PropertyGet);
            return this.ocx.ReportDisplayPage;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("ReportDisplayPage", ActiveXInvokeKind.PropertySet);
            this.ocx.ReportDisplayPage = value;
        }
    }

    /// <summary>
    /// Gets or sets the report latest page.
    /// </summary>
    [DispId(62)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual short ReportLatestPage
    {
        // Forwarded in both directions like the other page numbers; nothing here restricts it to
        // being read only.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("ReportLatestPage", ActiveXInvokeKind.PropertyGet);
            return this.ocx.ReportLatestPage;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("ReportLatestPage", ActiveXInvokeKind.PropertySet);
            this.ocx.ReportLatestPage = value;
        }
    }

    /// <summary>
    /// Gets or sets the report start page.
    /// </summary>
    [DispId(63)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual short ReportStartPage
    {
        // No relation to PrinterStartPage is enforced here; each property reaches its own member
        // on the control.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("ReportStartPage", ActiveXInvokeKind.PropertyGet);
            return this.ocx.ReportStartPage;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("ReportStartPage", ActiveXInvokeKind.PropertySet);
            this.ocx.ReportStartPage = value;
        }
    }

    /// <summary>
    /// Gets or sets the SQL query.
    /// </summary>
    [DispId(64)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string SQLQuery
    {
        // The query text is forwarded verbatim, with no quoting or other processing applied here.
        // RetrieveSQLQuery below is a separate call and does not pass through this property.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("SQLQuery", ActiveXInvokeKind.PropertyGet);
            return this.ocx.SQLQuery;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("SQLQuery", ActiveXInvokeKind.PropertySet);
            this.ocx.SQLQuery = value;
        }
    }

    /// <summary>
    /// Gets or sets the status.
    /// </summary>
    [DispId(65)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual short Status
    {
        // Status is a short reported by the control; the wrapper attaches no meaning to its
        // values.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("Status", ActiveXInvokeKind.PropertyGet);
            return this.ocx.Status;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("Status", ActiveXInvokeKind.PropertySet);
            this.ocx.Status = value;
        }
    }

    /// <summary>
    /// Gets or sets a value indicating whether the window controls.
    /// </summary>
    [DispId(66)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual bool WindowControls
    {
        // Flag forwarded unchanged, separate from the individual WindowShow flags further down.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowControls", ActiveXInvokeKind.PropertyGet);
            return this.ocx.WindowControls;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowControls", ActiveXInvokeKind.PropertySet);
            this.ocx.WindowControls = value;
        }
    }

    /// <summary>
    /// Gets or sets the window state.
    /// </summary>
    [DispId(67)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual Crystal.WindowStateConstants WindowState
    {
        // Enum-typed window state, forwarded without mapping in either direction.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowState", ActiveXInvokeKind.PropertyGet);
            return this.ocx.WindowState;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowState", ActiveXInvokeKind.PropertySet);
            this.ocx.WindowState = value;
        }
    }

    /// <summary>
    /// Gets or sets the dialog parent handle.
    /// </summary>
    [DispId(79)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual int DialogParentHandle
    {
        // int like WindowParentHandle, so the same narrowing applies when a caller converts an
        // IntPtr handle from a 64-bit process.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("DialogParentHandle", ActiveXInvokeKind.PropertyGet);
            return this.ocx.DialogParentHandle;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("DialogParentHandle", ActiveXInvokeKind.PropertySet);
            this.ocx.DialogParentHandle = value;
        }
    }

    /// <summary>
    /// Gets or sets a value indicating whether the progress dialog.
    /// </summary>
    [DispId(80)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual bool ProgressDialog
    {
        // Flag pass-through; the wrapper shows no dialog itself.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("ProgressDialog", ActiveXInvokeKind.PropertyGet);
            return this.ocx.ProgressDialog;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("ProgressDialog", ActiveXInvokeKind.PropertySet);
            this.ocx.ProgressDialog = value;
        }
    }

    /// <summary>
    /// Gets or sets the exchange profile.
    /// </summary>
    [DispId(91)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string ExchangeProfile
    {
        // ExchangeProfile, ExchangePassword and ExchangeFolder are three separate string
        // properties, each forwarded on its own.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("ExchangeProfile", ActiveXInvokeKind.PropertyGet);
            return this.ocx.ExchangeProfile;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("ExchangeProfile", ActiveXInvokeKind.PropertySet);
            this.ocx.ExchangeProfile = value;
        }
    }

    /// <summary>
    /// Gets or sets the exchange password.
    /// </summary>
    [DispId(92)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string ExchangePassword
    {
        // No copy is kept in this class; reads go to the control every time.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("ExchangePassword", ActiveXInvokeKind.PropertyGet);
            return this.ocx.ExchangePassword;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("ExchangePassword", ActiveXInvokeKind.PropertySet);
            this.ocx.ExchangePassword = value;
        }
    }

    /// <summary>
    /// Gets or sets the exchange folder.
    /// </summary>
    [DispId(93)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string ExchangeFolder
    {
        // Folder text passes through without any path or format check.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("ExchangeFolder", ActiveXInvokeKind.PropertyGet);
            return this.ocx.ExchangeFolder;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("ExchangeFolder", ActiveXInvokeKind.PropertySet);
            this.ocx.ExchangeFolder = value;
        }
    }

    /// <summary>
    /// Gets or sets the print file O D B C source.
    /// </summary>
    [DispId(94)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string PrintFileODBCSource
    {
        // The four PrintFileODBC strings are independent forwards; this class does not combine
        // them into one connection.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintFileODBCSource", ActiveXInvokeKind.PropertyGet);
            return this.ocx.PrintFileODBCSource;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintFileODBCSource", ActiveXInvokeKind.PropertySet);
            this.ocx.PrintFileODBCSource = value;
        }
    }

    /// <summary>
    /// Gets or sets the print file O D B C user.
    /// </summary>
    [DispId(95)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string PrintFileODBCUser
    {
        // User name string forwarded unchanged, null included.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintFileODBCUser", ActiveXInvokeKind.PropertyGet);
            return this.ocx.PrintFileODBCUser;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintFileODBCUser", ActiveXInvokeKind.PropertySet);
            this.ocx.PrintFileODBCUser = value;
        }
    }

    /// <summary>
    /// Gets or sets the print file O D B C password.
    /// </summary>
    [DispId(96)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string PrintFileODBCPassword
    {
        // Held only by the control; both accessors go directly to ocx.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintFileODBCPassword", ActiveXInvokeKind.PropertyGet);
            return this.ocx.PrintFileODBCPassword;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintFileODBCPassword", ActiveXInvokeKind.PropertySet);
            this.ocx.PrintFileODBCPassword = value;
        }
    }

    /// <summary>
    /// Gets or sets the print file O D B C table.
    /// </summary>
    [DispId(97)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string PrintFileODBCTable
    {
        // Table name forwarded without quoting or validation.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintFileODBCTable", ActiveXInvokeKind.PropertyGet);
            return this.ocx.PrintFileODBCTable;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintFileODBCTable", ActiveXInvokeKind.PropertySet);
            this.ocx.PrintFileODBCTable = value;
        }
    }

    /// <summary>
    /// Gets or sets the print file lines per page.
    /// </summary>
    [DispId(98)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual short PrintFileLinesPerPage
    {
        // A short line count; zero and negative values are forwarded unchanged.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintFileLinesPerPage", ActiveXInvokeKind.PropertyGet);
            return this.ocx.PrintFileLinesPerPage;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("PrintFileLinesPerPage", ActiveXInvokeKind.PropertySet);
            this.ocx.PrintFileLinesPerPage = value;
        }
    }

    /// <summary>
    /// Gets or sets the subreport to change.
    /// </summary>
    [DispId(108)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string SubreportToChange
    {
        // The name is forwarded unchanged. GetNSubreports and GetNthSubreportName below read names
        // from the control, and this wrapper does not cross-check the value against them.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("SubreportToChange", ActiveXInvokeKind.PropertyGet);
            return this.ocx.SubreportToChange;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("SubreportToChange", ActiveXInvokeKind.PropertySet);
            this.ocx.SubreportToChange = value;
        }
    }

    /// <summary>
    /// Gets or sets the report title.
    /// </summary>
    [DispId(111)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string ReportTitle
    {
        // Title string forwarded in both directions with no substitution for null or empty.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("ReportTitle", ActiveXInvokeKind.PropertyGet);
            return this.ocx.ReportTitle;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("ReportTitle", ActiveXInvokeKind.PropertySet);
            this.ocx.ReportTitle = value;
        }
    }

    /// <summary>
    /// Gets or sets the grid source.
    /// </summary>
    [DispId(114)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual string GridSource
    {
        // Typed as a string here, unlike DataSource, which takes a Crystal.IRowCursor.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("GridSource", ActiveXInvokeKind.PropertyGet);
            return this.ocx.GridSource;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("GridSource", ActiveXInvokeKind.PropertySet);
            this.ocx.GridSource = value;
        }
    }

    /// <summary>
    /// Gets or sets a value indicating whether the window show group tree.
    /// </summary>
    [DispId(115)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual bool WindowShowGroupTree
    {
        // First of twelve window flags with dispatch ids 115 to 126; each is an independent bool
        // forward.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowShowGroupTree", ActiveXInvokeKind.PropertyGet);
            return this.ocx.WindowShowGroupTree;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowShowGroupTree", ActiveXInvokeKind.PropertySet);
            this.ocx.WindowShowGroupTree = value;
        }
    }

    /// <summary>
    /// Gets or sets a value indicating whether the window allow drill down.
    /// </summary>
    [DispId(116)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual bool WindowAllowDrillDown
    {
        // Flag forwarded unchanged; the wrapper itself does nothing when it changes.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowAllowDrillDown", ActiveXInvokeKind.PropertyGet);
            return this.ocx.WindowAllowDrillDown;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowAllowDrillDown", ActiveXInvokeKind.PropertySet);
            this.ocx.WindowAllowDrillDown = value;
        }
    }

    /// <summary>
    /// Gets or sets a value indicating whether the window show navigation ctls.
    /// </summary>
    [DispId(117)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual bool WindowShowNavigationCtls
    {
        // Same bool pass-through as the neighbouring window flags.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowShowNavigationCtls", ActiveXInvokeKind.PropertyGet);
            return this.ocx.WindowShowNavigationCtls;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowShowNavigationCtls", ActiveXInvokeKind.PropertySet);
            this.ocx.WindowShowNavigationCtls = value;
        }
    }

    /// <summary>
    /// Gets or sets a value indicating whether the window show cancel btn.
    /// </summary>
    [DispId(118)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual bool WindowShowCancelBtn
    {
        // Each button flag is its own COM property, so setting several means several separate
        // calls.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowShowCancelBtn", ActiveXInvokeKind.PropertyGet);
            return this.ocx.WindowShowCancelBtn;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowShowCancelBtn", ActiveXInvokeKind.PropertySet);
            this.ocx.WindowShowCancelBtn = value;
        }
    }

    /// <summary>
    /// Gets or sets a value indicating whether the window show print btn.
    /// </summary>
    [DispId(119)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual bool WindowShowPrintBtn
    {
        // Independent of WindowShowPrintSetupBtn; setting one does not change the other here.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowShowPrintBtn", ActiveXInvokeKind.PropertyGet);
            return this.ocx.WindowShowPrintBtn;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowShowPrintBtn", ActiveXInvokeKind.PropertySet);
            this.ocx.WindowShowPrintBtn = value;
        }
    }

    /// <summary>
    /// Gets or sets a value indicating whether the window show export btn.
    /// </summary>
    [DispId(120)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual bool WindowShowExportBtn
    {
        // Flag forwarded unchanged in both directions.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowShowExportBtn", ActiveXInvokeKind.PropertyGet);
            return this.ocx.WindowShowExportBtn;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowShowExportBtn", ActiveXInvokeKind.PropertySet);
            this.ocx.WindowShowExportBtn = value;
        }
    }

    /// <summary>
    /// Gets or sets a value indicating whether the window show zoom ctl.
    /// </summary>
    [DispId(121)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual bool WindowShowZoomCtl
    {
        // Same pattern as the other window flags, with dispatch id 121.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowShowZoomCtl", ActiveXInvokeKind.PropertyGet);
            return this.ocx.WindowShowZoomCtl;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowShowZoomCtl", ActiveXInvokeKind.PropertySet);
            this.ocx.WindowShowZoomCtl = value;
        }
    }

    /// <summary>
    /// Gets or sets a value indicating whether the window show close btn.
    /// </summary>
    [DispId(122)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual bool WindowShowCloseBtn
    {
        // Flag forwarded as given; no window is closed by this wrapper.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowShowCloseBtn", ActiveXInvokeKind.PropertyGet);
            return this.ocx.WindowShowCloseBtn;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowShowCloseBtn", ActiveXInvokeKind.PropertySet);
            this.ocx.WindowShowCloseBtn = value;
        }
    }

    /// <summary>
    /// Gets or sets a value indicating whether the window show progress ctls.
    /// </summary>
    [DispId(123)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual bool WindowShowProgressCtls
    {
        // Independent of ProgressDialog in this class; each flag reaches its own member.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowShowProgressCtls", ActiveXInvokeKind.PropertyGet);
            return this.ocx.WindowShowProgressCtls;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowShowProgressCtls", ActiveXInvokeKind.PropertySet);
            this.ocx.WindowShowProgressCtls = value;
        }
    }

    /// <summary>
    /// Gets or sets a value indicating whether the window show search btn.
    /// </summary>
    [DispId(124)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual bool WindowShowSearchBtn
    {
        // Bool pass-through with dispatch id 124.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowShowSearchBtn", ActiveXInvokeKind.PropertyGet);
            return this.ocx.WindowShowSearchBtn;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowShowSearchBtn", ActiveXInvokeKind.PropertySet);
            this.ocx.WindowShowSearchBtn = value;
        }
    }

    /// <summary>
    /// Gets or sets a value indicating whether the window show print setup btn.
    /// </summary>
    [DispId(125)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual bool WindowShowPrintSetupBtn
    {
        // Separate from PrinterSelect below, which is a method call rather than a flag.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowShowPrintSetupBtn", ActiveXInvokeKind.PropertyGet);
            return this.ocx.WindowShowPrintSetupBtn;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowShowPrintSetupBtn", ActiveXInvokeKind.PropertySet);
            this.ocx.WindowShowPrintSetupBtn = value;
        }
    }

    /// <summary>
    /// Gets or sets a value indicating whether the window show refresh btn.
    /// </summary>
    [DispId(126)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual bool WindowShowRefreshBtn
    {
        // Last of the twelve window flags; dispatch id 126.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowShowRefreshBtn", ActiveXInvokeKind.PropertyGet);
            return this.ocx.WindowShowRefreshBtn;
        }
        set
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("WindowShowRefreshBtn", ActiveXInvokeKind.PropertySet);
            this.ocx.WindowShowRefreshBtn = value;
        }
    }

    /// <summary>
    /// Gets or sets the data source.
    /// </summary>
    [Browsable(false)]
    [Bindable(true)]
    [DispId(256)]
    [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
    public virtual Crystal.IRowCursor DataSource
    {
        // Browsable(false) keeps this out of the property grid while Bindable(true) marks it for
        // data binding; its dispatch id 256 lies far from the rest.
        get
        {
            if (this.ocx == null)
                throw new InvalidActiveXStateException("DataSource", ActiveXInvokeKind.PropertyGet);
            return this.ocx.DataSource;
        }
        set
        {
            // The setter takes a Crystal.IRowCursor reference and forwards it; this class keeps no
            // reference of its own.
            if (this.ocx == null)
                throw new InvalidActiveXStateException("DataSource", ActiveXInvokeKind.PropertySet);
            this.ocx.DataSource = value;
        }
    }

    #endregion

    #region Methods

    /// <summary>
    /// Invokes the get formulas.
    /// </summary>
    public virtual string get_Formulas(short index)
    {
        // C# has no named indexed properties, so the control's indexed value is reached through
        // this get_/set_ pair. The short index is forwarded unchecked, negative values included.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("get_Formulas", ActiveXInvokeKind.MethodInvoke);
        return this.ocx.get_Formulas(index);
    }

    /// <summary>
    /// Invokes the set formulas.
    /// </summary>
    public virtual void set_Formulas(short index, string px)
    {
        // px is the new text for the given index; the two arguments are forwarded in the same
        // order.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("set_Formulas", ActiveXInvokeKind.MethodInvoke);
        this.ocx.set_Formulas(index, px);
    }

    /// <summary>
    /// Invokes the get sort fields.
    /// </summary>
    public virtual string get_SortFields(short index)
    {
        // Indexed getter like get_Formulas. Because it is an ordinary method, a null ocx is
        // reported as MethodInvoke rather than PropertyGet.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("get_SortFields", ActiveXInvokeKind.MethodInvoke);
        return this.ocx.get_SortFields(index);
    }

    /// <summary>
    /// Invokes the set sort fields.
    /// </summary>
    public virtual void set_SortFields(short index, string px)
    {
        // Index and text go through unchanged; nothing here checks that the index was read before.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("set_SortFields", ActiveXInvokeKind.MethodInvoke);
        this.ocx.set_SortFields(index, px);
    }

    /// <summary>
    /// Invokes the get group sort fields.
    /// </summary>
    public virtual string get_GroupSortFields(short index)
    {
        // Same get_/set_ pattern keyed by a short, so indices above 32767 cannot be expressed.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("get_GroupSortFields", ActiveXInvokeKind.MethodInvoke);
        return this.ocx.get_GroupSortFields(index);
    }

    /// <summary>
    /// Invokes the set group sort fields.
    /// </summary>
    public virtual void set_GroupSortFields(short index, string px)
    {
        // Forwarded without validating the text of the sort field.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("set_GroupSortFields", ActiveXInvokeKind.MethodInvoke);
        this.ocx.set_GroupSortFields(index, px);
    }

    /// <summary>
    /// Invokes the get data files.
    /// </summary>
    public virtual string get_DataFiles(short index)
    {
        // Returns the string the control holds for the index; nothing is cached between calls.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("get_DataFiles", ActiveXInvokeKind.MethodInvoke);
        return this.ocx.get_DataFiles(index);
    }

    /// <summary>
    /// Invokes the set data files.
    /// </summary>
    public virtual void set_DataFiles(short index, string px)
    {
        // The file path in px is forwarded verbatim, without checking that it exists.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("set_DataFiles", ActiveXInvokeKind.MethodInvoke);
        this.ocx.set_DataFiles(index, px);
    }

    /// <summary>
    /// Invokes the get group condition.
    /// </summary>
    public virtual string get_GroupCondition(short index)
    {
        // Indexed getter returning a string; the wrapper gives no meaning to its contents.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("get_GroupCondition", ActiveXInvokeKind.MethodInvoke);
        return this.ocx.get_GroupCondition(index);
    }

    /// <summary>
    /// Invokes the set group condition.
    /// </summary>
    public virtual void set_GroupCondition(short index, string px)
    {
        // Index and condition text are passed on unchanged.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("set_GroupCondition", ActiveXInvokeKind.MethodInvoke);
        this.ocx.set_GroupCondition(index, px);
    }

    /// <summary>
    /// Invokes the get section min height.
    /// </summary>
    public virtual string get_SectionMinHeight(short index)
    {
        // The height is typed as string in both directions, so a numeric value must be formatted
        // by the caller, for example 240 passed as "240".
        if (this.ocx == null)
            throw new InvalidActiveXStateException("get_SectionMinHeight", ActiveXInvokeKind.MethodInvoke);
        return this.ocx.get_SectionMinHeight(index);
    }

    /// <summary>
    /// Invokes the set section min height.
    /// </summary>
    public virtual void set_SectionMinHeight(short index, string px)
    {
        // px is forwarded unchanged; nothing here parses it as a number.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("set_SectionMinHeight", ActiveXInvokeKind.MethodInvoke);
        this.ocx.set_SectionMinHeight(index, px);
    }

    /// <summary>
    /// Invokes the get section format.
    /// </summary>
    public virtual string get_SectionFormat(short index)
    {
        // Indexed getter forwarding the short index unchanged.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("get_SectionFormat", ActiveXInvokeKind.MethodInvoke);
        return this.ocx.get_SectionFormat(index);
    }

    /// <summary>
    /// Invokes the set section format.
    /// </summary>
    public virtual void set_SectionFormat(short index, string px)
    {
        // The format text goes straight to the control; the wrapper neither parses nor escapes it.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("set_SectionFormat", ActiveXInvokeKind.MethodInvoke);
        this.ocx.set_SectionFormat(index, px);
    }

    /// <summary>
    /// Invokes the get section line height.
    /// </summary>
    public virtual string get_SectionLineHeight(short index)
    {
        // String-typed like get_SectionMinHeight, so numbers arrive as text.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("get_SectionLineHeight", ActiveXInvokeKind.MethodInvoke);
        return this.ocx.get_SectionLineHeight(index);
    }

    /// <summary>
    /// Invokes the set section line height.
    /// </summary>
    public virtual void set_SectionLineHeight(short index, string px)
    {
        // Index and string are forwarded in the declared order.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("set_SectionLineHeight", ActiveXInvokeKind.MethodInvoke);
        this.ocx.set_SectionLineHeight(index, px);
    }

    /// <summary>
    /// Invokes the get section font.
    /// </summary>
    public virtual string get_SectionFont(short index)
    {
        // Returns the font description string from the control unchanged.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("get_SectionFont", ActiveXInvokeKind.MethodInvoke);
        return this.ocx.get_SectionFont(index);
    }

    /// <summary>
    /// Invokes the set section font.
    /// </summary>
    public virtual void set_SectionFont(short index, string px)
    {
        // The font text is forwarded as given; no Font object is built or checked here.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("set_SectionFont", ActiveXInvokeKind.MethodInvoke);
        this.ocx.set_SectionFont(index, px);
    }

    /// <summary>
    /// Invokes the get stored proc param.
    /// </summary>
    public virtual string get_StoredProcParam(short index)
    {
        // Indexed getter; the wrapper does not know how many parameters exist.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("get_StoredProcParam", ActiveXInvokeKind.MethodInvoke);
        return this.ocx.get_StoredProcParam(index);
    }

    /// <summary>
    /// Invokes the set stored proc param.
    /// </summary>
    public virtual void set_StoredProcParam(short index, string px)
    {
        // RetrieveStoredProcParams below is a separate call; this setter does not invoke it.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("set_StoredProcParam", ActiveXInvokeKind.MethodInvoke);
        this.ocx.set_StoredProcParam(index, px);
    }

    /// <summary>
    /// Invokes the get graph type.
    /// </summary>
    public virtual string get_GraphType(short index)
    {
        // Graph settings use the same short-indexed string pattern as the section methods.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("get_GraphType", ActiveXInvokeKind.MethodInvoke);
        return this.ocx.get_GraphType(index);
    }

    /// <summary>
    /// Invokes the set graph type.
    /// </summary>
    public virtual void set_GraphType(short index, string px)
    {
        // Type text forwarded unchanged for the given index.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("set_GraphType", ActiveXInvokeKind.MethodInvoke);
        this.ocx.set_GraphType(index, px);
    }

    /// <summary>
    /// Invokes the get graph data.
    /// </summary>
    public virtual string get_GraphData(short index)
    {
        // Returns the string for the index as the control supplies it.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("get_GraphData", ActiveXInvokeKind.MethodInvoke);
        return this.ocx.get_GraphData(index);
    }

    /// <summary>
    /// Invokes the set graph data.
    /// </summary>
    public virtual void set_GraphData(short index, string px)
    {
        // Data text passed through without parsing.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("set_GraphData", ActiveXInvokeKind.MethodInvoke);
        this.ocx.set_GraphData(index, px);
    }

    /// <summary>
    /// Invokes the get graph text.
    /// </summary>
    public virtual string get_GraphText(short index)
    {
        // Indexed string getter forwarding the index unchanged.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("get_GraphText", ActiveXInvokeKind.MethodInvoke);
        return this.ocx.get_GraphText(index);
    }

    /// <summary>
    /// Invokes the set graph text.
    /// </summary>
    public virtual void set_GraphText(short index, string px)
    {
        // Text and index forwarded as given.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("set_GraphText", ActiveXInvokeKind.MethodInvoke);
        this.ocx.set_GraphText(index, px);
    }

    /// <summary>
    /// Invokes the get graph options.
    /// </summary>
    public virtual string get_GraphOptions(short index)
    {
        // Options come back as a single string; the wrapper does not split them.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("get_GraphOptions", ActiveXInvokeKind.MethodInvoke);
        return this.ocx.get_GraphOptions(index);
    }

    /// <summary>
    /// Invokes the set graph options.
    /// </summary>
    public virtual void set_GraphOptions(short index, string px)
    {
        // Options string forwarded as one value.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("set_GraphOptions", ActiveXInvokeKind.MethodInvoke);
        this.ocx.set_GraphOptions(index, px);
    }

    /// <summary>
    /// Invokes the get parameter fields.
    /// </summary>
    public virtual string get_ParameterFields(short index)
    {
        // Reads the parameter text at the index; nothing is cached here.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("get_ParameterFields", ActiveXInvokeKind.MethodInvoke);
        return this.ocx.get_ParameterFields(index);
    }

    /// <summary>
    /// Invokes the set parameter fields.
    /// </summary>
    public virtual void set_ParameterFields(short index, string px)
    {
        // Parameter text forwarded unchanged; the wrapper does no quoting.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("set_ParameterFields", ActiveXInvokeKind.MethodInvoke);
        this.ocx.set_ParameterFields(index, px);
    }

    /// <summary>
    /// Invokes the get logon info.
    /// </summary>
    public virtual string get_LogonInfo(short index)
    {
        // Logon text is returned as one string for the index.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("get_LogonInfo", ActiveXInvokeKind.MethodInvoke);
        return this.ocx.get_LogonInfo(index);
    }

    /// <summary>
    /// Invokes the set logon info.
    /// </summary>
    public virtual void set_LogonInfo(short index, string px)
    {
        // Both arguments are forwarded as given; RetrieveLogonInfo below is a separate call.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("set_LogonInfo", ActiveXInvokeKind.MethodInvoke);
        this.ocx.set_LogonInfo(index, px);
    }

    /// <summary>
    /// Invokes the about box.
    /// </summary>
    public virtual void AboutBox()
    {
        // Also reached through the delegate registered in the constructor, so the About command
        // throws the same exception while ocx is null.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("AboutBox", ActiveXInvokeKind.MethodInvoke);
        this.ocx.AboutBox();
    }

    /// <summary>
    /// Invokes the print report.
    /// </summary>
    public virtual short PrintReport()
    {
        // The short result is returned unchanged; no exception is raised for any returned value,
        // so callers inspect it themselves.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("PrintReport", ActiveXInvokeKind.MethodInvoke);
        return this.ocx.PrintReport();
    }

    /// <summary>
    /// Invokes the page first.
    /// </summary>
    public virtual void PageFirst()
    {
        // Void navigation call forwarded with no arguments.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("PageFirst", ActiveXInvokeKind.MethodInvoke);
        this.ocx.PageFirst();
    }

    /// <summary>
    /// Invokes the page next.
    /// </summary>
    public virtual void PageNext()
    {
        // Each page call is a separate COM call; the wrapper keeps no current-page counter.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("PageNext", ActiveXInvokeKind.MethodInvoke);
        this.ocx.PageNext();
    }

    /// <summary>
    /// Invokes the page last.
    /// </summary>
    public virtual void PageLast()
    {
        // Forwarded without arguments; nothing here checks the page count first.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("PageLast", ActiveXInvokeKind.MethodInvoke);
        this.ocx.PageLast();
    }

    /// <summary>
    /// Invokes the page previous.
    /// </summary>
    public virtual void PagePrevious()
    {
        // Same void forward as PageNext.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("PagePrevious", ActiveXInvokeKind.MethodInvoke);
        this.ocx.PagePrevious();
    }

    /// <summary>
    /// Invokes the page count.
    /// </summary>
    public virtual short PageCount()
    {
        // Returns the short the control reports; page totals above 32767 cannot be expressed.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("PageCount", ActiveXInvokeKind.MethodInvoke);
        return this.ocx.PageCount();
    }

    /// <summary>
    /// Invokes the page show.
    /// </summary>
    public virtual void PageShow(short p)
    {
        // p is forwarded unchanged, with no comparison against PageCount.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("PageShow", ActiveXInvokeKind.MethodInvoke);
        this.ocx.PageShow(p);
    }

    /// <summary>
    /// Invokes the page zoom.
    /// </summary>
    public virtual void PageZoom(short z)
    {
        // z is forwarded unchanged; no zoom range is enforced here.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("PageZoom", ActiveXInvokeKind.MethodInvoke);
        this.ocx.PageZoom(z);
    }

    /// <summary>
    /// Invokes the page zoom next.
    /// </summary>
    public virtual void PageZoomNext()
    {
        // Forwarded without arguments, like the other page calls.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("PageZoomNext", ActiveXInvokeKind.MethodInvoke);
        this.ocx.PageZoomNext();
    }

    /// <summary>
    /// Invokes the printer select.
    /// </summary>
    public virtual void PrinterSelect()
    {
        // Void call forwarded as is; any dialog it shows runs inside the COM call.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("PrinterSelect", ActiveXInvokeKind.MethodInvoke);
        this.ocx.PrinterSelect();
    }

    /// <summary>
    /// Invokes the fetch selection formula.
    /// </summary>
    public virtual string FetchSelectionFormula()
    {
        // A method separate from the SelectionFormula property; the wrapper does not relate the
        // two.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("FetchSelectionFormula", ActiveXInvokeKind.MethodInvoke);
        return this.ocx.FetchSelectionFormula();
    }

    /// <summary>
    /// Invokes the replace selection formula.
    /// </summary>
    public virtual void ReplaceSelectionFormula(string s)
    {
        // s is forwarded unchanged, null included.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("ReplaceSelectionFormula", ActiveXInvokeKind.MethodInvoke);
        this.ocx.ReplaceSelectionFormula(s);
    }

    /// <summary>
    /// Invokes the retrieve data files.
    /// </summary>
    public virtual short RetrieveDataFiles()
    {
        // Returns the control's short result without interpreting it.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("RetrieveDataFiles", ActiveXInvokeKind.MethodInvoke);
        return this.ocx.RetrieveDataFiles();
    }

    /// <summary>
    /// Invokes the retrieve logon info.
    /// </summary>
    public virtual short RetrieveLogonInfo()
    {
        // Short result passed back as is.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("RetrieveLogonInfo", ActiveXInvokeKind.MethodInvoke);
        return this.ocx.RetrieveLogonInfo();
    }

    /// <summary>
    /// Invokes the retrieve SQL query.
    /// </summary>
    public virtual void RetrieveSQLQuery()
    {
        // Void call; its outcome is not returned through this method.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("RetrieveSQLQuery", ActiveXInvokeKind.MethodInvoke);
        this.ocx.RetrieveSQLQuery();
    }

    /// <summary>
    /// Invokes the retrieve stored proc params.
    /// </summary>
    public virtual short RetrieveStoredProcParams()
    {
        // Returns the control's short result unchanged.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("RetrieveStoredProcParams", ActiveXInvokeKind.MethodInvoke);
        return this.ocx.RetrieveStoredProcParams();
    }

    /// <summary>
    /// Invokes the log on server.
    /// </summary>
    public virtual short LogOnServer(string dll, string server, string database, string userid, string password)
    {
        // All five parameters are strings, so swapping two compiles without warning; they are
        // forwarded in declared order: dll, server, database, userid, password.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("LogOnServer", ActiveXInvokeKind.MethodInvoke);
        // The short result is returned as is; this class does not keep it for a later LogOffServer
        // call.
        return this.ocx.LogOnServer(dll, server, database, userid, password);
    }

    /// <summary>
    /// Invokes the log off server.
    /// </summary>
    public virtual void LogOffServer(short id, bool all)
    {
        // id and all are forwarded as given; nothing here remembers which ids were returned by
        // LogOnServer.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("LogOffServer", ActiveXInvokeKind.MethodInvoke);
        this.ocx.LogOffServer(id, all);
    }

    /// <summary>
    /// Retrieves the number of subreports.
    /// </summary>
    public virtual short GetNSubreports()
    {
        // Subreport count comes from the control as a short.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("GetNSubreports", ActiveXInvokeKind.MethodInvoke);
        return this.ocx.GetNSubreports();
    }

    /// <summary>
    /// Invokes the get nth subreport name.
    /// </summary>
    public virtual string GetNthSubreportName(short n)
    {
        // n is forwarded without comparing it to GetNSubreports; whether numbering starts at 0 or
        // 1 is decided by the control.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("GetNthSubreportName", ActiveXInvokeKind.MethodInvoke);
        return this.ocx.GetNthSubreportName(n);
    }

    /// <summary>
    /// Invokes the reset.
    /// </summary>
    public virtual void Reset()
    {
        // Void call forwarded as is; no state in this wrapper is reset because it holds none.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("Reset", ActiveXInvokeKind.MethodInvoke);
        this.ocx.Reset();
    }

    /// <summary>
    /// Invokes the specify data source field.
    /// </summary>
    public virtual void SpecifyDataSourceField(short n, string name, short width)
    {
        // Position, name and width are forwarded in the same order.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("SpecifyDataSourceField", ActiveXInvokeKind.MethodInvoke);
        this.ocx.SpecifyDataSourceField(n, name, width);
    }

    /// <summary>
    /// Sets the table private data.
    /// </summary>
    public virtual void SetTablePrivateData(short tableIndex, int dataTag, object data)
    {
        // data is typed object, so a value type passed here is boxed before forwarding; the
        // wrapper keeps no reference after the call.
        if (this.ocx == null)
            throw new InvalidActiveXStateException("SetTablePrivateData", ActiveXInvokeKind.MethodInvoke);
        this.ocx.SetTablePrivateData(tableIndex, dataTag, data);
    }

    #endregion

    #region Event dispatch

    /// <summary>
    /// Creates the event sink.
    /// </summary>
    protected override void CreateSink()
    {
        // The multicaster is assigned before the cookie, so if the cookie constructor throws,
        // eventMulticaster stays set, cookie stays null, no events are connected, and the empty
        // catch hides the exception.
        try
        {
            this.eventMulticaster = new AxCrystalReportEventMulticaster(this);
            // The null-forgiving ocx! only quiets the compiler; if ocx is still null, any
            // resulting exception lands in the catch below. typeof(Crystal.CrystalReportEvents)
            // names the event interface whose connection point is requested.
            this.cookie = new ConnectionPointCookie(this.ocx!, this.eventMulticaster, typeof(Crystal.CrystalReportEvents));
        }
        catch (Exception)
        {
        }
    }

    /// <summary>
    /// Detaches the event sink.
    /// </summary>
    protected override void DetachSink()
    {
        // The ?. makes this a no-op when no cookie was created, and any exception from Disconnect
        // is absorbed by the empty catch.
        try
        {
            this.cookie?.Disconnect();
        }
        catch (Exception)
        {
        }
    }

    #endregion

    /// <summary>
    /// Called by AxHost when the underlying ActiveX control has been instantiated.
    /// </summary>
    protected override void AttachInterfaces()
    {
        // Any exception here is swallowed, which leaves ocx null; from then on every public
        // property and method throws InvalidActiveXStateException.
        try
        {
            // GetOcx returns the COM object AxHost created; casting it to Crystal.CrystalCtrl
            // throws InvalidCastException when the object does not support that interface.
            this.ocx = (Crystal.CrystalCtrl)GetOcx();
        }
        catch (Exception)
        {
        }
    }
}
