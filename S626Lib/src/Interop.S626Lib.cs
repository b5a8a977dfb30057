using System.Runtime;
using System.Runtime.InteropServices;

namespace S626Lib {
    /// <summary>
    /// Receives board events and forwards each one to the delegate registered for it.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class _DS626Events_SinkHelper : _DS626Events
    {
        /// <summary>
        /// Each event has its own delegate field. While a field is null, the matching event is
        /// received and dropped without error, so an application may register only the events it
        /// needs.
        /// </summary>
        public _DS626Events_DIOEdgeCaptureEventHandler m_DIOEdgeCaptureDelegate;
        public _DS626Events_OverflowCaptureEventHandler m_OverflowCaptureDelegate;
        public _DS626Events_IndexCaptureEventHandler m_IndexCaptureDelegate;
        /// <summary>
        /// Holds the connection cookie for this sink. It starts at 0 and nothing in this class
        /// changes it, so whatever code connects and disconnects the sink must store the cookie
        /// here and read it back from here.
        /// </summary>
        public int m_dwCookie;

        /// <summary>
        /// The constructor is internal, so application code cannot create a sink directly. Every
        /// delegate starts out null, which means a new sink discards every event until a handler is
        /// assigned.
        /// </summary>
        internal _DS626Events_SinkHelper()
        {
            // An explicit starting value of 0 for the cookie, before any connection is made.
            m_dwCookie = 0;
            m_DIOEdgeCaptureDelegate = null;
            m_OverflowCaptureDelegate = null;
            m_IndexCaptureDelegate = null;
        }

        /// <summary>
        /// Called when the board raises a digital I/O edge capture. The value is passed through
        /// unchanged and is not checked or interpreted here.
        /// </summary>
        public void DIOEdgeCapture(short value)
        {
            // If no handler is registered, the event is silently ignored. Without this check,
            // invoking the null delegate would throw NullReferenceException inside the event
            // callback.
            if (m_DIOEdgeCaptureDelegate != null)
            {
                // The handler runs synchronously inside the event callback, so a slow handler
                // delays the return to the event source. An exception thrown by the handler
                // propagates back to the caller of this method.
                m_DIOEdgeCaptureDelegate(value);
            }
        }

        /// <summary>
        /// Called when the board raises a counter overflow capture. The value is forwarded
        /// unchanged.
        /// </summary>
        public void OverflowCapture(short value)
        {
            // The same null guard as in DIOEdgeCapture: an overflow event that arrives with no
            // handler registered is discarded.
            if (m_OverflowCaptureDelegate != null)
            {
                // The field is read once for the test and again for the call. If another thread
                // clears the field between those two reads, this call can still throw.
                m_OverflowCaptureDelegate(value);
            }
        }

        /// <summary>
        /// Called when the board raises a counter index capture. The value is forwarded unchanged.
        /// </summary>
        public void IndexCapture(short value)
        {
            // The same null guard as in the other two events: an index event that arrives with no
            // handler registered is discarded.
            if (m_IndexCaptureDelegate != null)
            {
                // The handler runs synchronously on the thread that delivered the event, like the
                // other two event handlers.
                m_IndexCaptureDelegate(value);
            }
        }
    }
    
    /// <summary>
    /// The interface defines enumerated values that identify
    /// counter clock enable modes.
    /// </summary>
    public enum CLKENAB_ENUM
    {
        /// <summary>
        /// Counter is always enabled.
        /// </summary>
        ClkEnab_Always = 0,
        /// <summary>
        /// Counter is enabled by an active index. The specific index 
        /// mode is determined by the arguments of <see cref="S626.CounterClockConfig"/>.
        /// </summary>
        ClkEnab_IndexActive = 1
    }
    
    /// <summary>
    /// The interface defines enumerated values that identify
    /// clock multipliers.
    /// </summary>
    public enum CLKMULT_ENUM
    {
        /// <summary>
        /// The counter advances on each rising AND falling edge of ClockA. This is accomplished by
        /// clocking the counter alternately on the rising and falling edges of the clock signal.
        /// </summary>
        ClkMult_4x = 0,
        /// <summary>
        /// The counter advances twice each ClockA period.
        /// </summary>
        ClkMult_2x = 1,
        /// <summary>
        /// The counter advances once each ClockA period.
        /// </summary>
        ClkMult_1x = 2
    }
    
    /// <summary>
    /// The interface defines enumerated values that identify
    /// counter clock polarities.
    /// </summary>
    public enum CLKPOL_ENUM
    {
        /// <summary>
        /// The counter advances when the clock input goes high.
        /// </summary>
        ClkPol_Positive = 0,
        /// <summary>
        /// The counter advances when the clock input goes low.
        /// </summary>
        ClkPol_Negative = 1
    }
    
    /// <summary>
    /// The interface defines enumerated values that identify S626
    /// counters.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("34ED1D46-B37B-47AF-9A37-75A8EAD29948")]
    public enum COUNTER_CHAN
    {
        /// <summary>
        /// Counter 0, subcounter A.
        /// </summary>
        Counter_0A = 0,
        /// <summary>
        /// Counter 0, subcounter B.
        /// </summary>
        Counter_0B = 1,
        /// <summary>
        /// Counter 1, subcounter A.
        /// </summary>
        Counter_1A = 2,
        /// <summary>
        /// Counter 1, subcounter B.
        /// </summary>
        Counter_1B = 3,
        /// <summary>
        /// Counter 2, subcounter A.
        /// </summary>
        Counter_2A = 4,
        /// <summary>
        /// Counter 2, subcounter B.
        /// </summary>
        Counter_2B = 5
    }
    
    /// <summary>
    /// The interface defines enumerated values that identify
    /// counter clock sources.
    /// </summary>
    public enum CLKSRC_ENUM
    {
        /// <summary>
        /// The counter is clocked by ClockA.
        /// </summary>
        ClkSrc_Counter = 0,
        /// <summary>
        /// The counter is clocked by the S626 internal 20 MHz timer.
        /// </summary>
        ClkSrc_Timer = 1,
        /// <summary>
        /// The counter is clocked by the preceding counter's overflow. For counter 0B, this
        /// specifies preceding counter 0A; for counter 1B, this specifies counter 0B; for counter
        /// 2B, this specifies counter 1B; for all other counters, this mode is undefined.
        /// </summary>
        ClkSrc_Extender = 2
    }
    
    /// <summary>
    /// The interface defines enumerated values that identify
    /// extended digital I/O groups.
    /// </summary>
    public enum DIOEXTGROUP_ENUM
    {
        /// <summary>
        /// CAPTURE and TRIGGER channels.
        /// </summary>
        DioExtGroup_0 = 0,
        /// <summary>
        /// I2C bus.
        /// </summary>
        DioExtGroup_1 = 1,
        /// <summary>
        /// CTR2 channels.
        /// </summary>
        DioExtGroup_2 = 2
    }

    
    /// <summary>
    /// The interface defines enumerated values that identify
    /// digital I/O groups.
    /// </summary>
    public enum DIOGROUP_ENUM
    {
        /// <summary>
        /// DIO channels 0-7.
        /// </summary>
        DioGroup_0 = 0,
        /// <summary>
        /// DIO channels 8-15.
        /// </summary>
        DioGroup_1 = 1,
        /// <summary>
        /// DIO channels 16-23.
        /// </summary>
        DioGroup_2 = 2
    }
    
    /// <summary>
    /// The interface defines enumerated values that identify
    /// counter index polarities.
    /// </summary>
    public enum INDXPOL_ENUM
    {
        /// <summary>
        /// The counter is preloaded when index goes high or resets to 0 when index goes high
        /// depending on whether index resetting is enabled or disabled.
        /// </summary>
        IndxPol_Positive = 0,
        /// <summary>
        /// The counter is preloaded when index goes low or resets to 0 when index goes low
        /// depending on whether index resetting is enabled or disabled.
        /// </summary>
        IndxPol_Negative = 1
    }
    
    /// <summary>
    /// The interface defines enumerated values that identify
    /// counter index sources.
    /// </summary>
    public enum INDXSRC_ENUM
    {
        /// <summary>
        /// Counter index is specified by either software or the index hardware signal.
        /// </summary>
        IndxSrc_SoftOrHard = 0,
        /// <summary>
        /// Counter index is specified by software only. The index hardware signal is ignored.
        /// </summary>
        IndxSrc_SoftOnly = 1
    }
    
    /// <summary>
    /// The interface defines enumerated values that identify
    /// interrupt sources.
    /// </summary>
    public enum INTSRC_ENUM
    {
        /// <summary>
        /// Interrupts are off.
        /// </summary>
        IntSrc_Disabled = 0,
        /// <summary>
        /// Interrupt on overflow.
        /// </summary>
        IntSrc_Overflow = 1,
        /// <summary>
        /// Interrupt on index.
        /// </summary>
        IntSrc_Index = 2,
        /// <summary>
        /// Interrupt on overflow or index.
        /// </summary>
        IntSrc_IndexOrOverflow = 3
    }
    
    /// <summary>
    /// The interface defines enumerated values that identify
    /// counter latching modes.
    /// </summary>
    public enum LATCHSRC_ENUM
    {
        /// <summary>
        /// Value is latched on read from the respective counter subcounter.
        /// </summary>
        Latch_AB_OnRead = 0,
        /// <summary>
        /// Value is latched when A index occurs.
        /// </summary>
        Latch_A_OnIndexA = 1,
        /// <summary>
        /// Value is latched when B index occurs.
        /// </summary>
        Latch_B_OnIndexB = 2,
        /// <summary>
        /// Value is latched when A overflow occurs.
        /// <para>Note: This mode forces the ClkEnab argument to <see cref="S626.CounterClockConfig"/> to <see cref="CLKENAB_ENUM.ClkEnab_IndexActive">ClkEnab_IndexActive</see>
        /// and the IndxPol argument to <see cref="INDXPOL_ENUM.IndxPol_Positive">IndxPol_Positive</see>.</para>.
        /// </summary>
        Latch_B_OnOverflowA = 3
    }
    
    /// <summary>
    /// The interface defines enumerated values that identify
    /// counter preload modes.
    /// </summary>
    public enum LOADSRC_ENUM
    {
        /// <summary>
        /// Counter preloads when its subcounter index arrives.
        /// </summary>
        Load_OnMyIndex = 0,
        /// <summary>
        /// Counter preloads when its subcounter overflows.
        /// </summary>
        Load_OnMyOverflow = 1,
        /// <summary>
        /// Subcounter A preloads on its preceding subcounter's overflow. Subcounter B does
        /// not preload and is meant to run continuously as an extender.
        /// <para>Note: This mode forces the IndxSrc argument to <see cref="S626.FilterConfig"/> to  <see cref="INDXSRC_ENUM.IndxSrc_SoftOnly">IndxSrc_SoftOnly</see>, 
        /// and the ClkEnab argument to <see cref="S626.CounterClockConfig"/> to  <see cref="CLKENAB_ENUM.ClkEnab_Always">ClkEnab_Always</see>.</para>.
        /// </summary>
        Load_ANone_BOnOverflowA = 2,
        /// <summary>
        /// Counter is never preloaded.
        /// </summary>
        Load_Disabled = 3
    }
}
