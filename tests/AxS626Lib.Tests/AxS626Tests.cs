/*
 * Exercises the AxS626 control against the stub board that EndInit makes it create. One test
 * checks that calls reach the board and that its edge, index and overflow events come back with
 * the control as sender. The other checks that a member used before the board exists throws an
 * exception naming that member.
 */
using System.Collections.Generic;
using System.ComponentModel;
using AxS626Lib;
using S626Lib;
using Xunit;

public class AxS626Tests
{
    private static AxS626 CreateControl()
    {
        var control = new AxS626();
        ((ISupportInitialize)control).BeginInit();
        ((ISupportInitialize)control).EndInit();
        return control;
    }

    [Fact]
    public void PassesCallsToTheBoardAndItsEventsBack()
    {
        using (var control = CreateControl())
        {
            var seen = new List<string>();
            control.DIOEdgeCapture += (sender, e) => seen.Add((sender == control) + " edge " + e.chan);
            control.IndexCapture += (sender, e) => seen.Add((sender == control) + " index " + e.chan);
            control.OverflowCapture += (sender, e) => seen.Add((sender == control) + " overflow " + e.chan);
            control.InterruptEnable = 1;

            control.set_DIOChanCapEnable(5, true);
            control.set_DIOChanIntEnable(5, true);
            control.set_DIOWriteChan(5, 1);
            Assert.True(control.get_DIOChanCapStatus(5));

            control.set_CounterIntSource(COUNTER_CHAN.Counter_1A, INTSRC_ENUM.IntSrc_IndexOrOverflow);
            control.set_CounterClkSrc(COUNTER_CHAN.Counter_1A, CLKSRC_ENUM.ClkSrc_Timer);
            control.set_CounterPreloadVal(COUNTER_CHAN.Counter_1A, 0xFFFFFE);
            control.CounterSoftIndex(COUNTER_CHAN.Counter_1A);
            // GetErrors is called here only for the Update it runs. The preload 0xFFFFFE, once
            // loaded, sits just under the 24-bit top, so the timer ticks seen by this Update wrap
            // the counter and raise its overflow event.
            control.GetErrors();

            Assert.Equal(new[] { "True edge 5", "True index 2", "True overflow 2" }, seen);
        }
    }

    [Fact]
    public void MemberUsedBeforeTheControlIsCreatedThrowsNamingIt()
    {
        using (var control = new AxS626())
        {
            var error = Assert.Throws<Stubs.AxHost.InvalidActiveXStateException>(() => control.BoardOpen = true);
            Assert.Contains("BoardOpen", error.Message);
        }
    }
}
