/*
 * Receives callbacks from the COM event source and forwards each one to the handler the provider
 * stored in the matching field, ignoring callbacks whose field is null.
 */
namespace S626Lib
{
    using System.Runtime.CompilerServices;

    [CompilerGenerated]
    internal sealed class _DS626Events_SinkHelper : _DS626Events
    {
        private object __identity;
        /// <summary>
        /// Cookie from Advise, kept so the provider can Unadvise this sink.
        /// </summary>
        internal int m_dwCookie;
        internal _DS626Events_DIOEdgeCaptureEventHandler m_DIOEdgeCaptureDelegate;
        internal _DS626Events_OverflowCaptureEventHandler m_OverflowCaptureDelegate;
        internal _DS626Events_IndexCaptureEventHandler m_IndexCaptureDelegate;

        public void DIOEdgeCapture(byte diocMask)
        {
            // Null unless this sink was added for this event.
            if (this.m_DIOEdgeCaptureDelegate != null)
            {
                this.m_DIOEdgeCaptureDelegate(diocMask);
            }
        }

        public void IndexCapture(short chan)
        {
            if (this.m_IndexCaptureDelegate != null)
            {
                this.m_IndexCaptureDelegate(chan);
            }
        }

        public void OverflowCapture(short chan)
        {
            if (this.m_OverflowCaptureDelegate != null)
            {
                this.m_OverflowCaptureDelegate(chan);
            }
        }
    }
}
