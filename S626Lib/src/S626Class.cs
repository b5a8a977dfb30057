/*
 * Declares a .NET class that stands in for a creatable COM control, so managed code can configure
 * and read a board through it. The board's settings cover interrupts, a watchdog, PCI location,
 * digital I/O, counters, ADC, DAC, EEPROM and trim DACs. Every member is extern with InternalCall,
 * so the runtime forwards each call to the native COM object, and this file holds no state or
 * logic of its own. Plain properties and methods reach the object by dispatch IDs 1 to 24. Indexed
 * settings are written as get_/set_ method pairs that share an ID from 25 to 52. Three events are
 * wired to the object's source interface. WDOG_INTERVAL gives the watchdog period its fixed
 * integer codes.
 */
namespace S626Lib {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport marks this as a declaration of an existing COM class, identified by the Guid,
    /// rather than a managed implementation. FCanCreate lets "new S626Class()" create the native
    /// object, and FControl marks it as a control. ClassInterfaceType.None means no class interface
    /// is exposed, so members are reached through _DS626, S626 and _DS626Events_Event.
    /// ComSourceInterfaces names _DS626Events as the outgoing interface behind the three events.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("5968143E-794F-4B21-95B3-1E606B8B5463")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FControl)]
    [ClassInterfaceAttribute(ClassInterfaceType.None)]
    [ComSourceInterfacesAttribute("S626Lib._DS626Events\0\0")]
    public class S626Class : _DS626, S626, _DS626Events_Event {

        /// <summary>
        /// Dispatch ID 1 is how late-bound callers find this property, so it must match the ID the
        /// native object publishes. The same ID is repeated on both accessors because each accessor
        /// is a separate native call.
        /// </summary>
        [DispIdAttribute(1)]
        public virtual extern short InterruptEnable {
            // PreserveSig keeps the signature as written instead of mapping a returned HRESULT to
            // an exception. InternalCall hands the accessor body to the runtime's COM call path,
            // and both attributes are repeated on every extern member in the class.
            [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispIdAttribute(1)]
            get;
            [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispIdAttribute(1)]
            set;
        }

        /// <summary>
        /// Declared with both a getter and a setter under dispatch ID 2, so a caller may write this
        /// flag as well as read it. What a write does is decided by the native object.
        /// </summary>
        [DispIdAttribute(2)]
        public virtual extern bool WatchdogTimedOut {
            [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispIdAttribute(2)]
            get;
            [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispIdAttribute(2)]
            set;
        }

        /// <summary>
        /// A bool property on ID 3. It travels as a COM boolean and arrives in managed code as true
        /// or false.
        /// </summary>
        [DispIdAttribute(3)]
        public virtual extern bool WatchdogEnable {
            [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispIdAttribute(3)]
            get;
            [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispIdAttribute(3)]
            set;
        }

        /// <summary>
        /// Typed as WDOG_INTERVAL, so only that enum's integer values 0 to 3 are named. Because the
        /// enum is a plain int underneath, a cast can still pass any other integer through
        /// unchecked.
        /// </summary>
        [DispIdAttribute(4)]
        public virtual extern WDOG_INTERVAL WatchdogPeriod {
            [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispIdAttribute(4)]
            get;
            [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispIdAttribute(4)]
            set;
        }

        /// <summary>
        /// ID 5, read and write, bool. Like every member here, its effect lives entirely in the
        /// native object.
        /// </summary>
        [DispIdAttribute(5)]
        public virtual extern bool BackupEnable {
            [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispIdAttribute(5)]
            get;
            [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispIdAttribute(5)]
            set;
        }

        /// <summary>
        /// ID 6, read and write, bool. No managed code ties this flag to BackupEnable, so each one
        /// is set separately.
        /// </summary>
        [DispIdAttribute(6)]
        public virtual extern bool ChargeEnable {
            [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispIdAttribute(6)]
            get;
            [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispIdAttribute(6)]
            set;
        }

        /// <summary>
        /// PCISlot and PCIBus (IDs 7 and 8) are 16-bit shorts. A value outside the short range
        /// cannot be passed without an explicit cast that truncates it.
        /// </summary>
        [DispIdAttribute(7)]
        public virtual extern short PCISlot {
            [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispIdAttribute(7)]
            get;
            [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispIdAttribute(7)]
            set;
        }

        [DispIdAttribute(8)]
        public virtual extern short PCIBus {
            [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispIdAttribute(8)]
            get;
            [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispIdAttribute(8)]
            set;
        }

        /// <summary>
        /// BoardOpen has a setter as well as a getter on ID 9. Writing it is a native call like any
        /// other, with no managed check around it.
        /// </summary>
        [DispIdAttribute(9)]
        public virtual extern bool BoardOpen {
            [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispIdAttribute(9)]
            get;
            [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
            [DispIdAttribute(9)]
            set;
        }

        /// <summary>
        /// SpecialName and the get_ prefix, together with set_DIOEdge sharing ID 25, make this pair
        /// one COM property indexed by group. C# calls it as two methods: the index comes first and
        /// the new value last.
        /// </summary>
        [SpecialNameAttribute()]
        [DispIdAttribute(25)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short get_DIOEdge(DIOEXTGROUP_ENUM Group);

        /// <summary>
        /// In every set_ method in this class, p1 is the value being assigned and comes after the
        /// index arguments. Swapping them would send the index as the value.
        /// </summary>
        [SpecialNameAttribute()]
        [DispIdAttribute(25)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_DIOEdge(DIOEXTGROUP_ENUM Group, short p1);

        /// <summary>
        /// Adding a handler subscribes to the native object's _DS626Events connection point. The
        /// handler then runs whenever the object raises DIOEdgeCapture, with arguments set by the
        /// delegate type.
        /// </summary>
        public virtual extern event _DS626Events_DIOEdgeCaptureEventHandler DIOEdgeCapture;

        /// <summary>
        /// Like DIOEdgeCapture, this event's handler shape comes from
        /// _DS626Events_OverflowCaptureEventHandler. Removing the handler ends the subscription.
        /// </summary>
        public virtual extern event _DS626Events_OverflowCaptureEventHandler OverflowCapture;

        /// <summary>
        /// The third and last event on the source interface, with its handler type
        /// _DS626Events_IndexCaptureEventHandler.
        /// </summary>
        public virtual extern event _DS626Events_IndexCaptureEventHandler IndexCapture;

        /// <summary>
        /// Returns an int straight from the native object. Nothing in this class reads or clears
        /// it.
        /// </summary>
        [DispIdAttribute(10)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern int GetErrors();

        /// <summary>
        /// GetDllVersion and GetDriverVersion (IDs 11 and 12) each return a raw int. Any unpacking
        /// into parts is left to the caller.
        /// </summary>
        [DispIdAttribute(11)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern int GetDllVersion();

        [DispIdAttribute(12)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern int GetDriverVersion();

        /// <summary>
        /// Takes a group enum and two shorts and returns nothing. Any readback goes through
        /// DIOCapEnableGet on ID 14 for the same group.
        /// </summary>
        [DispIdAttribute(13)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void DIOCapEnableSet(DIOEXTGROUP_ENUM Group, short Chans, short Enable);

        [DispIdAttribute(14)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short DIOCapEnableGet(DIOEXTGROUP_ENUM Group);

        /// <summary>
        /// A read-only per-group query with no matching setter.
        /// </summary>
        [DispIdAttribute(15)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short DIOCapStatus(DIOEXTGROUP_ENUM Group);
        
        /// <summary>
        /// An indexed property on ID 26, keyed by DIOEXTGROUP_ENUM like DIOEdge. It reads and
        /// writes a short per group.
        /// </summary>
        [SpecialNameAttribute()]
        [DispIdAttribute(26)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short get_DIOIntEnable(DIOEXTGROUP_ENUM Group);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(26)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_DIOIntEnable(DIOEXTGROUP_ENUM Group, short p1);

        /// <summary>
        /// Takes a COUNTER_CHAN and returns a full int. By contrast, most counter settings below
        /// travel as shorts or enums.
        /// </summary>
        [DispIdAttribute(16)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern int CounterReadLatch(COUNTER_CHAN Chan);

        [DispIdAttribute(17)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void CounterResetCapFlags(COUNTER_CHAN Chan);

        /// <summary>
        /// Takes no channel, so it returns one short covering whatever the native object reports at
        /// once.
        /// </summary>
        [DispIdAttribute(18)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short CounterCapStatus();

        /// <summary>
        /// No arguments and no result. The call only triggers an action in the native object.
        /// </summary>
        [DispIdAttribute(19)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void WatchdogReset();
        
        /// <summary>
        /// An indexed property keyed by SlotNum on ID 27. A caller sets each slot with its own
        /// set_ADCPollList call.
        /// </summary>
        [SpecialNameAttribute()]
        [DispIdAttribute(27)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short get_ADCPollList(short SlotNum);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(27)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_ADCPollList(short SlotNum, short p1);

        /// <summary>
        /// The by-ref short gives the native side a reference to one short and carries no length.
        /// How many values it reads or writes from that position is set by the native
        /// implementation.
        /// </summary>
        [DispIdAttribute(20)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void ADCExecutePollList(ref short DataBuf);
        
        /// <summary>
        /// The DAC setpoint is an indexed property on ID 28, with the channel as a short index and
        /// the value as a short.
        /// </summary>
        [SpecialNameAttribute()]
        [DispIdAttribute(28)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short get_DACSetpoint(short Chan);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(28)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_DACSetpoint(short Chan, short p1);

        /// <summary>
        /// Resets by a short channel number, unlike the group-keyed capture methods above.
        /// </summary>
        [DispIdAttribute(21)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void DIOCapReset(short Chan);
        
        /// <summary>
        /// DIOMode is indexed by channel on ID 29 and can be read and written.
        /// </summary>
        [SpecialNameAttribute()]
        [DispIdAttribute(29)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short get_DIOMode(short Chan);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(29)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_DIOMode(short Chan, short p1);
        
        /// <summary>
        /// Has only a getter on ID 30, so the channel's value can be read but not written through
        /// this name. Writing goes through DIOWriteChan on ID 48.
        /// </summary>
        [SpecialNameAttribute()]
        [DispIdAttribute(30)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short get_DIOReadChan(short Chan);
        
        /// <summary>
        /// This starts a run of counter properties on IDs 31 to 41, each indexed by COUNTER_CHAN.
        /// Each one is typed by its own enum, so the marshaled value is that enum's underlying int.
        /// </summary>
        [SpecialNameAttribute()]
        [DispIdAttribute(31)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern LATCHSRC_ENUM get_CounterLatchSource(COUNTER_CHAN Chan);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(31)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_CounterLatchSource(COUNTER_CHAN Chan, LATCHSRC_ENUM p1);
        
        /// <summary>
        /// Unlike its neighbours, CounterMode uses a plain short for its value instead of an enum.
        /// </summary>
        [SpecialNameAttribute()]
        [DispIdAttribute(32)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short get_CounterMode(COUNTER_CHAN Chan);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(32)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_CounterMode(COUNTER_CHAN Chan, short p1);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(33)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern CLKENAB_ENUM get_CounterEnable(COUNTER_CHAN Chan);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(33)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_CounterEnable(COUNTER_CHAN Chan, CLKENAB_ENUM p1);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(34)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern LOADSRC_ENUM get_CounterLoadTrig(COUNTER_CHAN Chan);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(34)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_CounterLoadTrig(COUNTER_CHAN Chan, LOADSRC_ENUM p1);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(35)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern INTSRC_ENUM get_CounterIntSource(COUNTER_CHAN Chan);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(35)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_CounterIntSource(COUNTER_CHAN Chan, INTSRC_ENUM p1);

        /// <summary>
        /// A method rather than a property. It acts on one counter channel and returns nothing.
        /// </summary>
        [DispIdAttribute(22)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void CounterSoftIndex(COUNTER_CHAN Chan);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(36)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern INDXPOL_ENUM get_CounterIndexPol(COUNTER_CHAN Chan);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(36)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_CounterIndexPol(COUNTER_CHAN Chan, INDXPOL_ENUM p1);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(37)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern INDXSRC_ENUM get_CounterIndexSrc(COUNTER_CHAN Chan);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(37)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_CounterIndexSrc(COUNTER_CHAN Chan, INDXSRC_ENUM p1);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(38)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern CLKSRC_ENUM get_CounterClkSrc(COUNTER_CHAN Chan);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(38)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_CounterClkSrc(COUNTER_CHAN Chan, CLKSRC_ENUM p1);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(39)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern CLKPOL_ENUM get_CounterClkPol(COUNTER_CHAN Chan);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(39)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_CounterClkPol(COUNTER_CHAN Chan, CLKPOL_ENUM p1);
        
        /// <summary>
        /// Write-only: ID 40 has a setter taking an int but no getter, so the preload value cannot
        /// be read back through this class.
        /// </summary>
        [SpecialNameAttribute()]
        [DispIdAttribute(40)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_CounterPreloadVal(COUNTER_CHAN Chan, int p1);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(41)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern CLKMULT_ENUM get_CounterClkMult(COUNTER_CHAN Chan);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(41)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_CounterClkMult(COUNTER_CHAN Chan, CLKMULT_ENUM p1);
        
        /// <summary>
        /// IDs 42 to 44 are per-channel bool properties indexed by a short channel. The group-keyed
        /// members above handle the same area a whole group at a time.
        /// </summary>
        [SpecialNameAttribute()]
        [DispIdAttribute(42)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool get_DIOChanEdge(short Chan);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(42)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_DIOChanEdge(short Chan, bool p1);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(43)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool get_DIOChanCapEnable(short Chan);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(43)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_DIOChanCapEnable(short Chan, bool p1);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(44)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool get_DIOChanIntEnable(short Chan);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(44)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_DIOChanIntEnable(short Chan, bool p1);
        
        /// <summary>
        /// Read-only status per channel on ID 45, with no setter declared.
        /// </summary>
        [SpecialNameAttribute()]
        [DispIdAttribute(45)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern bool get_DIOChanCapStatus(short Chan);
        
        /// <summary>
        /// IDs 46 and 47 are read-only per-counter shorts with no setters.
        /// </summary>
        [SpecialNameAttribute()]
        [DispIdAttribute(46)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short get_CounterIndexCaptured(COUNTER_CHAN Chan);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(47)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short get_CounterOverflowCaptured(COUNTER_CHAN Chan);
        
        /// <summary>
        /// Readable and writable per channel on ID 48, unlike get_DIOReadChan, which only reads.
        /// </summary>
        [SpecialNameAttribute()]
        [DispIdAttribute(48)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short get_DIOWriteChan(short Chan);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(48)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_DIOWriteChan(short Chan, short p1);
        
        /// <summary>
        /// DIOGroupWrite on ID 49 has both accessors. Its index parameter is named Chan, although
        /// the property names a group.
        /// </summary>
        [SpecialNameAttribute()]
        [DispIdAttribute(49)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short get_DIOGroupWrite(short Chan);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(49)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_DIOGroupWrite(short Chan, short p1);
        
        /// <summary>
        /// Read-only on ID 50, with the same short index as DIOGroupWrite.
        /// </summary>
        [SpecialNameAttribute()]
        [DispIdAttribute(50)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short get_DIOGroupRead(short Chan);

        /// <summary>
        /// Takes nothing and returns nothing. ADCWaitDone and ADCExecutePollList are the only
        /// members here that accept a data buffer.
        /// </summary>
        [DispIdAttribute(23)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void ADCStart();

        /// <summary>
        /// Shares ADCExecutePollList's by-ref short buffer form, so the same rule applies: the
        /// native object, not this signature, decides how much of it is used.
        /// </summary>
        [DispIdAttribute(24)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void ADCWaitDone(ref short DataBuf);
        
        /// <summary>
        /// EEPROM is indexed by a short Address on ID 51, and a write passes the address first and
        /// the value as p1.
        /// </summary>
        [SpecialNameAttribute()]
        [DispIdAttribute(51)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short get_EEPROM(short Address);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(51)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_EEPROM(short Address, short p1);
        
        /// <summary>
        /// The last indexed property, on ID 52, keyed by a short channel. It reads and writes short
        /// setpoints.
        /// </summary>
        [SpecialNameAttribute()]
        [DispIdAttribute(52)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern short get_TrimDacSetpoint(short Chan);
        
        [SpecialNameAttribute()]
        [DispIdAttribute(52)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void set_TrimDacSetpoint(short Chan, short p1);
    }
    
    /// <summary>
    /// The Guid ties this enum to its entry in the COM type library. Its explicit values are what
    /// cross to the native object whenever WatchdogPeriod is read or set.
    /// </summary>
    [GuidAttribute("A2859E37-CF1D-42C6-89EE-D9A8D4649816")]
    public enum WDOG_INTERVAL {
        
        /// <summary>
        /// Fixed at 0. Because every member's value is written out, reordering the names would not
        /// change what is sent.
        /// </summary>
        WDog_EighthSecond = 0,
        
        /// <summary>
        /// Fixed at 1.
        /// </summary>
        WDog_HalfSecond = 1,
        
        /// <summary>
        /// Fixed at 2.
        /// </summary>
        WDog_OneSecond = 2,
        
        /// <summary>
        /// Fixed at 3, the highest value named.
        /// </summary>
        WDog_TenSeconds = 3,
    }
}
