namespace AxS626Lib {
    /// <summary>
    /// Carries the channel number from a DIOEdgeCapture callback to handlers; the two argument
    /// classes below do the same for their callbacks.
    /// </summary>
    public class _DS626Events_DIOEdgeCaptureEvent {
        public short chan;
        public _DS626Events_DIOEdgeCaptureEvent(short chan) {
            this.chan = chan;
        }
    }
    
    public class _DS626Events_OverflowCaptureEvent {
        
        public short chan;
        
        public _DS626Events_OverflowCaptureEvent(short chan) {
            this.chan = chan;
        }
    }
    
    public class _DS626Events_IndexCaptureEvent {
        
        public short chan;
        
        public _DS626Events_IndexCaptureEvent(short chan) {
            this.chan = chan;
        }
    }
    
    /// <summary>
    /// ClassInterfaceType.None means COM sees this object only through the interfaces it
    /// implements, here the _DS626Events sink interface that the callbacks arrive on.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class AxS626EventMulticaster : S626Lib._DS626Events {
        
        /// <summary>
        /// Receives every forwarded callback and is also passed as the sender, so handlers see the
        /// control rather than this multicaster.
        /// </summary>
        private AxS626 parent;
        
        public AxS626EventMulticaster(AxS626 parent) {
            this.parent = parent;
        }
        
        /// <summary>
        /// Wraps the raw channel number in an argument object and forwards it, with no check on
        /// chan.
        /// </summary>
        public virtual void DIOEdgeCapture(short chan) {
            _DS626Events_DIOEdgeCaptureEvent e = 
                new _DS626Events_DIOEdgeCaptureEvent(chan);
            this.parent.RaiseOnDIOEdgeCapture(parent, e);
        }
        
        public virtual void OverflowCapture(short chan) {
            _DS626Events_OverflowCaptureEvent e = 
                new _DS626Events_OverflowCaptureEvent(chan);
            this.parent.RaiseOnOverflowCapture(parent, e);
        }
        
        public virtual void IndexCapture(short chan) {
            _DS626Events_IndexCaptureEvent e = 
                new _DS626Events_IndexCaptureEvent(chan);
            this.parent.RaiseOnIndexCapture(parent, e);
        }
    }
    
    /// <summary>
    /// Handler signatures pair the sender with the matching argument class.
    /// </summary>
    public delegate void _DS626Events_DIOEdgeCaptureEventHandler(object sender, _DS626Events_DIOEdgeCaptureEvent e);
    
    public delegate void _DS626Events_OverflowCaptureEventHandler(object sender, _DS626Events_OverflowCaptureEvent e);
    
    public delegate void _DS626Events_IndexCaptureEventHandler(object sender, _DS626Events_IndexCaptureEvent e);
}
