/*
 * Bridges COM connection-point events to .NET delegates. Each add_ method subscribes one handler:
 * it creates its own _ISkypeEvents_SinkHelper, advises it on a connection point that is looked up
 * lazily, and stores the returned cookie. Each remove_ method finds the first helper holding an
 * equal delegate for that event, unadvises its cookie and drops it from the list. Every add_ and
 * remove_ holds a monitor on the instance while it touches the shared container, connection point
 * and helper list. The connection point is looked up on the first add and released, with the list
 * set to null, when a removal leaves no helper for any event.
 */
using System;
using System.Threading;
using System.Collections;
using System.Runtime.InteropServices;
using SKYPE4COMLib;
namespace SKYPE4COMLib
{
    internal sealed partial class _ISkypeEvents_EventProvider : _ISkypeEvents_Event, System.IDisposable
    {

        // Private implementation.
        private System.Runtime.InteropServices.UCOMIConnectionPointContainer m_ConnectionPointContainer;

        /// <summary>
        /// Sink helpers of all events in subscription order, each holding one delegate and its
        /// advise cookie. Null until Init runs, and null again after the last helper is removed;
        /// ArrayList holds object, so readers cast each entry back to _ISkypeEvents_SinkHelper.
        /// </summary>
        private ArrayList m_aEventSinkHelpers = null;

        /// <summary>
        /// Connection point shared by every subscription of every event. Null means none is held:
        /// add_ methods test that to decide whether to call Init, and the removal of the last
        /// helper releases it and sets it back to null.
        /// </summary>
        private System.Runtime.InteropServices.UCOMIConnectionPoint m_ConnectionPoint;

        // Initializes the connection with the connection point container passed in and the guid.
        private void Init(System.Runtime.InteropServices.UCOMIConnectionPointContainer container)
        {
            // Connect to the connection point.
            System.Runtime.InteropServices.UCOMIConnectionPoint tempConnectionPoint = null;
            // The IID is built from a 16-byte array, the length the Guid(byte[]) constructor
            // requires; it selects which connection point the container hands back.
            System.Guid tempGuid = new Guid(new byte[] { 221, 12, 249, 244, 32, 198, 24, 65, 148, 94, 202, 161, 187, 235, 164, 53 });
            // FindConnectionPoint takes the IID by ref. If it throws, neither field has been
            // changed yet and the exception passes out through the add_ method that called Init,
            // whose finally still exits the monitor.
            container.FindConnectionPoint(ref tempGuid, out tempConnectionPoint);

            // Assigned only after the lookup has returned, so a failed lookup leaves
            // m_ConnectionPoint null and the next add_ tries Init again.
            m_ConnectionPoint = tempConnectionPoint;

            // Create the sink helper list.
            m_aEventSinkHelpers = new ArrayList();
        }
        /// <summary>
        /// Subscribes one handler. Under the instance monitor it makes sure a connection point
        /// exists, advises a new sink helper on it, and records the helper so that a later remove_
        /// can find it. Adding the same delegate twice yields two helpers, two advise connections
        /// and two cookies.
        /// </summary>
        public void add_UserAuthorizationRequestReceived(_ISkypeEvents_UserAuthorizationRequestReceivedEventHandler eventHandler)
        {
            // The lock is taken on this, so any other code that locks on the provider object waits
            // on the same monitor as every add_ and remove_ method.
            System.Threading.Monitor.Enter(this);
            try
            {
                // A null connection point means none is held: either nothing was ever added, or
                // the last removal released it. In both cases Init creates the connection point
                // and a fresh list.
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                // Each subscription gets its own helper rather than sharing one, so removing one
                // handler can unadvise exactly that connection without touching the others.
                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                // The starting 0 is never read; Advise assigns tempInt through its out parameter.
                int tempInt = 0;
                // If Advise throws, the helper is never added to the list, and the finally block
                // still releases the monitor. A connection point that Init has just created stays
                // held, together with whatever the list already contained.
                m_ConnectionPoint.Advise(helper, out tempInt);
                // The cookie identifies this advise connection. remove_ passes it back to
                // Unadvise, so it has to be stored on the helper before the helper is listed.
                helper.m_dwCookie = tempInt;

                // Only this event's delegate field is assigned on the helper, and
                // remove_UserAuthorizationRequestReceived matches on this same field.
                helper.m_UserAuthorizationRequestReceivedDelegate = eventHandler;
                // The helper joins one list shared by all event kinds. The size of the whole list,
                // not the number of helpers for this event, later decides when the connection
                // point is released.
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                // Exit sits in finally so that an exception from Init or Advise cannot leave the
                // monitor held.
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Unsubscribes at most one helper. It scans the shared list in order and stops at the
        /// first helper whose UserAuthorizationRequestReceived delegate equals the argument. It
        /// removes and unadvises that helper, and releases the connection point if it was the only
        /// one left. A handler added twice needs two calls.
        /// </summary>
        public void remove_UserAuthorizationRequestReceived(_ISkypeEvents_UserAuthorizationRequestReceivedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // Before the first add, or after the last remove dropped the list, no sink
                // is registered, so there is nothing to remove.
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                // helperCount is the size before any removal; the loop bound and the later
                // last-helper test both use this snapshot. With three helpers listed, removing one
                // leaves two while helperCount stays 3.
                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    // ArrayList stores object, so each entry is cast back. Every entry is a
                    // _ISkypeEvents_SinkHelper, since the add_ methods put nothing else in the
                    // list.
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    // Helpers made for other events leave this field unset and fail the null test.
                    // Delegate.Equals compares target and method, so a new delegate built from the
                    // same method and target matches; a null argument never matches.
                    if (helper_loopVariable.m_UserAuthorizationRequestReceivedDelegate != null && helper_loopVariable.m_UserAuthorizationRequestReceivedDelegate.Equals(eventHandler) == true)
                    {
                        // RemoveAt runs before Unadvise, so if Unadvise throws, the helper is
                        // already gone from the list and the finally still exits the monitor.
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        // Tested against the snapshot. A helperCount of 3 means two helpers
                        // remain, so the loop just breaks and the connection point stays. A
                        // helperCount of 1 means the list is now empty, so control falls into the
                        // bare block below.
                        if (helperCount > 1)
                            break;
                        {
                            // Reached only when the removed helper was the sole entry. The runtime
                            // callable wrapper for the connection point is released and both
                            // fields are cleared, so the next add_ of any event runs Init again.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        // After a match the loop ends whether or not the connection point was
                        // released, so only one helper is removed per call.
                        break;
                    }

                    // No match at this index, so move on. If the scan ends without a match,
                    // nothing changes and no error is raised.
                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Follows the same subscription path as the other add_ methods, keyed on
        /// m_UILanguageChangedDelegate. Example: with two Mute handlers already listed, this call
        /// skips Init, advises a third helper, and the list count becomes 3.
        /// </summary>
        public void add_UILanguageChanged(_ISkypeEvents_UILanguageChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                // Setting this field is what ties the helper to the UILanguageChanged event;
                // remove_UILanguageChanged looks only at this field.
                helper.m_UILanguageChangedDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first helper whose UILanguageChanged delegate equals the argument. Handlers
        /// of other events in the shared list are stepped over, because their UILanguageChanged
        /// field is null.
        /// </summary>
        public void remove_UILanguageChanged(_ISkypeEvents_UILanguageChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // A null list means no helper exists at all. The method then leaves at once
                // without touching the connection point, which is also null in that state.
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_UILanguageChangedDelegate != null && helper_loopVariable.m_UILanguageChangedDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        // Example: one UILanguageChanged handler and one Mute handler are listed.
                        // Removing the UILanguageChanged one sees helperCount 2 and breaks,
                        // keeping the connection point for the Mute helper.
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Subscribes a SilentModeStatusChanged handler through its own helper. The monitor is held
        /// from the null test through the list insert, so two threads adding at once cannot both
        /// run Init.
        /// </summary>
        public void add_SilentModeStatusChanged(_ISkypeEvents_SilentModeStatusChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // Init creates a new list unconditionally. It is reached only while
                    // m_ConnectionPoint is null, a state in which the list is null or holds no
                    // helper, so no listed helper is lost here.
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_SilentModeStatusChangedDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one SilentModeStatusChanged subscription. The scan is linear over every helper
        /// of every event, so its cost grows with the total number of subscriptions, not only with
        /// those for this event.
        /// </summary>
        public void remove_SilentModeStatusChanged(_ISkypeEvents_SilentModeStatusChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_SilentModeStatusChangedDelegate != null && helper_loopVariable.m_SilentModeStatusChangedDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        // A removal that leaves other helpers, of this event or any other, stops
                        // here with the connection point still held.
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a CallVideoReceiveStatusChanged handler. Each call advises a new helper, so
        /// subscribing N handlers to this event creates N advise connections on the same connection
        /// point.
        /// </summary>
        public void add_CallVideoReceiveStatusChanged(_ISkypeEvents_CallVideoReceiveStatusChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                // The cookie is copied into the helper straight after Advise returns, before
                // anything else can fail.
                helper.m_dwCookie = tempInt;

                helper.m_CallVideoReceiveStatusChangedDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first matching CallVideoReceiveStatusChanged helper. Example: the list is
        /// [Mute, CallVideoReceiveStatusChanged(h), CallVideoReceiveStatusChanged(h)] and the
        /// argument is h. At i=0 the null test fails; at i=1 the helper matches and is removed and
        /// unadvised; helperCount 3 leads to break, and one h subscription remains.
        /// </summary>
        public void remove_CallVideoReceiveStatusChanged(_ISkypeEvents_CallVideoReceiveStatusChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_CallVideoReceiveStatusChangedDelegate != null && helper_loopVariable.m_CallVideoReceiveStatusChangedDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        // Unadvise receives the cookie that add_CallVideoReceiveStatusChanged
                        // stored, ending just this helper's connection.
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a CallVideoSendStatusChanged handler, looking up the connection point first if none
        /// is held. The first subscription of any event therefore pays for FindConnectionPoint.
        /// </summary>
        public void add_CallVideoSendStatusChanged(_ISkypeEvents_CallVideoSendStatusChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    // m_ConnectionPointContainer is the object passed to the constructor. If that
                    // was null, Init fails when it calls FindConnectionPoint, and the exception
                    // leaves through the finally.
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_CallVideoSendStatusChangedDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one CallVideoSendStatusChanged subscription, and the whole connection point when
        /// that subscription was the last helper in the list.
        /// </summary>
        public void remove_CallVideoSendStatusChanged(_ISkypeEvents_CallVideoSendStatusChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    // Both checks are needed: the null test filters out helpers made for other
                    // events before Equals is called on the stored delegate.
                    if (helper_loopVariable.m_CallVideoSendStatusChangedDelegate != null && helper_loopVariable.m_CallVideoSendStatusChangedDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a CallVideoStatusChanged handler through a dedicated helper and cookie. Nothing
        /// checks for an existing equal delegate, so duplicates are kept as separate subscriptions.
        /// </summary>
        public void add_CallVideoStatusChanged(_ISkypeEvents_CallVideoStatusChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_CallVideoStatusChangedDelegate = eventHandler;
                // The helper is listed only after Advise has returned, so every listed helper
                // carries a cookie from a successful Advise.
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first CallVideoStatusChanged helper equal to the argument. Later equal
        /// helpers stay advised until further calls remove them one by one.
        /// </summary>
        public void remove_CallVideoStatusChanged(_ISkypeEvents_CallVideoStatusChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_CallVideoStatusChangedDelegate != null && helper_loopVariable.m_CallVideoStatusChangedDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        // Example: a single CallVideoStatusChanged handler is the only helper.
                        // helperCount is 1, the test fails, and the block below releases the
                        // connection point and clears both fields.
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a ChatMemberRoleChanged handler. Whether Init runs depends only on
        /// m_ConnectionPoint, not on how many helpers exist.
        /// </summary>
        public void add_ChatMemberRoleChanged(_ISkypeEvents_ChatMemberRoleChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                // remove_ChatMemberRoleChanged compares against this field only, so the delegate
                // has to be stored here for that method to find it.
                helper.m_ChatMemberRoleChangedDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one ChatMemberRoleChanged helper. The index advances only when a helper does not
        /// match, and the loop breaks after the single removal, so the shift caused by RemoveAt
        /// never makes the scan skip or misread an entry.
        /// </summary>
        public void remove_ChatMemberRoleChanged(_ISkypeEvents_ChatMemberRoleChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_ChatMemberRoleChangedDelegate != null && helper_loopVariable.m_ChatMemberRoleChangedDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            // ReleaseComObject decrements the reference count of the connection
                            // point's runtime callable wrapper. The field is then nulled so that
                            // no later call uses the released wrapper.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a ChatMembersChanged handler under the instance monitor. The finally releases the
        /// monitor even when Init or Advise throws.
        /// </summary>
        public void add_ChatMembersChanged(_ISkypeEvents_ChatMembersChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_ChatMembersChangedDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first ChatMembersChanged helper equal to the argument. Passing a handler
        /// that was never added scans the whole list and returns with no change.
        /// </summary>
        public void remove_ChatMembersChanged(_ISkypeEvents_ChatMembersChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                // Example: the helpers are [ChatMembersChanged(a), ChatMembersChanged(b)] and the
                // argument is b. helperCount is 2; i=0 fails Equals; i=1 matches, so b is removed
                // and unadvised; the test 2 > 1 then breaks, and a stays subscribed.
                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_ChatMembersChangedDelegate != null && helper_loopVariable.m_ChatMembersChangedDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            // Setting the list to null, rather than leaving it empty, is what
                            // makes later remove_ calls return early and later add_ calls go
                            // through Init.
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a CallTransferStatusChanged handler. The advise cookie and the delegate live on the
        /// same helper, which pairs each subscription with its own connection.
        /// </summary>
        public void add_CallTransferStatusChanged(_ISkypeEvents_CallTransferStatusChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                // Advise hands the helper to the connection point as the event sink. The cookie it
                // returns is needed later to end this one connection.
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_CallTransferStatusChangedDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one CallTransferStatusChanged subscription and unadvises it. If no helper of any
        /// event remains, it also releases the connection point.
        /// </summary>
        public void remove_CallTransferStatusChanged(_ISkypeEvents_CallTransferStatusChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    // Equals on delegates compares values: two delegates for the same static
                    // method, or for the same method on the same object, compare equal even when
                    // they were created separately.
                    if (helper_loopVariable.m_CallTransferStatusChangedDelegate != null && helper_loopVariable.m_CallTransferStatusChangedDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a FileTransferStatusChanged handler by advising a new helper. On success the shared
        /// list ends up one entry longer; if Advise throws, the list is unchanged.
        /// </summary>
        public void add_FileTransferStatusChanged(_ISkypeEvents_FileTransferStatusChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_FileTransferStatusChangedDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first FileTransferStatusChanged helper equal to the argument. A null
        /// argument matches nothing, because Equals with null returns false.
        /// </summary>
        public void remove_FileTransferStatusChanged(_ISkypeEvents_FileTransferStatusChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_FileTransferStatusChangedDelegate != null && helper_loopVariable.m_FileTransferStatusChangedDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        // helperCount was taken before RemoveAt, so a value of 1 here means the
                        // list has just become empty.
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a WallpaperChanged handler. If an earlier removal released the connection point,
        /// this call looks it up again on the same container, so subscriptions can start again
        /// after the count has dropped to zero.
        /// </summary>
        public void add_WallpaperChanged(_ISkypeEvents_WallpaperChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                // The helper carries the WallpaperChanged delegate, and only helpers with this
                // field set are considered by remove_WallpaperChanged.
                helper.m_WallpaperChangedDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one WallpaperChanged subscription. Example: with only a WallpaperChanged handler
        /// listed, the call removes it, unadvises its cookie, releases the connection point, and
        /// leaves both shared fields null.
        /// </summary>
        public void remove_WallpaperChanged(_ISkypeEvents_WallpaperChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                // The early return also avoids calling Unadvise on a null connection point, since
                // both fields are null together in this state.
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_WallpaperChangedDelegate != null && helper_loopVariable.m_WallpaperChangedDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a PluginMenuItemClicked handler. The connection point found by Init is shared by
        /// every event's helpers, so this add_ and every other use one connection point and differ
        /// only in which delegate field they set.
        /// </summary>
        public void add_PluginMenuItemClicked(_ISkypeEvents_PluginMenuItemClickedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                // After this line the helper is complete: it holds the cookie from Advise and the
                // PluginMenuItemClicked delegate.
                helper.m_PluginMenuItemClickedDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first PluginMenuItemClicked helper equal to the argument and unadvises its
        /// cookie. The connection point is released only when that helper was the last one listed.
        /// </summary>
        public void remove_PluginMenuItemClicked(_ISkypeEvents_PluginMenuItemClickedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_PluginMenuItemClickedDelegate != null && helper_loopVariable.m_PluginMenuItemClickedDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        // The cookie comes from the helper just taken out of the list, so it names
                        // the connection that add_PluginMenuItemClicked created for that helper.
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a PluginEventClicked handler through its own helper, advise connection and list
        /// entry.
        /// </summary>
        public void add_PluginEventClicked(_ISkypeEvents_PluginEventClickedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_PluginEventClickedDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one PluginEventClicked helper. The monitor is held across the scan, the list
        /// edit and the COM calls, so a concurrent add_ cannot see the list between RemoveAt and
        /// the release below.
        /// </summary>
        public void remove_PluginEventClicked(_ISkypeEvents_PluginEventClickedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_PluginEventClickedDelegate != null && helper_loopVariable.m_PluginEventClickedDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            // Reached only when helperCount is 1. With helperCount 4, for
                            // instance, the break above keeps the connection point for the three
                            // remaining helpers.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a CallSeenStatusChanged handler. Like every add_ here, a successful call leaves one
        /// more listed helper and one more advise connection.
        /// </summary>
        public void add_CallSeenStatusChanged(_ISkypeEvents_CallSeenStatusChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_CallSeenStatusChangedDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first CallSeenStatusChanged helper equal to the argument. Entries before it
        /// that belong to other events are passed over by the null test on this field.
        /// </summary>
        public void remove_CallSeenStatusChanged(_ISkypeEvents_CallSeenStatusChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    // The cast would throw InvalidCastException only for an entry that is not a
                    // sink helper, and the add_ methods list nothing else.
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_CallSeenStatusChangedDelegate != null && helper_loopVariable.m_CallSeenStatusChangedDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds an AsyncSearchUsersFinished handler. Example of the first call after construction:
        /// m_ConnectionPoint is null, so Init finds the connection point and creates an empty list;
        /// Advise returns a cookie; the list then holds one helper.
        /// </summary>
        public void add_AsyncSearchUsersFinished(_ISkypeEvents_AsyncSearchUsersFinishedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_AsyncSearchUsersFinishedDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one AsyncSearchUsersFinished subscription. When it was the only helper, the
        /// connection point is released, and the next add of any event finds it again.
        /// </summary>
        public void remove_AsyncSearchUsersFinished(_ISkypeEvents_AsyncSearchUsersFinishedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_AsyncSearchUsersFinishedDelegate != null && helper_loopVariable.m_AsyncSearchUsersFinishedDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a CallInputStatusChanged handler. The monitor serialises this call with removals,
        /// so a removal that releases the connection point cannot interleave with the null test and
        /// the Advise here.
        /// </summary>
        public void add_CallInputStatusChanged(_ISkypeEvents_CallInputStatusChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_CallInputStatusChangedDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first CallInputStatusChanged helper equal to the argument, then stops; equal
        /// helpers further along stay advised.
        /// </summary>
        public void remove_CallInputStatusChanged(_ISkypeEvents_CallInputStatusChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_CallInputStatusChangedDelegate != null && helper_loopVariable.m_CallInputStatusChangedDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        // Example: the list is [CallInputStatusChanged(h)] only. helperCount is 1,
                        // so after RemoveAt and Unadvise the block below releases the connection
                        // point.
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds an SmsTargetStatusChanged handler by advising a new helper on the shared connection
        /// point and appending the helper to the list.
        /// </summary>
        public void add_SmsTargetStatusChanged(_ISkypeEvents_SmsTargetStatusChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                // remove_SmsTargetStatusChanged compares this stored delegate with Equals, so the
                // caller can later pass an equal delegate instead of this exact instance.
                helper.m_SmsTargetStatusChangedDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one SmsTargetStatusChanged helper. The loop variable i advances only on a miss,
        /// and a hit always ends the loop.
        /// </summary>
        public void remove_SmsTargetStatusChanged(_ISkypeEvents_SmsTargetStatusChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_SmsTargetStatusChangedDelegate != null && helper_loopVariable.m_SmsTargetStatusChangedDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        // If Unadvise throws, the helper has already been removed and the
                        // connection point is not released, even when the list is now empty; the
                        // finally still exits the monitor.
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds an SmsMessageStatusChanged handler. The helper is appended at the end, so earlier
        /// subscriptions are matched first by later remove_ scans.
        /// </summary>
        public void add_SmsMessageStatusChanged(_ISkypeEvents_SmsMessageStatusChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_SmsMessageStatusChangedDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first SmsMessageStatusChanged helper, in list order, whose delegate equals
        /// the argument.
        /// </summary>
        public void remove_SmsMessageStatusChanged(_ISkypeEvents_SmsMessageStatusChangedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                // Example: four helpers of mixed events give helperCount 4. The loop visits
                // indices 0 to 3 at most, and a removal always breaks before the shortened list
                // could be read past its end.
                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_SmsMessageStatusChangedDelegate != null && helper_loopVariable.m_SmsMessageStatusChangedDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a UserMood handler. Init runs inside the lock, so concurrent first subscribers
        /// cannot both run it: the second sees the connection point that the first stored.
        /// </summary>
        public void add_UserMood(_ISkypeEvents_UserMoodEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_UserMoodDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one UserMood subscription and, if it was the last helper listed, releases the
        /// connection point.
        /// </summary>
        public void remove_UserMood(_ISkypeEvents_UserMoodEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    // The null test comes first, so Equals is never called on a helper that has no
                    // UserMood delegate.
                    if (helper_loopVariable.m_UserMoodDelegate != null && helper_loopVariable.m_UserMoodDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a GroupDeleted handler through a new helper whose cookie and delegate are both set
        /// before the helper is listed.
        /// </summary>
        public void add_GroupDeleted(_ISkypeEvents_GroupDeletedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_GroupDeletedDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first GroupDeleted helper equal to the argument. A miss leaves the list and
        /// the connection point as they were.
        /// </summary>
        public void remove_GroupDeleted(_ISkypeEvents_GroupDeletedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_GroupDeletedDelegate != null && helper_loopVariable.m_GroupDeletedDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            // Example: after subscribing a single GroupDeleted handler and
                            // removing it, helperCount was 1, so the connection point is released
                            // here and m_ConnectionPoint becomes null again.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a GroupUsers handler. As in the other add_ methods, a failure in Advise leaves the
        /// list without the new helper.
        /// </summary>
        public void add_GroupUsers(_ISkypeEvents_GroupUsersEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_GroupUsersDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one GroupUsers subscription from the shared list, unadvising it by its own
        /// cookie.
        /// </summary>
        public void remove_GroupUsers(_ISkypeEvents_GroupUsersEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_GroupUsersDelegate != null && helper_loopVariable.m_GroupUsersDelegate.Equals(eventHandler) == true)
                    {
                        // The entry is removed at index i, the position just read, so the helper
                        // removed is the one whose delegate matched.
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a GroupExpanded handler. The new helper's only assigned delegate is
        /// m_GroupExpandedDelegate.
        /// </summary>
        public void add_GroupExpanded(_ISkypeEvents_GroupExpandedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_GroupExpandedDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first GroupExpanded helper equal to the argument and unadvises it by its
        /// stored cookie.
        /// </summary>
        public void remove_GroupExpanded(_ISkypeEvents_GroupExpandedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_GroupExpandedDelegate != null && helper_loopVariable.m_GroupExpandedDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        // Example: the helpers are [GroupExpanded(h), Mute(m)] and the argument is
                        // h. helperCount is 2 and i=0 matches, so h is removed and unadvised; 2 >
                        // 1 then breaks, and the Mute helper keeps the connection point in use.
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a GroupVisible handler, creating the connection point first if none is held.
        /// </summary>
        public void add_GroupVisible(_ISkypeEvents_GroupVisibleEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_GroupVisibleDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one GroupVisible subscription. The connection point survives unless this was the
        /// last helper of any event.
        /// </summary>
        public void remove_GroupVisible(_ISkypeEvents_GroupVisibleEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_GroupVisibleDelegate != null && helper_loopVariable.m_GroupVisibleDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            // The list reference is dropped rather than emptied, so the null test
                            // at the top of every remove_ method returns early until the next
                            // add_.
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a ContactsFocused handler. Calling it twice with the same delegate gives two
        /// helpers, and a single remove_ContactsFocused call then leaves one of them subscribed.
        /// </summary>
        public void add_ContactsFocused(_ISkypeEvents_ContactsFocusedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_ContactsFocusedDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first ContactsFocused helper whose delegate equals the argument.
        /// </summary>
        public void remove_ContactsFocused(_ISkypeEvents_ContactsFocusedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_ContactsFocusedDelegate != null && helper_loopVariable.m_ContactsFocusedDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        // Each listed helper's cookie is passed to Unadvise here once, after the
                        // helper has left the list, and the helper is not kept afterwards.
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds an ApplicationReceiving handler. The connection point, the list and the lock are
        /// the same ones all other events use.
        /// </summary>
        public void add_ApplicationReceiving(_ISkypeEvents_ApplicationReceivingEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_ApplicationReceivingDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one ApplicationReceiving subscription. The scan starts at index 0, so the oldest
        /// matching subscription is removed first.
        /// </summary>
        public void remove_ApplicationReceiving(_ISkypeEvents_ApplicationReceivingEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_ApplicationReceivingDelegate != null && helper_loopVariable.m_ApplicationReceivingDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        // A helperCount of 2 or more means the removal leaves at least one helper,
                        // so the connection point is kept for it.
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds an ApplicationSending handler through a dedicated sink helper advised on the shared
        /// connection point.
        /// </summary>
        public void add_ApplicationSending(_ISkypeEvents_ApplicationSendingEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_ApplicationSendingDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first ApplicationSending helper equal to the argument and ends its advise
        /// connection.
        /// </summary>
        public void remove_ApplicationSending(_ISkypeEvents_ApplicationSendingEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    // Helpers of other events are skipped here by the null test; only
                    // ApplicationSending helpers reach Equals.
                    if (helper_loopVariable.m_ApplicationSendingDelegate != null && helper_loopVariable.m_ApplicationSendingDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds an ApplicationDatagram handler. If Init throws, nothing is listed, and the
        /// exception reaches the caller after the monitor has been released.
        /// </summary>
        public void add_ApplicationDatagram(_ISkypeEvents_ApplicationDatagramEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_ApplicationDatagramDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one ApplicationDatagram subscription, releasing the connection point only when
        /// the list empties.
        /// </summary>
        public void remove_ApplicationDatagram(_ISkypeEvents_ApplicationDatagramEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_ApplicationDatagramDelegate != null && helper_loopVariable.m_ApplicationDatagramDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            // Only the removal of the sole remaining helper gets here. The
                            // connection point's wrapper is released and both shared fields go
                            // back to the state they had before the first add.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds an ApplicationStreams handler. Each call costs one Advise on the connection point.
        /// </summary>
        public void add_ApplicationStreams(_ISkypeEvents_ApplicationStreamsEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_ApplicationStreamsDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first ApplicationStreams helper equal to the argument; at most one Unadvise
        /// is made per call.
        /// </summary>
        public void remove_ApplicationStreams(_ISkypeEvents_ApplicationStreamsEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                // helperCount is 0 only if Init created the list but no Advise has succeeded
                // since; the loop then does nothing.
                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_ApplicationStreamsDelegate != null && helper_loopVariable.m_ApplicationStreamsDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds an ApplicationConnecting handler. Init runs only if no connection point is held.
        /// </summary>
        public void add_ApplicationConnecting(_ISkypeEvents_ApplicationConnectingEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_ApplicationConnectingDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one ApplicationConnecting subscription and releases the connection point when
        /// the list empties.
        /// </summary>
        public void remove_ApplicationConnecting(_ISkypeEvents_ApplicationConnectingEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    // Matching uses delegate equality on m_ApplicationConnectingDelegate, so a
                    // multicast delegate matches only one with an equal invocation list.
                    if (helper_loopVariable.m_ApplicationConnectingDelegate != null && helper_loopVariable.m_ApplicationConnectingDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a VoicemailStatus handler. Example: with five helpers already listed for other
        /// events, this call skips Init and the list grows to six.
        /// </summary>
        public void add_VoicemailStatus(_ISkypeEvents_VoicemailStatusEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_VoicemailStatusDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first VoicemailStatus helper equal to the argument.
        /// </summary>
        public void remove_VoicemailStatus(_ISkypeEvents_VoicemailStatusEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_VoicemailStatusDelegate != null && helper_loopVariable.m_VoicemailStatusDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        // With the six helpers of the add_ example, removing the VoicemailStatus
                        // one sees helperCount 6 and breaks, leaving five helpers and the
                        // connection point in place.
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a CallDtmfReceived handler through its own helper and cookie.
        /// </summary>
        public void add_CallDtmfReceived(_ISkypeEvents_CallDtmfReceivedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_CallDtmfReceivedDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one CallDtmfReceived subscription. Calling it again with the same delegate
        /// removes the next equal helper, if there is one.
        /// </summary>
        public void remove_CallDtmfReceived(_ISkypeEvents_CallDtmfReceivedEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_CallDtmfReceivedDelegate != null && helper_loopVariable.m_CallDtmfReceivedDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            // The release happens inside the monitor, so no add_ can advise on the
                            // connection point while its wrapper is being released.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }


        /// <summary>
        /// Adds an AutoAway handler. The helper is advised before it is listed, and the monitor
        /// covers both steps.
        /// </summary>
        public void add_AutoAway(_ISkypeEvents_AutoAwayEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_AutoAwayDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first AutoAway helper equal to the argument.
        /// </summary>
        public void remove_AutoAway(_ISkypeEvents_AutoAwayEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_AutoAwayDelegate != null && helper_loopVariable.m_AutoAwayDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        // Example: AutoAway handlers h1 and h2 are listed. Removing h2 sees
                        // helperCount 2 and breaks; removing h1 afterwards sees helperCount 1 and
                        // releases the connection point.
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a MessageHistory handler to the shared list with its own advise cookie.
        /// </summary>
        public void add_MessageHistory(_ISkypeEvents_MessageHistoryEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_MessageHistoryDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one MessageHistory subscription.
        /// </summary>
        public void remove_MessageHistory(_ISkypeEvents_MessageHistoryEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_MessageHistoryDelegate != null && helper_loopVariable.m_MessageHistoryDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        // Unadvise is called even when the connection point is about to be
                        // released just below, so the connection for this cookie ends before the
                        // wrapper reference is dropped.
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a MessageStatus handler. A null handler is stored as a null field, so no later
        /// remove_MessageStatus call matches that helper.
        /// </summary>
        public void add_MessageStatus(_ISkypeEvents_MessageStatusEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_MessageStatusDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first MessageStatus helper equal to the argument and unadvises it.
        /// </summary>
        public void remove_MessageStatus(_ISkypeEvents_MessageStatusEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_MessageStatusDelegate != null && helper_loopVariable.m_MessageStatusDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a Mute handler through a new sink helper; the same handler may be added more than
        /// once.
        /// </summary>
        public void add_Mute(_ISkypeEvents_MuteEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_MuteDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one Mute subscription. The connection point is kept unless the removed helper
        /// was the last one in the list.
        /// </summary>
        public void remove_Mute(_ISkypeEvents_MuteEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    // Example: the helpers are [Mute(m1), Mute(m2)] and the argument is m2. At i=0
                    // Equals fails and i becomes 1; at i=1 the helper matches.
                    if (helper_loopVariable.m_MuteDelegate != null && helper_loopVariable.m_MuteDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a CallHistory handler, finding the connection point first when none is held.
        /// </summary>
        public void add_CallHistory(_ISkypeEvents_CallHistoryEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_CallHistoryDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first CallHistory helper equal to the argument and unadvises it.
        /// </summary>
        public void remove_CallHistory(_ISkypeEvents_CallHistoryEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_CallHistoryDelegate != null && helper_loopVariable.m_CallHistoryDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            // Example: the only listed helper is CallHistory(h). Removing h gives
                            // helperCount 1, so this release runs, and the next add_ calls Init
                            // again.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a CallStatus handler. Concurrency with the other add_ and remove_ calls is handled
        /// by the instance monitor alone.
        /// </summary>
        public void add_CallStatus(_ISkypeEvents_CallStatusEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_CallStatusDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one CallStatus subscription.
        /// </summary>
        public void remove_CallStatus(_ISkypeEvents_CallStatusEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_CallStatusDelegate != null && helper_loopVariable.m_CallStatusDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        // Unadvise takes the cookie stored by add_CallStatus; no other state is
                        // needed to end the connection.
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds an OnlineStatus handler through a dedicated helper.
        /// </summary>
        public void add_OnlineStatus(_ISkypeEvents_OnlineStatusEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_OnlineStatusDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first OnlineStatus helper equal to the argument. A handler that was never
        /// added causes a full scan and no change.
        /// </summary>
        public void remove_OnlineStatus(_ISkypeEvents_OnlineStatusEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_OnlineStatusDelegate != null && helper_loopVariable.m_OnlineStatusDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    // Advancing only on a miss is what lets the loop compare every entry up to
                    // helperCount.
                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a UserStatus handler, storing the cookie from Advise on the helper before listing
        /// it.
        /// </summary>
        public void add_UserStatus(_ISkypeEvents_UserStatusEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_UserStatusDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one UserStatus subscription, and releases the connection point if it was the
        /// last helper.
        /// </summary>
        public void remove_UserStatus(_ISkypeEvents_UserStatusEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    // Delegates for other events sit in other fields, so a handler attached to
                    // another event is never removed by this call.
                    if (helper_loopVariable.m_UserStatusDelegate != null && helper_loopVariable.m_UserStatusDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a ConnectionStatus handler. The container cast by the constructor is used only
        /// through Init, and only when no connection point is held.
        /// </summary>
        public void add_ConnectionStatus(_ISkypeEvents_ConnectionStatusEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_ConnectionStatusDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first ConnectionStatus helper equal to the argument.
        /// </summary>
        public void remove_ConnectionStatus(_ISkypeEvents_ConnectionStatusEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_ConnectionStatusDelegate != null && helper_loopVariable.m_ConnectionStatusDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        // Example: the helpers are [ConnectionStatus(c), AttachmentStatus(a),
                        // Error(e)] and the argument is c. helperCount is 3, the removal happens
                        // at i=0, and the loop breaks with two helpers left.
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds an AttachmentStatus handler. As elsewhere, the monitor is released in finally
        /// whatever happens inside.
        /// </summary>
        public void add_AttachmentStatus(_ISkypeEvents_AttachmentStatusEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_AttachmentStatusDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one AttachmentStatus subscription.
        /// </summary>
        public void remove_AttachmentStatus(_ISkypeEvents_AttachmentStatusEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_AttachmentStatusDelegate != null && helper_loopVariable.m_AttachmentStatusDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            // Continuing the ConnectionStatus example: once only one helper is
                            // left, its removal reaches this release.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds an Error handler with its own helper, cookie and list entry.
        /// </summary>
        public void add_Error(_ISkypeEvents_ErrorEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_ErrorDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first Error helper equal to the argument.
        /// </summary>
        public void remove_Error(_ISkypeEvents_ErrorEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_ErrorDelegate != null && helper_loopVariable.m_ErrorDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        // One match per call: after the break the monitor is released and the
                        // method returns.
                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a Reply handler. Init is called only if the connection point is null at this
        /// moment.
        /// </summary>
        public void add_Reply(_ISkypeEvents_ReplyEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_ReplyDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes one Reply subscription.
        /// </summary>
        public void remove_Reply(_ISkypeEvents_ReplyEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_ReplyDelegate != null && helper_loopVariable.m_ReplyDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        // Tests the count from before the removal: a value above 1 means other
                        // helpers remain, so the connection point is kept.
                        if (helperCount > 1)
                            break;
                        {
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Adds a Command handler to the shared helper list after advising it.
        /// </summary>
        public void add_Command(_ISkypeEvents_CommandEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                {
                    Init(m_ConnectionPointContainer);
                }

                _ISkypeEvents_SinkHelper helper = new _ISkypeEvents_SinkHelper();

                int tempInt = 0;
                m_ConnectionPoint.Advise(helper, out tempInt);
                helper.m_dwCookie = tempInt;

                helper.m_CommandDelegate = eventHandler;
                m_aEventSinkHelpers.Add(helper);

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes the first Command helper equal to the argument, and releases the connection
        /// point when the list empties.
        /// </summary>
        public void remove_Command(_ISkypeEvents_CommandEventHandler eventHandler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_aEventSinkHelpers == null)
                {
                    return;
                }

                int helperCount = m_aEventSinkHelpers.Count;
                int i = 0;

                while (i < helperCount)
                {
                    _ISkypeEvents_SinkHelper helper_loopVariable = (_ISkypeEvents_SinkHelper)m_aEventSinkHelpers[i];

                    if (helper_loopVariable.m_CommandDelegate != null && helper_loopVariable.m_CommandDelegate.Equals(eventHandler) == true)
                    {
                        m_aEventSinkHelpers.RemoveAt(i);
                        m_ConnectionPoint.Unadvise(helper_loopVariable.m_dwCookie);
                        if (helperCount > 1)
                            break;
                        {
                            // The same release step as in every remove_ method. Afterwards
                            // add_Command, or any other add_, finds the connection point again
                            // through Init.
                            System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        break;
                    }

                    i++;
                }

            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        /// <summary>
        /// Stores the container only; no connection point is looked up until the first add_ call.
        /// </summary>
        public _ISkypeEvents_EventProvider(object container)
        {
            // The argument has to implement UCOMIConnectionPointContainer, or this cast throws
            // InvalidCastException. A null argument passes the cast and fails later, inside Init.
            m_ConnectionPointContainer = (System.Runtime.InteropServices.UCOMIConnectionPointContainer)container;
        }
        /// <summary>
        /// This runs the finalizer's work (ReleaseSinks) directly and then tells the garbage
        /// collector not to run the finalizer, so that logic executes once on this path.
        /// </summary>
        public void Dispose()
        {
            // Unlike the add_ and remove_ methods, Dispose enters no monitor on this before this
            // call.
            this.ReleaseSinks();
            // Without this, the finalizer thread would run ReleaseSinks again after Dispose had
            // already run it.
            GC.SuppressFinalize(this);
        }
    }
}
