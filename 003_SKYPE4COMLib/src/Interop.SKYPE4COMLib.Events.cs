/*
 * Declares the managed side of two COM callback interfaces from the SKYPE4COMLib type library,
 * along with delegate types whose signatures copy their methods. Both interfaces are ComImport
 * dispinterfaces. Calls arrive through IDispatch::Invoke, and the runtime picks the managed method
 * by its DispId, not by its name or its position. Each method receives the objects involved as COM
 * interface pointers, text as BSTRs marshaled to managed strings, and state values as enums, ints
 * or bools. The ComVisible(false) delegates give managed code one handler type per event, each
 * carrying the same parameters and marshaling attributes as its interface method.
 */
namespace SKYPE4COMLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid must equal the interface ID the COM object uses for this callback interface.
    /// InterfaceIsIDispatch means every call comes through IDispatch, and TypeLibType 0x1000 is the
    /// FDispatchable flag.
    /// </summary>
    [System.Runtime.InteropServices.ComImport, Guid("497ABB45-20AE-49D1-A39D-CBE84A31B20C"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(0x1000)]
    public interface _ICallChannelManagerEvents
    {
        /// <summary>
        /// DispId 1 is the dispatch member number. Renaming the method would not change routing,
        /// but changing the number would send a different call here. Both arguments arrive as COM
        /// interface pointers wrapped for managed use.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        void Channels([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.CallChannelManager pManager, [In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.CallChannelCollection pChannels);

        /// <summary>
        /// Three interface pointers arrive in a fixed order: manager, channel, then message. The
        /// parameter order must match the order of the dispatched arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        void Message([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.CallChannelManager pManager, [In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.CallChannel pChannel, [In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.CallChannelMessage pMessage);

        /// <summary>
        /// Takes no arguments, so a handler learns only that the event occurred and must query any
        /// state itself.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        void Created();
    }

    /// <summary>
    /// Mirrors the Channels method parameter for parameter, including marshaling attributes, so a
    /// handler of this type fits that event directly. ComVisible(false) keeps the delegate out of
    /// COM type export.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _ICallChannelManagerEvents_ChannelsEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.CallChannelManager pManager, [In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.CallChannelCollection pChannels);

    /// <summary>
    /// Parameterless, matching the Created method at DispId 3.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _ICallChannelManagerEvents_CreatedEventHandler();

    /// <summary>
    /// Same three-pointer order as Message: manager, channel, message.
    /// </summary>
    [ComVisible(false)]
    public delegate void _ICallChannelManagerEvents_MessageEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.CallChannelManager pManager, [In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.CallChannel pChannel, [In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.CallChannelMessage pMessage);

    /// <summary>
    /// Uses the same dispatch setup as the channel manager interface. Here TypeLibType is written
    /// as 4096, which is the same flag value as 0x1000 above. The 44 methods use DispIds 1 through
    /// 44, each exactly once, written partly in decimal and partly in hex. For example, DispId(20)
    /// follows 0x13 (19), and DispId(30) follows 0x1d (29).
    /// </summary>
    [System.Runtime.InteropServices.ComImport, Guid("f4f90cdd-c620-4118-945e-caa1bbeba435"), TypeLibType(4096), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface _ISkypeEvents
    {
        /// <summary>
        /// Command and Reply both pass a single Command object. Only their DispIds, 1 and 2, tell
        /// the dispatcher which one is meant.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        void Command([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Command pCommand);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        void Reply([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Command pCommand);
        /// <summary>
        /// Passes the Command together with an int Number and a BSTR Description, which arrives as
        /// a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        void Error([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Command pCommand, [In] int Number, [In, MarshalAs(UnmanagedType.BStr)] string Description);
        /// <summary>
        /// This event and the next two carry only one enum status value, with no object pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        void AttachmentStatus([In] SKYPE4COMLib.TAttachmentStatus Status);
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
        void ConnectionStatus([In] SKYPE4COMLib.TConnectionStatus Status);
        [DispId(6), MethodImpl(MethodImplOptions.InternalCall)]
        void UserStatus([In] SKYPE4COMLib.TUserStatus Status);
        /// <summary>
        /// Pairs the affected User with its new TOnlineStatus. The same object-then-status pattern
        /// recurs below for calls, chat messages, voicemail, SMS items and file transfers.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
        void OnlineStatus([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.User pUser, [In] SKYPE4COMLib.TOnlineStatus Status);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
        void CallStatus([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Call pCall, [In] SKYPE4COMLib.TCallStatus Status);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
        void CallHistory();
        /// <summary>
        /// The parameter shares the method's name. That is legal C#, and dispatch still goes by
        /// DispId 10 alone.
        /// </summary>
        [DispId(10), MethodImpl(MethodImplOptions.InternalCall)]
        void Mute([In] bool Mute);
        [DispId(11), MethodImpl(MethodImplOptions.InternalCall)]
        void MessageStatus([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.ChatMessage pMessage, [In] SKYPE4COMLib.TChatMessageStatus Status);
        [DispId(12), MethodImpl(MethodImplOptions.InternalCall)]
        void MessageHistory([In, MarshalAs(UnmanagedType.BStr)] string Username);
        [DispId(13), MethodImpl(MethodImplOptions.InternalCall)]
        void AutoAway([In] bool Automatic);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(14)]
        void CallDtmfReceived([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Call pCall, [In, MarshalAs(UnmanagedType.BStr)] string code);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(15)]
        void VoicemailStatus([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Voicemail pMail, [In] SKYPE4COMLib.TVoicemailStatus Status);
        /// <summary>
        /// DispId 0x10 is 16, continuing directly after 15 above.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x10)]
        void ApplicationConnecting([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Application pApp, [In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.UserCollection pUsers);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x11)]
        void ApplicationStreams([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Application pApp, [In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.ApplicationStreamCollection pStreams);
        [DispId(0x12), MethodImpl(MethodImplOptions.InternalCall)]
        void ApplicationDatagram([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Application pApp, [In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.ApplicationStream pStream, [In, MarshalAs(UnmanagedType.BStr)] string Text);
        [DispId(0x13), MethodImpl(MethodImplOptions.InternalCall)]
        void ApplicationSending([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Application pApp, [In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.ApplicationStreamCollection pStreams);
        /// <summary>
        /// ApplicationStreams, ApplicationSending and this method all take an Application and an
        /// ApplicationStreamCollection. Only their DispIds (0x11, 0x13 and 20) distinguish them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(20)]
        void ApplicationReceiving([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Application pApp, [In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.ApplicationStreamCollection pStreams);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x15)]
        void ContactsFocused([In, MarshalAs(UnmanagedType.BStr)] string Username);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x16)]
        void GroupVisible([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Group pGroup, [In] bool Visible);
        [DispId(0x17), MethodImpl(MethodImplOptions.InternalCall)]
        void GroupExpanded([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Group pGroup, [In] bool Expanded);
        [DispId(0x18), MethodImpl(MethodImplOptions.InternalCall)]
        void GroupUsers([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Group pGroup, [In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.UserCollection pUsers);
        /// <summary>
        /// Passes only the int GroupId, not a Group pointer as the neighbouring group events do.
        /// </summary>
        [DispId(0x19), MethodImpl(MethodImplOptions.InternalCall)]
        void GroupDeleted([In] int GroupId);
        [DispId(0x1a), MethodImpl(MethodImplOptions.InternalCall)]
        void UserMood([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.User pUser, [In, MarshalAs(UnmanagedType.BStr)] string MoodText);
        [DispId(0x1b), MethodImpl(MethodImplOptions.InternalCall)]
        void SmsMessageStatusChanged([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.SmsMessage pMessage, [In] SKYPE4COMLib.TSmsMessageStatus Status);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x1c)]
        void SmsTargetStatusChanged([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.SmsTarget pTarget, [In] SKYPE4COMLib.TSmsTargetStatus Status);
        [DispId(0x1d), MethodImpl(MethodImplOptions.InternalCall)]
        void CallInputStatusChanged([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Call pCall, [In] bool Status);
        /// <summary>
        /// Cookie arrives as a plain int next to the resulting UserCollection. DispId 30 equals
        /// 0x1e.
        /// </summary>
        [DispId(30), MethodImpl(MethodImplOptions.InternalCall)]
        void AsyncSearchUsersFinished([In] int Cookie, [In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.UserCollection pUsers);
        [DispId(0x1f), MethodImpl(MethodImplOptions.InternalCall)]
        void CallSeenStatusChanged([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Call pCall, [In] bool Status);
        [DispId(0x20), MethodImpl(MethodImplOptions.InternalCall)]
        void PluginEventClicked([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.PluginEvent pEvent);
        /// <summary>
        /// The widest event in this interface takes four arguments: two interface pointers, an enum
        /// and a BSTR, in the order shown.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x21)]
        void PluginMenuItemClicked([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.PluginMenuItem pMenuItem, [In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.UserCollection pUsers, [In] SKYPE4COMLib.TPluginContext PluginContext, [In, MarshalAs(UnmanagedType.BStr)] string ContextId);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x22)]
        void WallpaperChanged([In, MarshalAs(UnmanagedType.BStr)] string Path);
        /// <summary>
        /// The transfer is typed as the IFileTransfer interface, and ChatMemberRoleChanged below
        /// likewise takes IChatMember. Both are marshaled as interface pointers, like the
        /// class-typed parameters.
        /// </summary>
        [DispId(0x23), MethodImpl(MethodImplOptions.InternalCall)]
        void FileTransferStatusChanged([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.IFileTransfer pTransfer, [In] SKYPE4COMLib.TFileTransferStatus Status);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x24)]
        void CallTransferStatusChanged([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Call pCall, [In] SKYPE4COMLib.TCallStatus Status);
        [DispId(0x25), MethodImpl(MethodImplOptions.InternalCall)]
        void ChatMembersChanged([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Chat pChat, [In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.UserCollection pMembers);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x26)]
        void ChatMemberRoleChanged([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.IChatMember pMember, [In] SKYPE4COMLib.TChatMemberRole Role);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x27)]
        void CallVideoStatusChanged([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Call pCall, [In] SKYPE4COMLib.TCallVideoStatus Status);
        /// <summary>
        /// DispId 40 is 0x28, which sits between 0x27 and 0x29.
        /// </summary>
        [DispId(40), MethodImpl(MethodImplOptions.InternalCall)]
        void CallVideoSendStatusChanged([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Call pCall, [In] SKYPE4COMLib.TCallVideoSendStatus Status);
        [DispId(0x29), MethodImpl(MethodImplOptions.InternalCall)]
        void CallVideoReceiveStatusChanged([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Call pCall, [In] SKYPE4COMLib.TCallVideoSendStatus Status);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x2a)]
        void SilentModeStatusChanged([In] bool Silent);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x2b)]
        void UILanguageChanged([In, MarshalAs(UnmanagedType.BStr)] string code);
        /// <summary>
        /// DispId 0x2c (44) is the highest number in this interface. It passes only the User
        /// concerned.
        /// </summary>
        [DispId(0x2c), MethodImpl(MethodImplOptions.InternalCall)]
        void UserAuthorizationRequestReceived([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.User pUser);
    }

    /// <summary>
    /// Like every delegate that follows, this one copies the parameter list and marshaling
    /// attributes of the _ISkypeEvents method named inside its own name. These delegates appear
    /// alphabetically by event name, not in DispId order.
    /// </summary>
    [ComVisible(false)]
    public delegate void _ISkypeEvents_ApplicationConnectingEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Application pApp, [In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.UserCollection pUsers);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_ApplicationDatagramEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Application pApp, [In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.ApplicationStream pStream, [In, MarshalAs(UnmanagedType.BStr)] string Text);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_ApplicationReceivingEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Application pApp, [In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.ApplicationStreamCollection pStreams);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_ApplicationSendingEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Application pApp, [In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.ApplicationStreamCollection pStreams);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_ApplicationStreamsEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Application pApp, [In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.ApplicationStreamCollection pStreams);

    /// <summary>
    /// Takes the same int Cookie and UserCollection as AsyncSearchUsersFinished at DispId 30.
    /// </summary>
    [ComVisible(false)]
    public delegate void _ISkypeEvents_AsyncSearchUsersFinishedEventHandler([In] int Cookie, [In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.UserCollection pUsers);

    /// <summary>
    /// Takes a single TAttachmentStatus, matching the DispId 4 method.
    /// </summary>
    [ComVisible(false)]
    public delegate void _ISkypeEvents_AttachmentStatusEventHandler([In] SKYPE4COMLib.TAttachmentStatus Status);
    [ComVisible(false)]
    public delegate void _ISkypeEvents_AutoAwayEventHandler([In] bool Automatic);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_CallDtmfReceivedEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Call pCall, [In, MarshalAs(UnmanagedType.BStr)] string code);

    /// <summary>
    /// Parameterless, matching CallHistory at DispId 9.
    /// </summary>
    [ComVisible(false)]
    public delegate void _ISkypeEvents_CallHistoryEventHandler();

    [ComVisible(false)]
    public delegate void _ISkypeEvents_CallInputStatusChangedEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Call pCall, [In] bool Status);

    /// <summary>
    /// Status has no [In] attribute here, unlike in the interface method. A by-value bool is passed
    /// inward either way, so marshaling is the same.
    /// </summary>
    [ComVisible(false)]
    public delegate void _ISkypeEvents_CallSeenStatusChangedEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Call pCall, bool Status);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_CallStatusEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Call pCall, [In] SKYPE4COMLib.TCallStatus Status);

    /// <summary>
    /// Takes the same Call and TCallStatus pair as CallStatusEventHandler. The two delegates differ
    /// only in which event they are named after.
    /// </summary>
    [ComVisible(false)]
    public delegate void _ISkypeEvents_CallTransferStatusChangedEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Call pCall, [In] SKYPE4COMLib.TCallStatus Status);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_CallVideoReceiveStatusChangedEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Call pCall, [In] SKYPE4COMLib.TCallVideoSendStatus Status);

    [ComVisible(false)]
    public delegate void _ISkypeEvents_CallVideoSendStatusChangedEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Call pCall, [In] SKYPE4COMLib.TCallVideoSendStatus Status);

    /// <summary>
    /// Takes TCallVideoStatus, the same type as the DispId 0x27 method.
    /// </summary>
    [ComVisible(false)]
    public delegate void _ISkypeEvents_CallVideoStatusChangedEventHandler([In, MarshalAs(UnmanagedType.Interface)] SKYPE4COMLib.Call pCall, [In] SKYPE4COMLib.TCallVideoStatus Status);
}
