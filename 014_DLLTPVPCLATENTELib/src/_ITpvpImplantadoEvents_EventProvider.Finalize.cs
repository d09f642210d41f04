#pragma warning disable 0465

namespace DLLTPVPCLATENTELib {

    internal sealed partial class _ITpvpImplantadoEvents_EventProvider {

        /// <summary>
        /// Called by Dispose: every sink still advised is unadvised from the terminal, and the provider lets go of
        /// its connection point.
        /// </summary>
        private new void Finalize() {
            lock(this) {
                if ((this.m_ConnectionPoint != null)) {
                    foreach (_ITpvpImplantadoEvents_SinkHelper SinkHelper in this.m_aEventSinkHelpers) {
                        this.m_ConnectionPoint.Unadvise(SinkHelper.m_dwCookie);
                    }
                    this.m_aEventSinkHelpers = null;
                    this.m_ConnectionPoint = null;
                }
            }
        }
    }
}

#pragma warning restore 0465
