/*
 * Wraps a hosted ActiveX control as a .NET control. Each property and method here checks that the
 * control's dispatch interface has been obtained, forwards the call unchanged to that interface,
 * and returns the result. The interface reference is assigned only in AttachInterfaces. Until that
 * hook has run, or if its cast failed, every forwarding member throws
 * InvalidActiveXStateException, which carries the member's name and whether it was a property get,
 * a property set or a method call. CreateSink registers an event multicaster with the control's
 * connection point through that same reference, and DetachSink disconnects it. The three internal
 * Raise methods turn incoming calls into the public DIOEdgeCapture, OverflowCapture and
 * IndexCapture events.
 */
namespace AxS626Lib
{
    using System.Runtime.InteropServices;
    using System;
    using System.ComponentModel;
    using AxHost = Stubs.AxHost;
    
    
    /// <summary>
    /// The class identifier in this attribute is the same one the constructor passes to the base
    /// class, where it is written without braces, so the two must change together. DefaultEvent
    /// names DIOEdgeCapture, which must match an event declared further down. Designers use it as
    /// the event to wire when the control is activated.
    /// </summary>
    [ClsidAttribute("{5968143e-794f-4b21-95b3-1e606b8b5463}")]
    [DefaultEventAttribute("DIOEdgeCapture")]
    [DesignTimeVisible(true)]
    public class AxS626 : AxHost
    {
        /// <summary>
        /// Dispatch interface of the hosted control. Only AttachInterfaces assigns it, and it stays
        /// null until then or when that cast throws. Every property and forwarding method tests it
        /// before use and throws instead of calling through null.
        /// </summary>
        private S626Lib._DS626 ocx;
        
        /// <summary>
        /// Receives the control's outgoing events. It is created in CreateSink and given this
        /// wrapper as its constructor argument, and it is the object registered with the connection
        /// point.
        /// </summary>
        private AxS626EventMulticaster eventMulticaster;
        
        /// <summary>
        /// Link between the multicaster and the control's event source. CreateSink sets it and
        /// DetachSink reads it to disconnect. It remains null if the multicaster's construction or
        /// the cookie's construction throws inside CreateSink.
        /// </summary>
        private AxHost.ConnectionPointCookie cookie;
    
        /// <summary>
        /// Passes the control's class identifier to the base host and does nothing else. No
        /// interface is obtained here, so ocx is still null when construction finishes, and any
        /// member called before AttachInterfaces throws.
        /// </summary>
        public AxS626() : 
                base("5968143e-794f-4b21-95b3-1e606b8b5463")
        {
        }

        /// <summary>
        /// The properties below carry dispatch identifiers 1 through 9 in declaration order. Each
        /// is marked hidden from designer serialization, so a form designer does not write its
        /// value into generated code. The value exists only in the control at run time.
        /// </summary>
        [DispIdAttribute(1)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short InterruptEnable
        {
            // The getter and setter each run their own null check so that the exception reports
            // PropertyGet or PropertySet to match the access that failed.
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("InterruptEnable", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Reads straight from the control on every access. Nothing is cached in the
                // wrapper, so the value returned is whatever the control reports at that moment.
                return this.ocx.InterruptEnable;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("InterruptEnable", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The value is handed to the control without any range or sign check. Any limits
                // on it are enforced, if at all, by the control and not by this wrapper.
                this.ocx.InterruptEnable = value;
            }
        }
        
        /// <summary>
        /// This property has a setter as well as a getter. Like every property here it is forwarded
        /// without checking, so the effect of writing it is entirely up to the control.
        /// </summary>
        [DispIdAttribute(2)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool WatchdogTimedOut
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WatchdogTimedOut", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WatchdogTimedOut;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WatchdogTimedOut", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WatchdogTimedOut = value;
            }
        }
        
        /// <summary>
        /// The wrapper imposes no order among WatchdogEnable, WatchdogPeriod and WatchdogReset.
        /// Each call reaches the control as soon as it is made, whatever was set before.
        /// </summary>
        [DispIdAttribute(3)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool WatchdogEnable
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WatchdogEnable", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WatchdogEnable;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WatchdogEnable", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WatchdogEnable = value;
            }
        }
        
        /// <summary>
        /// Typed with the control's own enumeration and passed as that enum without conversion. An
        /// integer cast to this enum type that matches no named member would still be forwarded
        /// unchanged.
        /// </summary>
        [DispIdAttribute(4)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual S626Lib.WDOG_INTERVAL WatchdogPeriod
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WatchdogPeriod", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.WatchdogPeriod;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("WatchdogPeriod", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.WatchdogPeriod = value;
            }
        }
        
        /// <summary>
        /// A plain bool forwarded in both directions. The wrapper ties it to no other property, and
        /// ChargeEnable below follows the same pattern independently.
        /// </summary>
        [DispIdAttribute(5)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool BackupEnable
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("BackupEnable", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.BackupEnable;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("BackupEnable", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.BackupEnable = value;
            }
        }
        
        [DispIdAttribute(6)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool ChargeEnable
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ChargeEnable", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.ChargeEnable;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("ChargeEnable", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.ChargeEnable = value;
            }
        }
        
        /// <summary>
        /// PCISlot and PCIBus are plain shorts forwarded both ways. The wrapper does not link them
        /// to BoardOpen or check them against each other, so any dependency between these values
        /// lives in the control.
        /// </summary>
        [DispIdAttribute(7)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short PCISlot
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("PCISlot", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PCISlot;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("PCISlot", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.PCISlot = value;
            }
        }
        
        [DispIdAttribute(8)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short PCIBus
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("PCIBus", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.PCIBus;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("PCIBus", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.PCIBus = value;
            }
        }
        
        /// <summary>
        /// BoardOpen is handled like every other property. The wrapper does not gate other members
        /// on its value, only on whether ocx has been set.
        /// </summary>
        [DispIdAttribute(9)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool BoardOpen
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("BoardOpen", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.BoardOpen;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("BoardOpen", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.BoardOpen = value;
            }
        }
        
        /// <summary>
        /// The control's parameterized properties appear here as get_ and set_ method pairs. In
        /// each setter, the first argument selects the item and param0 is the new value. This
        /// setter appears before its getter, get_DIOChanEdge, which is declared much further down.
        /// </summary>
        public virtual void set_DIOChanEdge(short chan, bool param0)
        {
            if ((this.ocx == null))
            {
                // Method-style members report MethodInvoke in the exception, even when the get_ or
                // set_ pair stands for a property of the control.
                throw new AxHost.InvalidActiveXStateException("set_DIOChanEdge", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_DIOChanEdge(chan, param0);
        }
        
        /// <summary>
        /// Returns the control's bool for one channel. The channel number is not range-checked
        /// here, so an out-of-range value reaches the control as is.
        /// </summary>
        public virtual bool get_DIOChanCapEnable(short chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_DIOChanCapEnable", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The result is held in retVal only to be returned. No conversion, caching or
            // validation happens between the control and the caller.
            bool retVal = this.ocx.get_DIOChanCapEnable(chan);
            return retVal;
        }
        
        public virtual void set_DIOChanCapEnable(short chan, bool param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_DIOChanCapEnable", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_DIOChanCapEnable(chan, param0);
        }
        
        public virtual bool get_DIOChanIntEnable(short chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_DIOChanIntEnable", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.get_DIOChanIntEnable(chan);
            return retVal;
        }
        
        public virtual void set_DIOChanIntEnable(short chan, bool param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_DIOChanIntEnable", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_DIOChanIntEnable(chan, param0);
        }
        
        /// <summary>
        /// Only a getter is exposed for this per-channel status. There is no set_DIOChanCapStatus
        /// in this wrapper.
        /// </summary>
        public virtual bool get_DIOChanCapStatus(short chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_DIOChanCapStatus", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.get_DIOChanCapStatus(chan);
            return retVal;
        }
        
        /// <summary>
        /// Counter members take the control's COUNTER_CHAN enumeration instead of a short channel
        /// number, and the value is forwarded without conversion. The captured-index result is a
        /// short returned as the control gives it.
        /// </summary>
        public virtual short get_CounterIndexCaptured(S626Lib.COUNTER_CHAN chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_CounterIndexCaptured", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.get_CounterIndexCaptured(chan);
            return retVal;
        }
        
        /// <summary>
        /// Same shape as get_CounterIndexCaptured. The channel enum goes in and a short comes back
        /// untouched by the wrapper.
        /// </summary>
        public virtual short get_CounterOverflowCaptured(S626Lib.COUNTER_CHAN chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_CounterOverflowCaptured", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.get_CounterOverflowCaptured(chan);
            return retVal;
        }
        
        /// <summary>
        /// Reading back returns whatever the control reports for that channel, not a value
        /// remembered from an earlier set_DIOWriteChan call. The wrapper stores nothing between
        /// calls.
        /// </summary>
        public virtual short get_DIOWriteChan(short chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_DIOWriteChan", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.get_DIOWriteChan(chan);
            return retVal;
        }
        
        public virtual void set_DIOWriteChan(short chan, short param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_DIOWriteChan", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_DIOWriteChan(chan, param0);
        }
        
        /// <summary>
        /// Group members use the same short argument named chan as the per-channel members. The
        /// wrapper does not distinguish the two, and how the number is interpreted is left to the
        /// control.
        /// </summary>
        public virtual short get_DIOGroupWrite(short chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_DIOGroupWrite", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.get_DIOGroupWrite(chan);
            return retVal;
        }
        
        public virtual void set_DIOGroupWrite(short chan, short param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_DIOGroupWrite", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_DIOGroupWrite(chan, param0);
        }
        
        /// <summary>
        /// Only a getter exists for group reads. Writes to a group go through the separate
        /// set_DIOGroupWrite member.
        /// </summary>
        public virtual short get_DIOGroupRead(short chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_DIOGroupRead", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.get_DIOGroupRead(chan);
            return retVal;
        }
        
        /// <summary>
        /// Takes no arguments, returns nothing and keeps no state. The wrapper enforces no order
        /// between ADCStart and ADCWaitDone, so calling them in the right sequence is the caller's
        /// job.
        /// </summary>
        public virtual void ADCStart()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ADCStart", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ADCStart();
        }
        
        /// <summary>
        /// dataBuf is passed by reference, so the control writes its output into the caller's
        /// variable rather than returning it. The value the caller put there on entry is also
        /// visible to the control.
        /// </summary>
        public virtual void ADCWaitDone(ref short dataBuf)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ADCWaitDone", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ADCWaitDone(ref dataBuf);
        }
        
        /// <summary>
        /// The address is forwarded without a bounds check. Reads and writes at an address go
        /// straight to the control, and the wrapper keeps no copy of the contents.
        /// </summary>
        public virtual short get_EEPROM(short address)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_EEPROM", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.get_EEPROM(address);
            return retVal;
        }
        
        public virtual void set_EEPROM(short address, short param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_EEPROM", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_EEPROM(address, param0);
        }
        
        /// <summary>
        /// Setpoints are shorts in both directions. A value read back is whatever the control
        /// reports for the channel, not an echo held by this wrapper.
        /// </summary>
        public virtual short get_TrimDacSetpoint(short chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_TrimDacSetpoint", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.get_TrimDacSetpoint(chan);
            return retVal;
        }
        
        public virtual void set_TrimDacSetpoint(short chan, short param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_TrimDacSetpoint", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_TrimDacSetpoint(chan, param0);
        }
        
        /// <summary>
        /// Poll list slots are set one at a time through set_ADCPollList and read back with
        /// get_ADCPollList. The list itself lives in the control, so filling it and executing it
        /// are separate calls.
        /// </summary>
        public virtual short get_ADCPollList(short slotNum)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_ADCPollList", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.get_ADCPollList(slotNum);
            return retVal;
        }
        
        public virtual void set_ADCPollList(short slotNum, short param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_ADCPollList", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_ADCPollList(slotNum, param0);
        }
        
        /// <summary>
        /// Like ADCWaitDone, this returns its output through the ref argument. The wrapper does not
        /// check dataBuf against the number of poll list slots that were set.
        /// </summary>
        public virtual void ADCExecutePollList(ref short dataBuf)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("ADCExecutePollList", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.ADCExecutePollList(ref dataBuf);
        }
        
        /// <summary>
        /// The DAC setpoint pair follows the same short-in, short-out pattern as the trim setpoints
        /// above, with nothing checked or cached here.
        /// </summary>
        public virtual short get_DACSetpoint(short chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_DACSetpoint", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.get_DACSetpoint(chan);
            return retVal;
        }
        
        public virtual void set_DACSetpoint(short chan, short param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_DACSetpoint", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_DACSetpoint(chan, param0);
        }
        
        /// <summary>
        /// Takes a single channel and returns nothing. Whatever it resets is decided by the
        /// control, and the wrapper changes none of its own fields.
        /// </summary>
        public virtual void DIOCapReset(short chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("DIOCapReset", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.DIOCapReset(chan);
        }
        
        /// <summary>
        /// Mode values are plain shorts in both directions. No enumeration or range check restricts
        /// what set_DIOMode forwards.
        /// </summary>
        public virtual short get_DIOMode(short chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_DIOMode", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.get_DIOMode(chan);
            return retVal;
        }
        
        public virtual void set_DIOMode(short chan, short param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_DIOMode", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_DIOMode(chan, param0);
        }
        
        /// <summary>
        /// A read-only per-channel value. Output values are written through the separate
        /// set_DIOWriteChan pair, not through this member.
        /// </summary>
        public virtual short get_DIOReadChan(short chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_DIOReadChan", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.get_DIOReadChan(chan);
            return retVal;
        }
        
        /// <summary>
        /// Each counter setting typed by one of the control's enumerations has a get_ and set_ pair
        /// keyed by COUNTER_CHAN. These settings are latch source, enable, load trigger, interrupt
        /// source, index polarity, index source, clock source, clock polarity and clock multiplier.
        /// </summary>
        public virtual S626Lib.LATCHSRC_ENUM get_CounterLatchSource(S626Lib.COUNTER_CHAN chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_CounterLatchSource", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            S626Lib.LATCHSRC_ENUM retVal = this.ocx.get_CounterLatchSource(chan);
            return retVal;
        }
        
        public virtual void set_CounterLatchSource(S626Lib.COUNTER_CHAN chan, S626Lib.LATCHSRC_ENUM param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_CounterLatchSource", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_CounterLatchSource(chan, param0);
        }
        
        /// <summary>
        /// Unlike its neighbours, the counter mode is a plain short rather than an enumeration, so
        /// no type checking limits the values passed to set_CounterMode.
        /// </summary>
        public virtual short get_CounterMode(S626Lib.COUNTER_CHAN chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_CounterMode", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.get_CounterMode(chan);
            return retVal;
        }
        
        public virtual void set_CounterMode(S626Lib.COUNTER_CHAN chan, short param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_CounterMode", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_CounterMode(chan, param0);
        }
        
        /// <summary>
        /// The enable setting comes back as CLKENAB_ENUM exactly as the control returns it. The
        /// wrapper does not relate it to the mode or clock settings.
        /// </summary>
        public virtual S626Lib.CLKENAB_ENUM get_CounterEnable(S626Lib.COUNTER_CHAN chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_CounterEnable", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            S626Lib.CLKENAB_ENUM retVal = this.ocx.get_CounterEnable(chan);
            return retVal;
        }
        
        public virtual void set_CounterEnable(S626Lib.COUNTER_CHAN chan, S626Lib.CLKENAB_ENUM param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_CounterEnable", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_CounterEnable(chan, param0);
        }
        
        public virtual S626Lib.LOADSRC_ENUM get_CounterLoadTrig(S626Lib.COUNTER_CHAN chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_CounterLoadTrig", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            S626Lib.LOADSRC_ENUM retVal = this.ocx.get_CounterLoadTrig(chan);
            return retVal;
        }
        
        public virtual void set_CounterLoadTrig(S626Lib.COUNTER_CHAN chan, S626Lib.LOADSRC_ENUM param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_CounterLoadTrig", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_CounterLoadTrig(chan, param0);
        }
        
        /// <summary>
        /// The interrupt source is stored per counter in the control. The wrapper does not connect
        /// it to the events declared below; those fire only through the Raise methods.
        /// </summary>
        public virtual S626Lib.INTSRC_ENUM get_CounterIntSource(S626Lib.COUNTER_CHAN chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_CounterIntSource", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            S626Lib.INTSRC_ENUM retVal = this.ocx.get_CounterIntSource(chan);
            return retVal;
        }
        
        public virtual void set_CounterIntSource(S626Lib.COUNTER_CHAN chan, S626Lib.INTSRC_ENUM param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_CounterIntSource", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_CounterIntSource(chan, param0);
        }
        
        /// <summary>
        /// An action rather than a setting: it takes only the channel and returns nothing. Nothing
        /// in the wrapper records that it was called.
        /// </summary>
        public virtual void CounterSoftIndex(S626Lib.COUNTER_CHAN chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("CounterSoftIndex", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.CounterSoftIndex(chan);
        }
        
        public virtual S626Lib.INDXPOL_ENUM get_CounterIndexPol(S626Lib.COUNTER_CHAN chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_CounterIndexPol", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            S626Lib.INDXPOL_ENUM retVal = this.ocx.get_CounterIndexPol(chan);
            return retVal;
        }
        
        public virtual void set_CounterIndexPol(S626Lib.COUNTER_CHAN chan, S626Lib.INDXPOL_ENUM param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_CounterIndexPol", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_CounterIndexPol(chan, param0);
        }
        
        public virtual S626Lib.INDXSRC_ENUM get_CounterIndexSrc(S626Lib.COUNTER_CHAN chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_CounterIndexSrc", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            S626Lib.INDXSRC_ENUM retVal = this.ocx.get_CounterIndexSrc(chan);
            return retVal;
        }
        
        public virtual void set_CounterIndexSrc(S626Lib.COUNTER_CHAN chan, S626Lib.INDXSRC_ENUM param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_CounterIndexSrc", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_CounterIndexSrc(chan, param0);
        }
        
        /// <summary>
        /// Clock source, clock polarity and clock multiplier are three independent pairs. Setting
        /// one through this wrapper does not touch the others.
        /// </summary>
        public virtual S626Lib.CLKSRC_ENUM get_CounterClkSrc(S626Lib.COUNTER_CHAN chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_CounterClkSrc", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            S626Lib.CLKSRC_ENUM retVal = this.ocx.get_CounterClkSrc(chan);
            return retVal;
        }
        
        public virtual void set_CounterClkSrc(S626Lib.COUNTER_CHAN chan, S626Lib.CLKSRC_ENUM param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_CounterClkSrc", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_CounterClkSrc(chan, param0);
        }
        
        public virtual S626Lib.CLKPOL_ENUM get_CounterClkPol(S626Lib.COUNTER_CHAN chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_CounterClkPol", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            S626Lib.CLKPOL_ENUM retVal = this.ocx.get_CounterClkPol(chan);
            return retVal;
        }
        
        public virtual void set_CounterClkPol(S626Lib.COUNTER_CHAN chan, S626Lib.CLKPOL_ENUM param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_CounterClkPol", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_CounterClkPol(chan, param0);
        }
        
        /// <summary>
        /// Only a setter is exposed for the preload value, and it takes an int, wider than the
        /// short used by most members here. The full int is forwarded.
        /// </summary>
        public virtual void set_CounterPreloadVal(S626Lib.COUNTER_CHAN chan, int param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_CounterPreloadVal", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_CounterPreloadVal(chan, param0);
        }
        
        public virtual S626Lib.CLKMULT_ENUM get_CounterClkMult(S626Lib.COUNTER_CHAN chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_CounterClkMult", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            S626Lib.CLKMULT_ENUM retVal = this.ocx.get_CounterClkMult(chan);
            return retVal;
        }
        
        public virtual void set_CounterClkMult(S626Lib.COUNTER_CHAN chan, S626Lib.CLKMULT_ENUM param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_CounterClkMult", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_CounterClkMult(chan, param0);
        }
        
        /// <summary>
        /// Getter for the per-channel edge setting whose setter, set_DIOChanEdge, is declared near
        /// the top of the method list.
        /// </summary>
        public virtual bool get_DIOChanEdge(short chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_DIOChanEdge", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.get_DIOChanEdge(chan);
            return retVal;
        }
        
        /// <summary>
        /// Returns the control's int as is. The wrapper does not interpret it, and whether reading
        /// it changes anything in the control is up to the control.
        /// </summary>
        public virtual int GetErrors()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetErrors", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.GetErrors();
            return retVal;
        }
        
        /// <summary>
        /// The version numbers are returned as plain ints straight from the control, with no
        /// decoding or formatting in this wrapper.
        /// </summary>
        public virtual int GetDllVersion()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetDllVersion", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.GetDllVersion();
            return retVal;
        }
        
        public virtual int GetDriverVersion()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("GetDriverVersion", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.GetDriverVersion();
            return retVal;
        }
        
        /// <summary>
        /// Group members take DIOEXTGROUP_ENUM and exchange one short per group. This contrasts
        /// with the per-channel members above, which take a short channel and mostly exchange a
        /// bool.
        /// </summary>
        public virtual short get_DIOEdge(S626Lib.DIOEXTGROUP_ENUM group)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_DIOEdge", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.get_DIOEdge(group);
            return retVal;
        }
        
        public virtual void set_DIOEdge(S626Lib.DIOEXTGROUP_ENUM group, short param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_DIOEdge", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_DIOEdge(group, param0);
        }
        
        /// <summary>
        /// Forwards group, chans and enable in that order and returns nothing. The matching read is
        /// DIOCapEnableGet, which takes only the group and returns a single short.
        /// </summary>
        public virtual void DIOCapEnableSet(S626Lib.DIOEXTGROUP_ENUM group, short chans, short enable)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("DIOCapEnableSet", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.DIOCapEnableSet(group, chans, enable);
        }
        
        public virtual short DIOCapEnableGet(S626Lib.DIOEXTGROUP_ENUM group)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("DIOCapEnableGet", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.DIOCapEnableGet(group);
            return retVal;
        }
        
        /// <summary>
        /// Returns the control's short for the whole group. The per-channel alternative,
        /// get_DIOChanCapStatus, returns a bool.
        /// </summary>
        public virtual short DIOCapStatus(S626Lib.DIOEXTGROUP_ENUM group)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("DIOCapStatus", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.DIOCapStatus(group);
            return retVal;
        }
        
        /// <summary>
        /// The group interrupt-enable pair mirrors get_DIOChanIntEnable and set_DIOChanIntEnable,
        /// but with one short per group instead of one bool per channel.
        /// </summary>
        public virtual short get_DIOIntEnable(S626Lib.DIOEXTGROUP_ENUM group)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("get_DIOIntEnable", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.get_DIOIntEnable(group);
            return retVal;
        }
        
        public virtual void set_DIOIntEnable(S626Lib.DIOEXTGROUP_ENUM group, short param0)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("set_DIOIntEnable", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.set_DIOIntEnable(group, param0);
        }
        
        /// <summary>
        /// Returns an int, so a counter value wider than a short comes back without truncation by
        /// the wrapper.
        /// </summary>
        public virtual int CounterReadLatch(S626Lib.COUNTER_CHAN chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("CounterReadLatch", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal = this.ocx.CounterReadLatch(chan);
            return retVal;
        }
        
        /// <summary>
        /// Takes one counter channel and returns nothing. The wrapper keeps no capture flags of its
        /// own to clear.
        /// </summary>
        public virtual void CounterResetCapFlags(S626Lib.COUNTER_CHAN chan)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("CounterResetCapFlags", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.CounterResetCapFlags(chan);
        }
        
        /// <summary>
        /// Takes no channel argument, unlike the other counter members, and returns the control's
        /// short unchanged.
        /// </summary>
        public virtual short CounterCapStatus()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("CounterCapStatus", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            short retVal = this.ocx.CounterCapStatus();
            return retVal;
        }
        
        /// <summary>
        /// A call with no arguments that goes straight to the control. The wrapper does not track
        /// when it was last called or check WatchdogEnable first.
        /// </summary>
        public virtual void WatchdogReset()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("WatchdogReset", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.WatchdogReset();
        }
        
        /// <summary>
        /// Public events that callers subscribe to. Only the internal Raise methods below fire
        /// them, and an event with no subscribers at that moment is silently dropped.
        /// </summary>
        public event _DS626Events_DIOEdgeCaptureEventHandler DIOEdgeCapture;
        
        public event _DS626Events_OverflowCaptureEventHandler OverflowCapture;
        
        public event _DS626Events_IndexCaptureEventHandler IndexCapture;
        
        /// <summary>
        /// Builds the multicaster with this wrapper as its argument and registers it with the
        /// control's connection point for the _DS626Events interface. It reads ocx, so
        /// AttachInterfaces must have run first. Any exception is swallowed, so a failed
        /// registration produces no error; cookie stays unset and no connection is made.
        /// </summary>
        protected override void CreateSink()
        {
            try
            {
                // If this constructor throws, the cookie line is skipped and eventMulticaster
                // keeps its earlier value.
                this.eventMulticaster = new AxS626EventMulticaster(this);
                this.cookie = new AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(S626Lib._DS626Events));
            }
            catch (System.Exception)
            {
            }
        }
        
        /// <summary>
        /// Disconnects through the cookie created in CreateSink. If CreateSink failed, cookie is
        /// null and the resulting NullReferenceException is caught along with any other exception,
        /// so detaching does not throw to the caller.
        /// </summary>
        protected override void DetachSink()
        {
            try
            {
                this.cookie.Disconnect();
            }
            catch (System.Exception)
            {
            }
        }
        
        /// <summary>
        /// The only place ocx is assigned. The result of GetOcx is cast to the control's dispatch
        /// interface. If the call or the cast throws, the exception is swallowed and ocx keeps its
        /// previous value, so later members throw InvalidActiveXStateException instead of this hook
        /// failing.
        /// </summary>
        protected override void AttachInterfaces()
        {
            try
            {
                this.ocx = ((S626Lib._DS626)(this.GetOcx()));
            }
            catch (System.Exception)
            {
            }
        }
        
        /// <summary>
        /// Passes the sender and event object on unchanged. With no subscribers the call does
        /// nothing, and any exception thrown by a handler propagates to the caller because nothing
        /// here catches it.
        /// </summary>
        internal void RaiseOnDIOEdgeCapture(object sender, _DS626Events_DIOEdgeCaptureEvent e)
        {
            if ((this.DIOEdgeCapture != null))
            {
                this.DIOEdgeCapture(sender, e);
            }
        }
        
        /// <summary>
        /// Same pattern as RaiseOnDIOEdgeCapture: a null check on the delegate, then a direct
        /// invocation with no catch.
        /// </summary>
        internal void RaiseOnOverflowCapture(object sender, _DS626Events_OverflowCaptureEvent e)
        {
            if ((this.OverflowCapture != null))
            {
                this.OverflowCapture(sender, e);
            }
        }
        
        /// <summary>
        /// Same pattern for IndexCapture. Handlers run on whichever thread calls this method, since
        /// no marshalling happens here.
        /// </summary>
        internal void RaiseOnIndexCapture(object sender, _DS626Events_IndexCaptureEvent e)
        {
            if ((this.IndexCapture != null))
            {
                this.IndexCapture(sender, e);
            }
        }
    }
}
