/*
 * Tests the event path of the AxfpSpread wrapper: they call methods on an
 * AxfpSpreadEventMulticaster, standing in for the control's own calls, and watch the .NET handlers
 * attached to the wrapper. A last test checks the text of the exception that property and method
 * access raises before any control exists. Each test checks event arguments and ref values on both
 * sides of the handler.
 */
namespace AxNorneTec.Tests {
    using System;
    using System.Windows.Forms;
    using Xunit;
    
    /// <summary>
    /// Events come in as the control would send them, through the multicaster that CreateSink
    /// connects; no ActiveX control is hosted here, so every forwarding call meets a null ocx.
    /// </summary>
    public class AxfpSpreadTests {
        
        /// <summary>
        /// xUnit builds a new instance of the test class for each [Fact], so every test gets its
        /// own wrapper, and handlers added in one test never reach another.
        /// </summary>
        private readonly AxfpSpread spread = new AxfpSpread();
        
        /// <summary>
        /// A fresh multicaster on each call is enough, because every one wraps the same spread, so
        /// handlers attached to the wrapper fire whichever instance raises the event.
        /// </summary>
        private AxfpSpreadEventMulticaster Control() {
            return new AxfpSpreadEventMulticaster(this.spread);
        }
        
        [Fact]
        public void HandlerReceivesTheEventArguments() {
            object sender = null;
            _DSpreadEvents_ClickEvent got = null;
            this.spread.ClickEvent += (s, e) => { sender = s; got = e; };
            this.Control().Click(3, 7);
            Assert.Same(this.spread, sender);
            Assert.Equal(3, got.col);
            Assert.Equal(7, got.row);
        }
        
        [Fact]
        public void RefValueSetByHandlerGoesBackToTheControl() {
            this.spread.LeaveCell += (s, e) => e.cancel = e.newCol > 5;
            bool cancel = false;
            // The third argument, 6, is past the handler's limit of 5, so cancel comes back true.
            this.Control().LeaveCell(1, 1, 6, 1, ref cancel);
            Assert.True(cancel);
            // cancel enters this call already true, and newCol 2 makes the handler write false, so
            // the value is written back each time and not only set once.
            this.Control().LeaveCell(1, 1, 2, 1, ref cancel);
            Assert.False(cancel);
        }
        
        [Fact]
        public void EventsWithOwnBackingFieldsReachTheirHandlers() {
            _DSpreadEvents_ScriptKeyPressEventHandler handler = (s, e) => e.keyAscii = (short)65;
            this.spread.ScriptKeyPress += handler;
            this.spread.BeforeUserSort += (s, e) => e.defaultAction = e.col * 10;
            object key = (short)97;
            int action = 0;
            this.Control().ScriptKeyPress(ref key);
            this.Control().BeforeUserSort(4, 1, ref action);
            Assert.Equal((short)65, key);
            Assert.Equal(40, action);
            // After removal no handler runs, so the boxed 97 comes back unchanged.
            this.spread.ScriptKeyPress -= handler;
            key = (short)97;
            this.Control().ScriptKeyPress(ref key);
            Assert.Equal((short)97, key);
        }
        
        /// <summary>
        /// Mono's exception text is the kind, a colon, then the member's name.
        /// </summary>
        [Fact]
        public void AccessBeforeTheControlExistsNamesMemberAndKind() {
            // ToString is compared rather than Message, so the expected text is the whole string
            // the exception produces.
            Assert.Equal("PropertyGet:MaxRows", Assert.Throws<AxHost.InvalidActiveXStateException>(() => this.spread.MaxRows).ToString());
            Assert.Equal("PropertySet:TypeNumberMin", Assert.Throws<AxHost.InvalidActiveXStateException>(() => this.spread.TypeNumberMin = 1).ToString());
            Assert.Equal("Invoke:SetActiveCell", Assert.Throws<AxHost.InvalidActiveXStateException>(() => this.spread.SetActiveCell(1, 1)).ToString());
        }
    }
}
