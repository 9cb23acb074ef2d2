/*
 * Receives callbacks from a COM event source and hands each one to a managed delegate. The single
 * sealed type implements _ISkypeEvents. It holds one public delegate field and one forwarding
 * method per callback, and each method checks its field and, when a handler is set, calls it with
 * the arguments exactly as received. All fields start empty in the internal constructor and are
 * assigned from outside the class, so a callback that arrives before its field is set is silently
 * dropped. The integer m_dwCookie is the only non-delegate state, and this class never reads it.
 */
namespace SKYPE4COMLib
{
    using System.ComponentModel;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    using System.Security;


    /// <summary>
    /// With ClassInterfaceType.None no class interface is exposed to COM, so COM callers reach this
    /// object only through the interfaces it implements, here _ISkypeEvents, whose methods are the
    /// forwarders below.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class _ISkypeEvents_SinkHelper : _ISkypeEvents
    {
        // Fields
        public _ISkypeEvents_UserAuthorizationRequestReceivedEventHandler m_UserAuthorizationRequestReceivedDelegate;
        /// <summary>
        /// Each delegate field in this block is public and writable, so outside code attaches and
        /// detaches handlers by assigning or combining into it. A null field means no handler, and
        /// the matching callback then does nothing.
        /// </summary>
        public _ISkypeEvents_UILanguageChangedEventHandler m_UILanguageChangedDelegate;
        public _ISkypeEvents_SilentModeStatusChangedEventHandler m_SilentModeStatusChangedDelegate;
        public _ISkypeEvents_CallVideoReceiveStatusChangedEventHandler m_CallVideoReceiveStatusChangedDelegate;
        public _ISkypeEvents_CallVideoSendStatusChangedEventHandler m_CallVideoSendStatusChangedDelegate;
        public _ISkypeEvents_CallVideoStatusChangedEventHandler m_CallVideoStatusChangedDelegate;
        public _ISkypeEvents_ChatMemberRoleChangedEventHandler m_ChatMemberRoleChangedDelegate;
        public _ISkypeEvents_ChatMembersChangedEventHandler m_ChatMembersChangedDelegate;
        public _ISkypeEvents_CallTransferStatusChangedEventHandler m_CallTransferStatusChangedDelegate;
        public _ISkypeEvents_FileTransferStatusChangedEventHandler m_FileTransferStatusChangedDelegate;
        public _ISkypeEvents_WallpaperChangedEventHandler m_WallpaperChangedDelegate;
        public _ISkypeEvents_PluginMenuItemClickedEventHandler m_PluginMenuItemClickedDelegate;
        public _ISkypeEvents_PluginEventClickedEventHandler m_PluginEventClickedDelegate;
        public _ISkypeEvents_CallSeenStatusChangedEventHandler m_CallSeenStatusChangedDelegate;
        public _ISkypeEvents_AsyncSearchUsersFinishedEventHandler m_AsyncSearchUsersFinishedDelegate;
        public _ISkypeEvents_CallInputStatusChangedEventHandler m_CallInputStatusChangedDelegate;
        public _ISkypeEvents_SmsTargetStatusChangedEventHandler m_SmsTargetStatusChangedDelegate;
        public _ISkypeEvents_SmsMessageStatusChangedEventHandler m_SmsMessageStatusChangedDelegate;
        public _ISkypeEvents_UserMoodEventHandler m_UserMoodDelegate;
        public _ISkypeEvents_GroupDeletedEventHandler m_GroupDeletedDelegate;
        public _ISkypeEvents_GroupUsersEventHandler m_GroupUsersDelegate;
        public _ISkypeEvents_GroupExpandedEventHandler m_GroupExpandedDelegate;
        public _ISkypeEvents_GroupVisibleEventHandler m_GroupVisibleDelegate;
        public _ISkypeEvents_ContactsFocusedEventHandler m_ContactsFocusedDelegate;
        public _ISkypeEvents_ApplicationReceivingEventHandler m_ApplicationReceivingDelegate;
        public _ISkypeEvents_ApplicationSendingEventHandler m_ApplicationSendingDelegate;
        public _ISkypeEvents_ApplicationDatagramEventHandler m_ApplicationDatagramDelegate;
        public _ISkypeEvents_ApplicationStreamsEventHandler m_ApplicationStreamsDelegate;
        public _ISkypeEvents_ApplicationConnectingEventHandler m_ApplicationConnectingDelegate;
        public _ISkypeEvents_VoicemailStatusEventHandler m_VoicemailStatusDelegate;
        public _ISkypeEvents_CallDtmfReceivedEventHandler m_CallDtmfReceivedDelegate;
        public _ISkypeEvents_AutoAwayEventHandler m_AutoAwayDelegate;
        public _ISkypeEvents_MessageHistoryEventHandler m_MessageHistoryDelegate;
        public _ISkypeEvents_MessageStatusEventHandler m_MessageStatusDelegate;
        public _ISkypeEvents_MuteEventHandler m_MuteDelegate;
        public _ISkypeEvents_CallHistoryEventHandler m_CallHistoryDelegate;
        public _ISkypeEvents_CallStatusEventHandler m_CallStatusDelegate;
        public _ISkypeEvents_OnlineStatusEventHandler m_OnlineStatusDelegate;
        public _ISkypeEvents_UserStatusEventHandler m_UserStatusDelegate;
        public _ISkypeEvents_ConnectionStatusEventHandler m_ConnectionStatusDelegate;
        public _ISkypeEvents_AttachmentStatusEventHandler m_AttachmentStatusDelegate;
        /// <summary>
        /// The last three delegates, for Error, Reply and Command, all receive the Command object
        /// that the callback was raised for; Error also gets the number and description, both
        /// passed unchanged.
        /// </summary>
        public _ISkypeEvents_ErrorEventHandler m_ErrorDelegate;
        public _ISkypeEvents_ReplyEventHandler m_ReplyDelegate;
        public _ISkypeEvents_CommandEventHandler m_CommandDelegate;
        /// <summary>
        /// The constructor sets this to zero and nothing in this class reads or changes it
        /// afterwards, so any later value is written by code outside the class.
        /// </summary>
        public int m_dwCookie;

        // Methods
        public void UserAuthorizationRequestReceived(User pUser)
        {
            // The null check is what makes an unsubscribed callback harmless: with no handler the
            // method returns without effect and no exception reaches the COM caller. The return
            // after the call changes nothing because no statement follows it.
            if (this.m_UserAuthorizationRequestReceivedDelegate != null) {
                // Invoking the field runs every handler combined into it, in the order they were
                // added. An exception thrown by a handler is not caught here and propagates to
                // whoever called this method.
                this.m_UserAuthorizationRequestReceivedDelegate(pUser);
                return;
            }
        }

        public void UILanguageChanged(string pszISOLangCode)
        {
            if (this.m_UILanguageChangedDelegate != null) {
                // The language code string goes to the handler unchanged, including null or empty
                // values; no validation happens here.
                this.m_UILanguageChangedDelegate(pszISOLangCode);
                return;
            }
        }

        public void SilentModeStatusChanged(bool pbIsEnabled)
        {
            if (this.m_SilentModeStatusChangedDelegate != null) {
                this.m_SilentModeStatusChangedDelegate(pbIsEnabled);
                return;
            }
        }

        public void CallVideoReceiveStatusChanged(Call pCall, TCallVideoSendStatus Status)
        {
            if (this.m_CallVideoReceiveStatusChangedDelegate != null) {
                // The Status parameter here has the same declared type as in the send-status
                // callback below, and its value is passed to the handler without conversion.
                this.m_CallVideoReceiveStatusChangedDelegate(pCall, Status);
                return;
            }
        }

        public void CallVideoSendStatusChanged(Call pCall, TCallVideoSendStatus Status)
        {
            if (this.m_CallVideoSendStatusChangedDelegate != null) {
                this.m_CallVideoSendStatusChangedDelegate(pCall, Status);
                return;
            }
        }

        public void CallVideoStatusChanged(Call pCall, TCallVideoStatus Status)
        {
            if (this.m_CallVideoStatusChangedDelegate != null) {
                // Every forwarder in this class follows the same shape, passing its arguments
                // through in declaration order; only the delegate type and argument list differ.
                this.m_CallVideoStatusChangedDelegate(pCall, Status);
                return;
            }
        }

        public void ChatMemberRoleChanged(IChatMember pMember, TChatMemberRole Role)
        {
            if (this.m_ChatMemberRoleChangedDelegate != null) {
                // The member is passed as the IChatMember interface, not a concrete class, so the
                // handler sees whatever object the caller supplied.
                this.m_ChatMemberRoleChangedDelegate(pMember, Role);
                return;
            }
        }

        public void ChatMembersChanged(Chat pChat, UserCollection pMembers)
        {
            if (this.m_ChatMembersChangedDelegate != null) {
                // The chat and its member collection are forwarded as references; this method
                // makes no copy, so the handler sees the same objects the caller holds.
                this.m_ChatMembersChangedDelegate(pChat, pMembers);
                return;
            }
        }

        public void CallTransferStatusChanged(Call pCall, TCallStatus Status)
        {
            if (this.m_CallTransferStatusChangedDelegate != null) {
                this.m_CallTransferStatusChangedDelegate(pCall, Status);
                return;
            }
        }

        public void FileTransferStatusChanged(IFileTransfer pTransfer, TFileTransferStatus pStatus)
        {
            if (this.m_FileTransferStatusChangedDelegate != null) {
                // The transfer status arrives in a parameter named pStatus but is a plain enum
                // value, not a pointer, and is passed through as is.
                this.m_FileTransferStatusChangedDelegate(pTransfer, pStatus);
                return;
            }
        }

        public void WallpaperChanged(string Path)
        {
            if (this.m_WallpaperChangedDelegate != null) {
                this.m_WallpaperChangedDelegate(Path);
                return;
            }
        }

        public void PluginMenuItemClicked(PluginMenuItem pMenuItem, UserCollection pUsers, TPluginContext Context, string ContextID)
        {
            if (this.m_PluginMenuItemClickedDelegate != null) {
                // All four arguments are forwarded in the same order: menu item, users, context
                // enum and context id string. A handler must accept them in this order because the
                // delegate signature fixes it.
                this.m_PluginMenuItemClickedDelegate(pMenuItem, pUsers, Context, ContextID);
                return;
            }
        }

        public void PluginEventClicked(PluginEvent pEvent)
        {
            if (this.m_PluginEventClickedDelegate != null) {
                this.m_PluginEventClickedDelegate(pEvent);
                return;
            }
        }

        public void CallSeenStatusChanged(Call pCall, bool Seen)
        {
            if (this.m_CallSeenStatusChangedDelegate != null) {
                // The Seen flag is forwarded together with the call, so one handler can serve
                // every call and tell them apart by the Call argument.
                this.m_CallSeenStatusChangedDelegate(pCall, Seen);
                return;
            }
        }

        public void AsyncSearchUsersFinished(int requestId, UserCollection pFoundUsers)
        {
            if (this.m_AsyncSearchUsersFinishedDelegate != null) {
                // The requestId and the found users are passed on unchanged. This method does not
                // check that the id matches any earlier search request, so matching is left to the
                // handler.
                this.m_AsyncSearchUsersFinishedDelegate(requestId, pFoundUsers);
                return;
            }
        }

        public void CallInputStatusChanged(Call pCall, bool Muted)
        {
            if (this.m_CallInputStatusChangedDelegate != null) {
                // The Muted flag and the call are forwarded as a pair; no state about the call's
                // input is stored in this class.
                this.m_CallInputStatusChangedDelegate(pCall, Muted);
                return;
            }
        }

        public void SmsTargetStatusChanged(SmsTarget pTarget, TSmsTargetStatus Status)
        {
            if (this.m_SmsTargetStatusChangedDelegate != null) {
                this.m_SmsTargetStatusChangedDelegate(pTarget, Status);
                return;
            }
        }

        public void SmsMessageStatusChanged(SmsMessage pMessage, TSmsMessageStatus Status)
        {
            if (this.m_SmsMessageStatusChangedDelegate != null) {
                // Each SMS callback forwards its object and status enum separately, so a message
                // and its targets are reported through different delegate fields.
                this.m_SmsMessageStatusChangedDelegate(pMessage, Status);
                return;
            }
        }

        public void UserMood(User pUser, string pszMoodText)
        {
            if (this.m_UserMoodDelegate != null) {
                // The mood text goes through unchanged next to the user whose mood it is, so an
                // empty string reaches the handler as empty.
                this.m_UserMoodDelegate(pUser, pszMoodText);
                return;
            }
        }

        public void GroupDeleted(int GroupId)
        {
            if (this.m_GroupDeletedDelegate != null) {
                // Only the numeric group id is forwarded, not a Group object, because the callback
                // supplies nothing else.
                this.m_GroupDeletedDelegate(GroupId);
                return;
            }
        }

        public void GroupUsers(Group pGroup, UserCollection Users)
        {
            if (this.m_GroupUsersDelegate != null) {
                this.m_GroupUsersDelegate(pGroup, Users);
                return;
            }
        }

        public void GroupExpanded(Group pGroup, bool Expanded)
        {
            if (this.m_GroupExpandedDelegate != null) {
                // The Expanded flag is forwarded as received, so both collapse and expand go
                // through this one handler.
                this.m_GroupExpandedDelegate(pGroup, Expanded);
                return;
            }
        }

        public void GroupVisible(Group pGroup, bool Visible)
        {
            if (this.m_GroupVisibleDelegate != null) {
                this.m_GroupVisibleDelegate(pGroup, Visible);
                return;
            }
        }

        public void ContactsFocused(string pszName)
        {
            if (this.m_ContactsFocusedDelegate != null) {
                this.m_ContactsFocusedDelegate(pszName);
                return;
            }
        }

        public void ApplicationReceiving(Application pApp, ApplicationStreamCollection pStreams)
        {
            if (this.m_ApplicationReceivingDelegate != null) {
                // The receiving and sending callbacks share a signature, so their delegates could
                // be given the same handler. The field used still tells which direction the caller
                // reported.
                this.m_ApplicationReceivingDelegate(pApp, pStreams);
                return;
            }
        }

        public void ApplicationSending(Application pApp, ApplicationStreamCollection pStreams)
        {
            if (this.m_ApplicationSendingDelegate != null) {
                this.m_ApplicationSendingDelegate(pApp, pStreams);
                return;
            }
        }

        public void ApplicationDatagram(Application pApp, ApplicationStream pStream, string pszText)
        {
            if (this.m_ApplicationDatagramDelegate != null) {
                // The datagram text goes to the handler together with the stream it belongs to, so
                // one handler can serve several streams of the same application.
                this.m_ApplicationDatagramDelegate(pApp, pStream, pszText);
                return;
            }
        }

        public void ApplicationStreams(Application pApp, ApplicationStreamCollection pStreams)
        {
            if (this.m_ApplicationStreamsDelegate != null) {
                this.m_ApplicationStreamsDelegate(pApp, pStreams);
                return;
            }
        }

        public void ApplicationConnecting(Application pApp, UserCollection pConnecting)
        {
            if (this.m_ApplicationConnectingDelegate != null) {
                this.m_ApplicationConnectingDelegate(pApp, pConnecting);
                return;
            }
        }

        public void VoicemailStatus(Voicemail pMail, TVoicemailStatus Status)
        {
            if (this.m_VoicemailStatusDelegate != null) {
                this.m_VoicemailStatusDelegate(pMail, Status);
                return;
            }
        }

        public void CallDtmfReceived(Call pCall, string code)
        {
            if (this.m_CallDtmfReceivedDelegate != null) {
                // The DTMF code is a string, not a single character, and is forwarded without
                // parsing.
                this.m_CallDtmfReceivedDelegate(pCall, code);
                return;
            }
        }

        public void AutoAway(bool Automatic)
        {
            if (this.m_AutoAwayDelegate != null) {
                this.m_AutoAwayDelegate(Automatic);
                return;
            }
        }

        public void MessageHistory(string Username)
        {
            if (this.m_MessageHistoryDelegate != null) {
                // The user name string is forwarded unchanged; the method does not resolve it to a
                // User object.
                this.m_MessageHistoryDelegate(Username);
                return;
            }
        }

        public void MessageStatus(ChatMessage pMessage, TChatMessageStatus Status)
        {
            if (this.m_MessageStatusDelegate != null) {
                this.m_MessageStatusDelegate(pMessage, Status);
                return;
            }
        }

        public void Mute(bool Mute)
        {
            if (this.m_MuteDelegate != null) {
                // Inside this method the name Mute refers to the bool parameter, not to the
                // method, so the handler receives that flag.
                this.m_MuteDelegate(Mute);
                return;
            }
        }

        public void CallHistory()
        {
            if (this.m_CallHistoryDelegate != null) {
                // This callback has no arguments, so the handler learns only that it fired and
                // must query any details itself.
                this.m_CallHistoryDelegate();
                return;
            }
        }

        public void CallStatus(Call pCall, TCallStatus Status)
        {
            if (this.m_CallStatusDelegate != null) {
                this.m_CallStatusDelegate(pCall, Status);
                return;
            }
        }

        public void OnlineStatus(User pUser, TOnlineStatus Status)
        {
            if (this.m_OnlineStatusDelegate != null) {
                // The user and their new status are forwarded together; this class keeps no record
                // of earlier statuses.
                this.m_OnlineStatusDelegate(pUser, Status);
                return;
            }
        }

        public void UserStatus(TUserStatus Status)
        {
            if (this.m_UserStatusDelegate != null) {
                this.m_UserStatusDelegate(Status);
                return;
            }
        }

        public void ConnectionStatus(TConnectionStatus Status)
        {
            if (this.m_ConnectionStatusDelegate != null) {
                // The three status callbacks that follow carry only an enum value, with no object
                // attached.
                this.m_ConnectionStatusDelegate(Status);
                return;
            }
        }

        public void AttachmentStatus(TAttachmentStatus Status)
        {
            if (this.m_AttachmentStatusDelegate != null) {
                this.m_AttachmentStatusDelegate(Status);
                return;
            }
        }

        public void Error(Command pCommand, int Number, string Description)
        {
            if (this.m_ErrorDelegate != null) {
                // The error number and description come from the caller unchanged; this method
                // neither maps the number nor formats the text.
                this.m_ErrorDelegate(pCommand, Number, Description);
                return;
            }
        }

        public void Reply(Command pCommand)
        {
            if (this.m_ReplyDelegate != null) {
                this.m_ReplyDelegate(pCommand);
                return;
            }
        }

        public void Command(Command pCommand)
        {
            if (this.m_CommandDelegate != null) {
                // The parameter type and this method share the name Command; in the parameter list
                // the name refers to the type, and pCommand is the object passed on.
                this.m_CommandDelegate(pCommand);
                return;
            }
        }

        /// <summary>
        /// Because the constructor is internal, only code in the same assembly can create a sink;
        /// other assemblies reach one only through an instance handed to them.
        /// </summary>
        internal _ISkypeEvents_SinkHelper()
        {
            // Class fields already default to zero and null, so these assignments leave the same
            // state the runtime would. They do make explicit that a new sink forwards nothing
            // until its fields are assigned.
            this.m_dwCookie = 0;
            this.m_UserAuthorizationRequestReceivedDelegate = null;
            this.m_UILanguageChangedDelegate = null;
            this.m_SilentModeStatusChangedDelegate = null;
            this.m_CallVideoReceiveStatusChangedDelegate = null;
            this.m_CallVideoSendStatusChangedDelegate = null;
            this.m_CallVideoStatusChangedDelegate = null;
            this.m_ChatMemberRoleChangedDelegate = null;
            this.m_ChatMembersChangedDelegate = null;
            this.m_CallTransferStatusChangedDelegate = null;
            this.m_FileTransferStatusChangedDelegate = null;
            this.m_WallpaperChangedDelegate = null;
            this.m_PluginMenuItemClickedDelegate = null;
            this.m_PluginEventClickedDelegate = null;
            this.m_CallSeenStatusChangedDelegate = null;
            this.m_AsyncSearchUsersFinishedDelegate = null;
            this.m_CallInputStatusChangedDelegate = null;
            this.m_SmsTargetStatusChangedDelegate = null;
            this.m_SmsMessageStatusChangedDelegate = null;
            this.m_UserMoodDelegate = null;
            this.m_GroupDeletedDelegate = null;
            this.m_GroupUsersDelegate = null;
            this.m_GroupExpandedDelegate = null;
            this.m_GroupVisibleDelegate = null;
            this.m_ContactsFocusedDelegate = null;
            this.m_ApplicationReceivingDelegate = null;
            this.m_ApplicationSendingDelegate = null;
            this.m_ApplicationDatagramDelegate = null;
            this.m_ApplicationStreamsDelegate = null;
            this.m_ApplicationConnectingDelegate = null;
            this.m_VoicemailStatusDelegate = null;
            this.m_CallDtmfReceivedDelegate = null;
            this.m_AutoAwayDelegate = null;
            this.m_MessageHistoryDelegate = null;
            this.m_MessageStatusDelegate = null;
            this.m_MuteDelegate = null;
            this.m_CallHistoryDelegate = null;
            this.m_CallStatusDelegate = null;
            this.m_OnlineStatusDelegate = null;
            this.m_UserStatusDelegate = null;
            this.m_ConnectionStatusDelegate = null;
            this.m_AttachmentStatusDelegate = null;
            this.m_ErrorDelegate = null;
            this.m_ReplyDelegate = null;
            // After construction every callback is a no-op until the matching field receives a
            // delegate from outside this class.
            this.m_CommandDelegate = null;
        }
    }
}
