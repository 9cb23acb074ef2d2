// The other piece of the event provider. C# lets the public add_/remove_ methods of the
// first piece stand behind an interface event only through an explicit implementation, and it
// refuses a call to Finalize: the finalizer and Dispose both call ReleaseSinks instead.
using System;
using System.Runtime.InteropServices;

namespace SKYPE4COMLib
{
    internal sealed partial class _ISkypeEvents_EventProvider
    {
        event _ISkypeEvents_CallStatusEventHandler _ISkypeEvents_Event.CallStatus
        {
            add { add_CallStatus(value); }
            remove { remove_CallStatus(value); }
        }

        ~_ISkypeEvents_EventProvider()
        {
            ReleaseSinks();
        }

        /// <summary>
        /// Unadvises every sink still registered and releases the connection point, under the same
        /// lock as the add and remove methods. It does nothing when no handler is registered.
        /// </summary>
        private void ReleaseSinks()
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    return;
                }
                foreach (_ISkypeEvents_SinkHelper helper in m_aEventSinkHelpers)
                {
                    m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                }
                Marshal.ReleaseComObject(m_ConnectionPoint);
                m_ConnectionPoint = null;
                m_aEventSinkHelpers = null;
            }
            catch (Exception)
            {
                // The client may be gone already; there is nothing left to release then.
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
    }
}
