// Stand-in for the data-acquisition board and its control (a device: not rebuilt). It keeps what
// it is told and computes its answers from that: one board at PCI bus 1, slot 4, 48 digital
// channels whose outputs loop back to the inputs, an ADC that reads the DAC outputs, the EEPROM,
// the watchdog and six timer-clockable counters. Its events go to the sinks advised on its
// connection point for S626Lib._DS626Events, on the thread of the call that caused them.
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using S626Lib;

namespace Stubs
{
    [Guid("5968143E-794F-4B21-95B3-1E606B8B5463")]
    public class S626Board : _DS626, IConnectionPointContainer, IConnectionPoint
    {
        private const short Bus = 1, Slot = 4;
        private const int ErrOpen = 1;
        private const int CounterMax = 0xFFFFFF;
        private static readonly double[] WatchdogSeconds = { 0.125, 0.5, 1, 10 };

        private readonly Dictionary<int, _DS626Events> sinks = new Dictionary<int, _DS626Events>();
        private int nextCookie = 1;
        private readonly Stopwatch clock = Stopwatch.StartNew();

        private bool open;
        private short bus, slot;
        private int errors;
        private short interruptEnable;

        private readonly bool[] output = new bool[48];
        private readonly bool[] edgeFalling = new bool[40];
        private readonly bool[] capEnable = new bool[40];
        private readonly bool[] capStatus = new bool[40];
        private readonly bool[] intEnable = new bool[40];
        private readonly short[] dioMode = new short[48];

        private readonly short[] pollList = new short[16];
        private readonly short[] started = new short[16];
        private int startedCount;
        private readonly short[] dac = new short[4];
        private readonly short[] trimDac = new short[12];
        private readonly byte[] eeprom = new byte[128];

        private bool backup, charge;
        private bool watchdogEnable, watchdogTimedOut;
        private WDOG_INTERVAL watchdogPeriod;
        private double watchdogStart;

        private readonly Counter[] counters = new Counter[6];
        private double lastUpdate;

        private class Counter
        {
            public LATCHSRC_ENUM LatchSource;
            public short Mode;
            public CLKENAB_ENUM Enable;
            public LOADSRC_ENUM LoadTrig;
            public INTSRC_ENUM IntSource;
            public INDXPOL_ENUM IndexPol;
            public INDXSRC_ENUM IndexSrc;
            public CLKSRC_ENUM ClkSrc;
            public CLKPOL_ENUM ClkPol;
            public CLKMULT_ENUM ClkMult;
            public int Preload;
            public long Count;
            public bool IndexCaptured, OverflowCaptured;
        }

        public S626Board()
        {
            for (int i = 0; i < counters.Length; i++) counters[i] = new Counter();
            // The board's identity, which writes do not change.
            eeprom[0] = 0x26; eeprom[1] = 0x06; eeprom[2] = 0x34; eeprom[3] = 0x12;
        }

        private double Now
        {
            get { return clock.Elapsed.TotalSeconds; }
        }

        /// <summary>Brings the timer-clocked counters and the watchdog up to the present.</summary>
        private void Update()
        {
            double now = Now;
            // Simulated time passes only here, at 20 million ticks a second. The counters
            // therefore move, and overflow events fire, only while some member of this class is
            // running, whereas the real board's counters run on their own. For example, an Update
            // 0.1 s after the previous one adds 2,000,000 ticks.
            long ticks = (long)(now * 20e6) - (long)(lastUpdate * 20e6);
            lastUpdate = now;
            for (int chan = 0; chan < counters.Length; chan++)
            {
                Counter c = counters[chan];
                // Only the clock source and the load trigger steer counting here. Enable, mode,
                // index and clock polarity or multiplier settings are stored but never applied, so
                // a timer-clocked counter counts up even when disabled, which the real board's
                // clock enable would stop.
                if (c.ClkSrc != CLKSRC_ENUM.ClkSrc_Timer || ticks <= 0) continue;
                long count = c.Count + ticks;
                if (count <= CounterMax)
                {
                    c.Count = count;
                    continue;
                }
                long reload = c.LoadTrig == LOADSRC_ENUM.Load_OnMyOverflow ? c.Preload : 0;
                // Ticks past the first wrap run from the reload value, wrapping again each period.
                c.Count = reload + (count - CounterMax - 1) % (CounterMax + 1 - reload);
                c.OverflowCaptured = true;
                if (Interrupts(c.IntSource, INTSRC_ENUM.IntSrc_Overflow)) Raise(s => s.OverflowCapture((short)chan));
            }
            if (watchdogEnable && now - watchdogStart > WatchdogSeconds[(int)watchdogPeriod]) watchdogTimedOut = true;
        }

        private bool Interrupts(INTSRC_ENUM source, INTSRC_ENUM kind)
        {
            return interruptEnable != 0 && (source == kind || source == INTSRC_ENUM.IntSrc_IndexOrOverflow);
        }

        private void Raise(Action<_DS626Events> notify)
        {
            foreach (_DS626Events sink in new List<_DS626Events>(sinks.Values)) notify(sink);
        }

        // Board

        public bool BoardOpen
        {
            get { Update(); return open; }
            set
            {
                Update();
                if (!value)
                {
                    open = false;
                }
                else if ((bus == 0 && slot == 0) || (bus == Bus && slot == Slot))
                {
                    open = true;
                    bus = Bus;
                    slot = Slot;
                    errors = 0;
                }
                else
                {
                    errors |= ErrOpen;
                }
            }
        }

        public short PCIBus
        {
            get { Update(); return bus; }
            set { Update(); bus = value; }
        }

        public short PCISlot
        {
            get { Update(); return slot; }
            set { Update(); slot = value; }
        }

        public int GetErrors()
        {
            Update();
            return errors;
        }

        public int GetDllVersion()
        {
            Update();
            // Both versions are fixed: this one always, and the driver version is 100 only while
            // the board is open. The real control reports the versions of the installed DLL and
            // driver.
            return 0x010000;
        }

        public int GetDriverVersion()
        {
            Update();
            return open ? 100 : 0;
        }

        public short InterruptEnable
        {
            get { Update(); return interruptEnable; }
            set { Update(); interruptEnable = value; }
        }

        public bool BackupEnable
        {
            get { Update(); return backup; }
            set { Update(); backup = value; }
        }

        public bool ChargeEnable
        {
            get { Update(); return charge; }
            set { Update(); charge = value; }
        }

        // Digital I/O

        private void WriteChan(int chan, bool value)
        {
            bool old = output[chan];
            output[chan] = value;
            // Edges are captured only from this stub's own writes to channels 0 to 39, whereas the
            // real board captures edges of the signal at the pin, whatever drives it. A write of 1
            // counts as a rising edge, so it is caught only while that channel's edgeFalling flag
            // is false.
            if (chan >= 40 || old == value || value == edgeFalling[chan] || !capEnable[chan]) return;
            capStatus[chan] = true;
            if (intEnable[chan] && interruptEnable != 0) Raise(s => s.DIOEdgeCapture((short)chan));
        }

        private static short Mask(bool[] flags, int group)
        {
            int mask = 0;
            for (int bit = 0; bit < 16 && group * 16 + bit < flags.Length; bit++)
            {
                if (flags[group * 16 + bit]) mask |= 1 << bit;
            }
            return (short)mask;
        }

        private static void SetMask(bool[] flags, int group, int chans, bool value)
        {
            for (int bit = 0; bit < 16 && group * 16 + bit < flags.Length; bit++)
            {
                if ((chans & (1 << bit)) != 0) flags[group * 16 + bit] = value;
            }
        }

        public short get_DIOWriteChan(short Chan)
        {
            Update();
            return (short)(output[Chan] ? 1 : 0);
        }

        public void set_DIOWriteChan(short Chan, short p1)
        {
            Update();
            WriteChan(Chan, p1 != 0);
        }

        public short get_DIOReadChan(short Chan)
        {
            return get_DIOWriteChan(Chan);
        }

        public short get_DIOGroupWrite(short Chan)
        {
            Update();
            return Mask(output, Chan);
        }

        public void set_DIOGroupWrite(short Chan, short p1)
        {
            Update();
            for (int bit = 0; bit < 16; bit++) WriteChan(Chan * 16 + bit, (p1 & (1 << bit)) != 0);
        }

        public short get_DIOGroupRead(short Chan)
        {
            return get_DIOGroupWrite(Chan);
        }

        public bool get_DIOChanEdge(short Chan) { Update(); return edgeFalling[Chan]; }
        public void set_DIOChanEdge(short Chan, bool p1) { Update(); edgeFalling[Chan] = p1; }
        public bool get_DIOChanCapEnable(short Chan) { Update(); return capEnable[Chan]; }
        public void set_DIOChanCapEnable(short Chan, bool p1) { Update(); capEnable[Chan] = p1; }
        public bool get_DIOChanIntEnable(short Chan) { Update(); return intEnable[Chan]; }
        public void set_DIOChanIntEnable(short Chan, bool p1) { Update(); intEnable[Chan] = p1; }
        public bool get_DIOChanCapStatus(short Chan) { Update(); return capStatus[Chan]; }
        public void DIOCapReset(short Chan) { Update(); capStatus[Chan] = false; }

        public void DIOCapEnableSet(DIOEXTGROUP_ENUM Group, short Chans, short Enable)
        {
            Update();
            SetMask(capEnable, (int)Group, Chans, Enable != 0);
        }

        public short DIOCapEnableGet(DIOEXTGROUP_ENUM Group) { Update(); return Mask(capEnable, (int)Group); }
        public short DIOCapStatus(DIOEXTGROUP_ENUM Group) { Update(); return Mask(capStatus, (int)Group); }
        public short get_DIOIntEnable(DIOEXTGROUP_ENUM Group) { Update(); return Mask(intEnable, (int)Group); }

        public void set_DIOIntEnable(DIOEXTGROUP_ENUM Group, short p1)
        {
            Update();
            SetMask(intEnable, (int)Group, 0xFFFF, false);
            SetMask(intEnable, (int)Group, p1, true);
        }

        public short get_DIOEdge(DIOEXTGROUP_ENUM Group) { Update(); return Mask(edgeFalling, (int)Group); }

        public void set_DIOEdge(DIOEXTGROUP_ENUM Group, short p1)
        {
            Update();
            SetMask(edgeFalling, (int)Group, 0xFFFF, false);
            SetMask(edgeFalling, (int)Group, p1, true);
        }

        public short get_DIOMode(short Chan) { Update(); return dioMode[Chan]; }
        public void set_DIOMode(short Chan, short p1) { Update(); dioMode[Chan] = p1; }

        // Analog

        public short get_ADCPollList(short SlotNum) { Update(); return pollList[SlotNum]; }
        public void set_ADCPollList(short SlotNum, short p1) { Update(); pollList[SlotNum] = p1; }
        public short get_DACSetpoint(short Chan) { Update(); return dac[Chan]; }
        public void set_DACSetpoint(short Chan, short p1) { Update(); dac[Chan] = p1; }
        public short get_TrimDacSetpoint(short Chan) { Update(); return trimDac[Chan]; }
        public void set_TrimDacSetpoint(short Chan, short p1) { Update(); trimDac[Chan] = p1; }

        /// <summary>Converts the poll list up to and including its end-of-list slot.</summary>
        private int Convert(short[] results)
        {
            int slot = 0;
            while (slot < 16)
            {
                int entry = pollList[slot];
                // Instead of digitizing an input, each entry reads the setpoint of DAC (entry &
                // 0xF) % 4. Setpoint 8191 is 10 V and gives 32767. Setpoint 4096 is about 5 V: it
                // gives 16385 with range 10, and 32769 clamped to 32767 with range 5 (bit 4 set).
                double volts = dac[(entry & 0xF) % 4] / 8191.0 * 10;
                double range = (entry & 0x10) != 0 ? 5 : 10;
                results[slot] = (short)Math.Max(-32767, Math.Min(32767, Math.Round(volts / range * 32767)));
                slot++;
                if ((entry & 0x80) != 0) break;
            }
            return slot;
        }

        private static unsafe void CopyOut(short[] results, int count, ref short DataBuf)
        {
            fixed (short* buffer = &DataBuf)
            {
                for (int i = 0; i < count; i++) buffer[i] = results[i];
            }
        }

        public void ADCExecutePollList(ref short DataBuf)
        {
            Update();
            short[] results = new short[16];
            CopyOut(results, Convert(results), ref DataBuf);
        }

        public void ADCStart()
        {
            Update();
            // The whole conversion happens here and ADCWaitDone only copies the result out,
            // whereas the real board converts after ADCStart and ADCWaitDone waits for it to
            // finish.
            startedCount = Convert(started);
        }

        public void ADCWaitDone(ref short DataBuf)
        {
            Update();
            CopyOut(started, startedCount, ref DataBuf);
        }

        public short get_EEPROM(short Address) { Update(); return eeprom[Address]; }

        public void set_EEPROM(short Address, short p1)
        {
            Update();
            if (Address > 3) eeprom[Address] = (byte)p1;
        }

        // Watchdog

        public bool WatchdogEnable
        {
            get { Update(); return watchdogEnable; }
            set
            {
                Update();
                if (value && !watchdogEnable) watchdogStart = Now;
                watchdogEnable = value;
            }
        }

        public WDOG_INTERVAL WatchdogPeriod
        {
            get { Update(); return watchdogPeriod; }
            set { Update(); watchdogPeriod = value; }
        }

        public bool WatchdogTimedOut
        {
            get { Update(); return watchdogTimedOut; }
            set { Update(); watchdogTimedOut = value; }
        }

        public void WatchdogReset()
        {
            Update();
            watchdogTimedOut = false;
            watchdogStart = Now;
        }

        // Counters

        private Counter C(COUNTER_CHAN Chan)
        {
            Update();
            return counters[(int)Chan];
        }

        public LATCHSRC_ENUM get_CounterLatchSource(COUNTER_CHAN Chan) { return C(Chan).LatchSource; }
        public void set_CounterLatchSource(COUNTER_CHAN Chan, LATCHSRC_ENUM p1) { C(Chan).LatchSource = p1; }
        public short get_CounterMode(COUNTER_CHAN Chan) { return C(Chan).Mode; }
        public void set_CounterMode(COUNTER_CHAN Chan, short p1) { C(Chan).Mode = p1; }
        public CLKENAB_ENUM get_CounterEnable(COUNTER_CHAN Chan) { return C(Chan).Enable; }
        public void set_CounterEnable(COUNTER_CHAN Chan, CLKENAB_ENUM p1) { C(Chan).Enable = p1; }
        public LOADSRC_ENUM get_CounterLoadTrig(COUNTER_CHAN Chan) { return C(Chan).LoadTrig; }
        public void set_CounterLoadTrig(COUNTER_CHAN Chan, LOADSRC_ENUM p1) { C(Chan).LoadTrig = p1; }
        public INTSRC_ENUM get_CounterIntSource(COUNTER_CHAN Chan) { return C(Chan).IntSource; }
        public void set_CounterIntSource(COUNTER_CHAN Chan, INTSRC_ENUM p1) { C(Chan).IntSource = p1; }
        public INDXPOL_ENUM get_CounterIndexPol(COUNTER_CHAN Chan) { return C(Chan).IndexPol; }
        public void set_CounterIndexPol(COUNTER_CHAN Chan, INDXPOL_ENUM p1) { C(Chan).IndexPol = p1; }
        public INDXSRC_ENUM get_CounterIndexSrc(COUNTER_CHAN Chan) { return C(Chan).IndexSrc; }
        public void set_CounterIndexSrc(COUNTER_CHAN Chan, INDXSRC_ENUM p1) { C(Chan).IndexSrc = p1; }
        public CLKSRC_ENUM get_CounterClkSrc(COUNTER_CHAN Chan) { return C(Chan).ClkSrc; }
        public void set_CounterClkSrc(COUNTER_CHAN Chan, CLKSRC_ENUM p1) { C(Chan).ClkSrc = p1; }
        public CLKPOL_ENUM get_CounterClkPol(COUNTER_CHAN Chan) { return C(Chan).ClkPol; }
        public void set_CounterClkPol(COUNTER_CHAN Chan, CLKPOL_ENUM p1) { C(Chan).ClkPol = p1; }
        public CLKMULT_ENUM get_CounterClkMult(COUNTER_CHAN Chan) { return C(Chan).ClkMult; }
        public void set_CounterClkMult(COUNTER_CHAN Chan, CLKMULT_ENUM p1) { C(Chan).ClkMult = p1; }
        public void set_CounterPreloadVal(COUNTER_CHAN Chan, int p1) { C(Chan).Preload = p1 & CounterMax; }
        public short get_CounterIndexCaptured(COUNTER_CHAN Chan) { return (short)(C(Chan).IndexCaptured ? 1 : 0); }
        public short get_CounterOverflowCaptured(COUNTER_CHAN Chan) { return (short)(C(Chan).OverflowCaptured ? 1 : 0); }
        public int CounterReadLatch(COUNTER_CHAN Chan) { return (int)C(Chan).Count; }

        public void CounterSoftIndex(COUNTER_CHAN Chan)
        {
            Counter c = C(Chan);
            c.IndexCaptured = true;
            if (c.LoadTrig == LOADSRC_ENUM.Load_OnMyIndex) c.Count = c.Preload;
            if (Interrupts(c.IntSource, INTSRC_ENUM.IntSrc_Index)) Raise(s => s.IndexCapture((short)Chan));
        }

        /// <summary>Index flags in bits 0 to 5 and overflow flags in bits 8 to 13, one per counter.</summary>
        public short CounterCapStatus()
        {
            Update();
            int status = 0;
            for (int chan = 0; chan < counters.Length; chan++)
            {
                if (counters[chan].IndexCaptured) status |= 1 << chan;
                if (counters[chan].OverflowCaptured) status |= 0x100 << chan;
            }
            return (short)status;
        }

        public void CounterResetCapFlags(COUNTER_CHAN Chan)
        {
            Counter c = C(Chan);
            c.IndexCaptured = false;
            c.OverflowCaptured = false;
        }

        // The connection point for _DS626Events

        public void EnumConnectionPoints(out IEnumConnectionPoints ppEnum)
        {
            throw new NotSupportedException();
        }

        public void FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP)
        {
            if (riid != typeof(_DS626Events).GUID) throw new COMException("No connection point for that interface.", unchecked((int)0x80040200));
            ppCP = this;
        }

        public void GetConnectionInterface(out Guid pIID)
        {
            pIID = typeof(_DS626Events).GUID;
        }

        public void GetConnectionPointContainer(out IConnectionPointContainer ppCPC)
        {
            ppCPC = this;
        }

        public void Advise(object pUnkSink, out int pdwCookie)
        {
            pdwCookie = nextCookie++;
            sinks.Add(pdwCookie, (_DS626Events)pUnkSink);
        }

        public void Unadvise(int dwCookie)
        {
            sinks.Remove(dwCookie);
        }

        public void EnumConnections(out IEnumConnections ppEnum)
        {
            throw new NotSupportedException();
        }
    }
}
