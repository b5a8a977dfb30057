/*
 * Declares the dispatch interface through which .NET code works an S626 COM object: board-wide
 * properties, per-group and per-channel DIO settings, counter setup and status, ADC poll-list
 * runs, DAC and trim DAC setpoints and EEPROM words. Every call goes through IDispatch and reaches
 * the object's member by its DispId, so the DispId attributes are the binding contract and the
 * order of declarations carries no meaning. Properties that take an argument are written as
 * get_/set_ method pairs marked SpecialName that share one DispId, because C# cannot declare named
 * indexed properties.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Runtime.CompilerServices;
using System.Runtime.Versioning;

namespace S626Lib {
  /// <summary>
  /// ComImport with a Guid makes this a description of an existing COM interface, not a new type to
  /// implement. InterfaceIsIDispatch means calls are dispatched by DispId rather than through
  /// vtable slots, and FHidden marks the interface as hidden in the type library.
  /// </summary>
  [ComImport]
  [Guid("D94A1707-CC69-4F0C-8115-27E638B4D876")]
  [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
  [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
  public interface _DS626 {
    /// <summary>
    /// Board-wide properties, each a get/set pair on one DispId.
    /// </summary>
    [DispId(1)]
    short InterruptEnable {
      // Each accessor repeats the property's DispId, so a read is sent as a property get and a
      // write as a property put on the same member.
      [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
      [DispId(1)]
      get;
      [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
      [DispId(1)]
      set;
    }
    /// <summary>
    /// WatchdogTimedOut has a setter as well as a getter, so the interface lets callers write it,
    /// not only poll it.
    /// </summary>
    [DispId(2)]
    bool WatchdogTimedOut {
      [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
      [DispId(2)]
      get;
      [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
      [DispId(2)]
      set;
    }
    [DispId(3)]
    bool WatchdogEnable {
      [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
      [DispId(3)]
      get;
      [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
      [DispId(3)]
      set;
    }
    /// <summary>
    /// WatchdogPeriod travels as the WDOG_INTERVAL enum, so what reaches the object is that enum's
    /// underlying integer. A cast value outside the enum's named members is not stopped on this
    /// side.
    /// </summary>
    [DispId(4)]
    WDOG_INTERVAL WatchdogPeriod {
      [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
      [DispId(4)]
      get;
      [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
      [DispId(4)]
      set;
    }
    [DispId(5)]
    bool BackupEnable {
      [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
      [DispId(5)]
      get;
      [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
      [DispId(5)]
      set;
    }
    [DispId(6)]
    bool ChargeEnable {
      [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
      [DispId(6)]
      get;
      [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
      [DispId(6)]
      set;
    }
    /// <summary>
    /// PCISlot and PCIBus are both readable and writable shorts; the interface puts no range on
    /// either.
    /// </summary>
    [DispId(7)]
    short PCISlot {
      [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
      [DispId(7)]
      get;
      [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
      [DispId(7)]
      set;
    }
    [DispId(8)]
    short PCIBus {
      [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
      [DispId(8)]
      get;
      [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
      [DispId(8)]
      set;
    }
    /// <summary>
    /// BoardOpen is a settable bool like the other board flags, so opening state is exposed as a
    /// property rather than through separate methods.
    /// </summary>
    [DispId(9)]
    bool BoardOpen {
      [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
      [DispId(9)]
      get;
      [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
      [DispId(9)]
      set;
    }
    /// <summary>
    /// Group-wide edge selection, a 16-bit mask of a group's channels; the getter and setter share
    /// DispId 25.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(25)]
    short get_DIOEdge(DIOEXTGROUP_ENUM Group);
    /// <summary>
    /// The index argument comes first and the new value last as p1, which is the order a property
    /// put with an index uses. Swapping them would send the mask as the group.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(25)]
    void set_DIOEdge(DIOEXTGROUP_ENUM Group, short p1);
    /// <summary>
    /// Plain methods take DispIds 10 to 24 and indexed properties take 25 to 52, interleaved in
    /// declaration order. A member added here must use a DispId the object really exposes, not just
    /// the next free number.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(10)]
    int GetErrors();
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(11)]
    int GetDllVersion();
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(12)]
    int GetDriverVersion();
    /// <summary>
    /// Capture enabling is a plain three-argument method paired with DIOCapEnableGet, so it has two
    /// DispIds, 13 and 14, instead of one shared DispId like DIOEdge and DIOIntEnable.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(13)]
    void DIOCapEnableSet(DIOEXTGROUP_ENUM Group, short Chans, short Enable);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(14)]
    short DIOCapEnableGet(DIOEXTGROUP_ENUM Group);
    /// <summary>
    /// DIOCapStatus is a read-only method; nothing on this interface writes a group's capture
    /// status.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(15)]
    short DIOCapStatus(DIOEXTGROUP_ENUM Group);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(26)]
    short get_DIOIntEnable(DIOEXTGROUP_ENUM Group);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(26)]
    void set_DIOIntEnable(DIOEXTGROUP_ENUM Group, short p1);
    /// <summary>
    /// CounterReadLatch returns a 32-bit int, wider than the short used by most other counter
    /// members.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(16)]
    int CounterReadLatch(COUNTER_CHAN Chan);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(17)]
    void CounterResetCapFlags(COUNTER_CHAN Chan);
    /// <summary>
    /// CounterCapStatus takes no channel argument, unlike the per-channel counter members around
    /// it.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(18)]
    short CounterCapStatus();
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(19)]
    void WatchdogReset();
    /// <summary>
    /// ADCPollList is indexed by SlotNum, so each slot of the list is read or written one short at
    /// a time.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(27)]
    short get_ADCPollList(short SlotNum);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(27)]
    void set_ADCPollList(short SlotNum, short p1);
    /// <summary>
    /// DataBuf is passed by reference, so the object can write its result into the caller's
    /// variable instead of returning it.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(20)]
    void ADCExecutePollList(ref short DataBuf);
    /// <summary>
    /// DACSetpoint is indexed by a short channel and carries a short value both ways.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(28)]
    short get_DACSetpoint(short Chan);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(28)]
    void set_DACSetpoint(short Chan, short p1);
    /// <summary>
    /// DIOCapReset works on one channel given as a short, while the capture enable calls above take
    /// a DIOEXTGROUP_ENUM group.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(21)]
    void DIOCapReset(short Chan);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(29)]
    short get_DIOMode(short Chan);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(29)]
    void set_DIOMode(short Chan, short p1);
    /// <summary>
    /// DIOReadChan has only a getter; no set_ method uses DispId 30.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(30)]
    short get_DIOReadChan(short Chan);
    /// <summary>
    /// From here the counter properties use COUNTER_CHAN as the index and typed enums as the value,
    /// so each getter returns the enum and each setter's p1 takes it.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(31)]
    LATCHSRC_ENUM get_CounterLatchSource(COUNTER_CHAN Chan);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(31)]
    void set_CounterLatchSource(COUNTER_CHAN Chan, LATCHSRC_ENUM p1);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(32)]
    short get_CounterMode(COUNTER_CHAN Chan);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(32)]
    void set_CounterMode(COUNTER_CHAN Chan, short p1);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(33)]
    CLKENAB_ENUM get_CounterEnable(COUNTER_CHAN Chan);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(33)]
    void set_CounterEnable(COUNTER_CHAN Chan, CLKENAB_ENUM p1);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(34)]
    LOADSRC_ENUM get_CounterLoadTrig(COUNTER_CHAN Chan);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(34)]
    void set_CounterLoadTrig(COUNTER_CHAN Chan, LOADSRC_ENUM p1);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(35)]
    INTSRC_ENUM get_CounterIntSource(COUNTER_CHAN Chan);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(35)]
    void set_CounterIntSource(COUNTER_CHAN Chan, INTSRC_ENUM p1);
    /// <summary>
    /// CounterSoftIndex is a plain method with DispId 22 placed among the counter properties; it
    /// returns nothing.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(22)]
    void CounterSoftIndex(COUNTER_CHAN Chan);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(36)]
    INDXPOL_ENUM get_CounterIndexPol(COUNTER_CHAN Chan);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(36)]
    void set_CounterIndexPol(COUNTER_CHAN Chan, INDXPOL_ENUM p1);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(37)]
    INDXSRC_ENUM get_CounterIndexSrc(COUNTER_CHAN Chan);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(37)]
    void set_CounterIndexSrc(COUNTER_CHAN Chan, INDXSRC_ENUM p1);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(38)]
    CLKSRC_ENUM get_CounterClkSrc(COUNTER_CHAN Chan);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(38)]
    void set_CounterClkSrc(COUNTER_CHAN Chan, CLKSRC_ENUM p1);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(39)]
    CLKPOL_ENUM get_CounterClkPol(COUNTER_CHAN Chan);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(39)]
    void set_CounterClkPol(COUNTER_CHAN Chan, CLKPOL_ENUM p1);
    /// <summary>
    /// CounterPreloadVal has a setter only, and its value is a 32-bit int, matching the width
    /// CounterReadLatch returns.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(40)]
    void set_CounterPreloadVal(COUNTER_CHAN Chan, int p1);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(41)]
    CLKMULT_ENUM get_CounterClkMult(COUNTER_CHAN Chan);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(41)]
    void set_CounterClkMult(COUNTER_CHAN Chan, CLKMULT_ENUM p1);
    /// <summary>
    /// The DIOChan properties below take a single short channel and a bool, where the group
    /// properties above take a group and a short value.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(42)]
    bool get_DIOChanEdge(short Chan);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(42)]
    void set_DIOChanEdge(short Chan, bool p1);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(43)]
    bool get_DIOChanCapEnable(short Chan);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(43)]
    void set_DIOChanCapEnable(short Chan, bool p1);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(44)]
    bool get_DIOChanIntEnable(short Chan);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(44)]
    void set_DIOChanIntEnable(short Chan, bool p1);
    /// <summary>
    /// DIOChanCapStatus has only a getter; no set_ method uses DispId 45.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(45)]
    bool get_DIOChanCapStatus(short Chan);
    /// <summary>
    /// CounterIndexCaptured and CounterOverflowCaptured are read-only and return short rather than
    /// bool.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(46)]
    short get_CounterIndexCaptured(COUNTER_CHAN Chan);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(47)]
    short get_CounterOverflowCaptured(COUNTER_CHAN Chan);
    /// <summary>
    /// DIOWriteChan is readable as well as writable, so callers can read back the value last set on
    /// a channel.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(48)]
    short get_DIOWriteChan(short Chan);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(48)]
    void set_DIOWriteChan(short Chan, short p1);
    /// <summary>
    /// DIOGroupWrite is indexed by a short named Chan, not by DIOEXTGROUP_ENUM like the other group
    /// members.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(49)]
    short get_DIOGroupWrite(short Chan);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(49)]
    void set_DIOGroupWrite(short Chan, short p1);
    /// <summary>
    /// DIOGroupRead has only a getter; no set_ method uses DispId 50.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(50)]
    short get_DIOGroupRead(short Chan);
    /// <summary>
    /// ADCStart takes no arguments and returns nothing; results come back only through ADCWaitDone
    /// or ADCExecutePollList.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(23)]
    void ADCStart();
    /// <summary>
    /// Like ADCExecutePollList, ADCWaitDone hands its result back through the by-reference DataBuf.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [DispId(24)]
    void ADCWaitDone(ref short DataBuf);
    /// <summary>
    /// EEPROM is indexed by a short Address and is writable through set_EEPROM as well as readable.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(51)]
    short get_EEPROM(short Address);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(51)]
    void set_EEPROM(short Address, short p1);
    /// <summary>
    /// TrimDacSetpoint uses DispId 52, the highest on this interface, and follows the same short
    /// index and short value pattern as DACSetpoint.
    /// </summary>
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(52)]
    short get_TrimDacSetpoint(short Chan);
    [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
    [SpecialName]
    [DispId(52)]
    void set_TrimDacSetpoint(short Chan, short p1);
  }
}
