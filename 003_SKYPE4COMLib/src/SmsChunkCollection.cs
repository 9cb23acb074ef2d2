/*
 * Declares .NET views of COM coclasses and enumerations from a type library, so managed code can
 * create its objects and read the integer codes it exchanges. Each class is marked ComImport with
 * a Guid, so `new` on it asks COM to create the object with that class ID. Each extern method has
 * no managed body: the runtime forwards the call to the COM object, and the DispId records the
 * dispatch identifier of the member it reaches. The collection classes share one shape: Add takes
 * an interface pointer, Remove and RemoveAll change the contents, and GetEnumerator turns the
 * object's COM enumerator into a .NET IEnumerator so foreach works. The enums name the numeric
 * codes the COM side uses, so their values must stay exactly as declared.
 */
namespace SKYPE4COMLib {
    using System.Runtime.InteropServices;
    using System;


    // Classes  
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None), GuidAttribute("CC461FC3-C9BE-41FB-8E47-E0115CBC01CC")]
    [ComImport()]
    public class SmsChunkCollectionClass : ISmsChunkCollection, SmsChunkCollection, System.Collections.IEnumerable {
        // Methods  
        [DispId(2)]
        public extern virtual void Add([In(), MarshalAs(UnmanagedType.Interface)] SmsChunk pItem);

        /// <summary>
        /// Remove takes a position, not an item, so the caller must already know the index. The COM
        /// object decides the index base and what happens on a bad index, and a failing HRESULT
        /// comes back to .NET code as an exception.
        /// </summary>
        [DispId(3)]
        public extern virtual void Remove([In()] int Index);

        /// <summary>
        /// RemoveAll takes no arguments, so it clears the collection without the caller tracking
        /// any indexes.
        /// </summary>
        [DispId(4)]
        public extern virtual void RemoveAll();

        /// <summary>
        /// DispId -4 is the standard DISPID_NEWENUM member, which COM clients call to get an
        /// IEnumVARIANT. The custom marshaler wraps that enumerator as a
        /// System.Collections.IEnumerator, which lets the class satisfy IEnumerable. Because the
        /// enumerator is non-generic, Current yields object and callers must cast each item.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [DispId(-4)]
        public extern virtual System.Collections.IEnumerator GetEnumerator();
    }


    // Classes  
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None), GuidAttribute("F278D870-7AF7-4957-96EE-E6AC72D0B109")]
    [ComImport()]
    public class SmsMessageClass : ISmsMessage, SmsMessage {
        /// <summary>
        /// Send and Delete act on the message object itself. Their DispIds 15 and 16 must match the
        /// type library, because dispatch calls find members by these numbers.
        /// </summary>
        [DispId(15)]
        public extern virtual void Send();

        /// <summary>
        /// Delete is separate from SmsMessageCollectionClass.Remove, which only drops an entry from
        /// a collection by index.
        /// </summary>
        [DispId(16)]
        public extern virtual void Delete();
    }


    // Classes  
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None), GuidAttribute("1BCA4635-F1FC-44C8-B829-48229AEB32E3")]
    [ComImport()]
    public class SmsMessageCollectionClass : ISmsMessageCollection, SmsMessageCollection, System.Collections.IEnumerable {
        // Methods  
        [DispId(2)]
        public extern virtual void Add([In(), MarshalAs(UnmanagedType.Interface)] SmsMessage pItem);

        [DispId(3)]
        public extern virtual void Remove([In()] int Index);

        [DispId(4)]
        public extern virtual void RemoveAll();

        /// <summary>
        /// Enumerating messages goes through the same DISPID_NEWENUM bridge as the chunk
        /// collection, so foreach receives object values to cast.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [DispId(-4)]
        public extern virtual System.Collections.IEnumerator GetEnumerator();
    }


    // Classes  
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None), GuidAttribute("6AC51E9C-7947-4B46-A978-0AD601C4EFC9")]
    [ComImport()]
    public class SmsTargetCollectionClass : ISmsTargetCollection, SmsTargetCollection, System.Collections.IEnumerable {
        // Methods  
        [DispId(2)]
        public extern virtual void Add([In(), MarshalAs(UnmanagedType.Interface)] SmsTarget pItem);

        [DispId(3)]
        public extern virtual void Remove([In()] int Index);

        [DispId(4)]
        public extern virtual void RemoveAll();

        /// <summary>
        /// The target collection uses the same enumerator marshaling. Changing the MarshalType
        /// string or the DispId would break foreach over the COM object.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [DispId(-4)]
        public extern virtual System.Collections.IEnumerator GetEnumerator();
    }


    /// <summary>
    /// FHidden hides the enum from type library browsers, but .NET code can still use it.
    /// apiContextVoice takes 1 implicitly after 0, so the values are the distinct bits 1, 2, 4 and
    /// 8 and can be ORed. For example, Voice | Contacts = 9. With no [Flags] attribute, ToString on
    /// 9 prints "9" rather than member names.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [GuidAttribute("775C273F-6B14-4AA5-B33C-83127F41BA2E")]
    public enum TApiSecurityContext {
        /// <summary>
        /// Zero has no bits set, so it is also what a combination of no contexts would equal.
        /// </summary>
        apiContextUnknown = 0,
        apiContextVoice,
        apiContextMessaging = 2,
        apiContextAccount = 4,
        apiContextContacts = 8,
    }

    [GuidAttribute("74A50AB8-1E6F-4246-8933-08E4FBBCF4E5")]
    public enum TAttachmentStatus {
        /// <summary>
        /// With Unknown at -1, the rest count up from 0: Success 0, PendingAuthorization 1, Refused
        /// 2, NotAvailable 3, Available 4. An unset field of this type is 0 and therefore reads as
        /// apiAttachSuccess, not Unknown.
        /// </summary>
        apiAttachUnknown = -1,
        apiAttachSuccess,
        apiAttachPendingAuthorization,
        apiAttachRefused,
        apiAttachNotAvailable,
        apiAttachAvailable,
    }

    [GuidAttribute("5E758C58-F940-476C-B737-8D823737FEBA")]
    public enum TBuddyStatus {
        /// <summary>
        /// Implicit numbering gives budNeverBeenFriend 0, budDeletedFriend 1,
        /// budPendingAuthorization 2 and budFriend 3.
        /// </summary>
        budUnknown = -1,
        budNeverBeenFriend,
        budDeletedFriend,
        budPendingAuthorization,
        budFriend,
    }

    [GuidAttribute("46FF6EA6-E4B4-4E0A-B079-2E616F633396")]
    public enum TCallChannelType {
        cctUnknown = -1,
        cctDatagram,
        cctReliable,
    }

    [GuidAttribute("DCE03024-D231-45D4-AB69-D22C9E2954BA")]
    public enum TCallFailureReason {
        /// <summary>
        /// The failure codes run from cfrMiscError 0 to cfrSoundRecordingError 11.
        /// </summary>
        cfrUnknown = -1,
        cfrMiscError,
        cfrUserDoesNotExist,
        cfrUserIsOffline,
        cfrNoProxyFound,
        cfrSessionTerminated,
        cfrNoCommonCodec,
        cfrSoundIOError,
        cfrRemoteDeviceError,
        cfrBlockedByRecipient,
        cfrRecipientNotFriend,
        cfrNotAuthorizedByRecipient,
        cfrSoundRecordingError,
    }

    [GuidAttribute("AA127663-5272-473D-B14C-1A8BC3FB66C6")]
    public enum TCallHistory {
        /// <summary>
        /// There is no Unknown member here, so 0 is chsAllCalls, the value an unset TCallHistory
        /// holds.
        /// </summary>
        chsAllCalls,
        chsMissedCalls,
        chsIncomingCalls,
        chsOutgoingCalls,
    }

    [GuidAttribute("8B0D63F5-57EC-4305-8F0D-517B6E85BAD2")]
    public enum TCallIoDeviceType {
        callIoDeviceTypeUnknown = -1,
        callIoDeviceTypeSoundcard,
        callIoDeviceTypePort,
        callIoDeviceTypeFile,
    }

    [GuidAttribute("47E3ACA4-04BD-4A4B-AB17-7EBF9FD7F5DE")]
    public enum TCallStatus {
        /// <summary>
        /// Every member after clsUnknown is numbered implicitly, ending with clsTransferred at 22.
        /// Inserting or reordering a member shifts every later value, and they would no longer
        /// match the codes the COM side sends.
        /// </summary>
        clsUnknown = -1,
        clsUnplaced,
        clsRouting,
        clsEarlyMedia,
        clsFailed,
        clsRinging,
        clsInProgress,
        clsOnHold,
        clsFinished,
        clsMissed,
        clsRefused,
        clsBusy,
        clsCancelled,
        clsLocalHold,
        clsRemoteHold,
        clsVoicemailBufferingGreeting,
        clsVoicemailPlayingGreeting,
        clsVoicemailRecording,
        clsVoicemailUploading,
        clsVoicemailSent,
        clsVoicemailCancelled,
        clsVoicemailFailed,
        clsTransferring,
        clsTransferred,
    }

    [GuidAttribute("38667A7C-DF57-4C1D-AC65-F7FC87B0E000")]
    public enum TCallType {
        /// <summary>
        /// cltIncomingPSTN is 0 and cltOutgoingP2P is 3.
        /// </summary>
        cltUnknown = -1,
        cltIncomingPSTN,
        cltOutgoingPSTN,
        cltIncomingP2P,
        cltOutgoingP2P,
    }

    [GuidAttribute("944F55CF-F7AC-4955-8368-B89027EBC75C")]
    public enum TCallVideoSendStatus {
        vssUnknown = -1,
        vssNotAvailable,
        vssAvailable,
        vssStarting,
        vssRejected,
        vssRunning,
        vssStopping,
        vssPaused,
    }

    [GuidAttribute("169E6E65-20F4-47AD-8329-02425CD53769")]
    public enum TCallVideoStatus {
        /// <summary>
        /// cvsSendEnabled is 1, cvsReceiveEnabled is 2 and cvsBothEnabled is 3, which equals 1 | 2.
        /// It is still declared as its own member, without [Flags].
        /// </summary>
        cvsUnknown = -1,
        cvsNone,
        cvsSendEnabled,
        cvsReceiveEnabled,
        cvsBothEnabled,
    }

    [GuidAttribute("FCDEF5B9-BAE9-4213-815F-0F68C7A8F03E")]
    public enum TChatLeaveReason {
        leaUnknown = -1,
        leaUserNotFound,
        leaUserIncapable,
        leaAdderNotFriend,
        leaAddedNotAuthorized,
        leaAddDeclined,
        leaUnsubscribe,
    }

    [GuidAttribute("AE9D03DE-7E88-466A-A3E8-1E840ACD9310")]
    public enum TChatMemberRole {
        chatMemberRoleUnknown = -1,
        chatMemberRoleCreator,
        chatMemberRoleMaster,
        chatMemberRoleHelper,
        chatMemberRoleUser,
        chatMemberRoleListener,
        chatMemberRoleApplicant,
    }

    [GuidAttribute("6CF9ED72-45D0-479E-936A-EB34B748661E")]
    public enum TChatMessageStatus {
        cmsUnknown = -1,
        cmsSending,
        cmsSent,
        cmsReceived,
        cmsRead,
    }

    [GuidAttribute("28B277BA-2D86-467D-BB47-A805A15585C1")]
    public enum TChatMessageType {
        /// <summary>
        /// Message kinds run from cmeCreatedChatWith 0 to cmeSetGuidelines 15. New kinds can only
        /// be appended if the later values are to stay put.
        /// </summary>
        cmeUnknown = -1,
        cmeCreatedChatWith,
        cmeSawMembers,
        cmeAddedMembers,
        cmeSetTopic,
        cmeSaid,
        cmeLeft,
        cmeEmoted,
        cmePostedContacts,
        cmeGapInChat,
        cmeSetRole,
        cmeKicked,
        cmeSetOptions,
        cmeKickBanned,
        cmeJoinedAsApplicant,
        cmeSetPicture,
        cmeSetGuidelines,
    }

    [GuidAttribute("1685094C-829A-431B-880C-FE61D82A085E")]
    public enum TChatMyStatus {
        /// <summary>
        /// The states count from chatStatusConnecting 0 to chatStatusRetryConnecting 11.
        /// </summary>
        chatStatusUnknown = -1,
        chatStatusConnecting,
        chatStatusWaitingRemoteAccept,
        chatStatusAcceptRequired,
        chatStatusPasswordRequired,
        chatStatusSubscribed,
        chatStatusUnsubscribed,
        chatStatusDisbanded,
        chatStatusQueuedBecauseChatIsFull,
        chatStatusApplicationDenied,
        chatStatusKicked,
        chatStatusBanned,
        chatStatusRetryConnecting,
    }

    [GuidAttribute("D90B58CC-53AA-4A8C-8774-4B48BF307D9B")]
    public enum TChatStatus {
        chsUnknown = -1,
        chsLegacyDialog,
        chsDialog,
        chsMultiNeedAccept,
        chsMultiSubscribed,
        chsUnsubscribed,
    }

    [GuidAttribute("204D84E3-D7D1-450D-A038-6A3A5210E4FB")]
    public enum TChatType {
        chatTypeUnknown = -1,
        chatTypeDialog,
        chatTypeLegacyDialog,
        chatTypeLegacyUnsubscribed,
        chatTypeMultiChat,
        chatTypeSharedGroup,
    }

    [GuidAttribute("69658FFD-F587-4946-A4EC-7C0709EA9F44")]
    public enum TConnectionStatus {
        conUnknown = -1,
        conOffline,
        conConnecting,
        conPausing,
        conOnline,
    }

    [GuidAttribute("A59E0AAE-86BA-4D10-959B-4E75C2C8DAD4")]
    public enum TFileTransferFailureReason {
        /// <summary>
        /// Numbering starts at 1 and no member is 0, so the default value of this type has no name.
        /// Enum.IsDefined returns false for 0, and ToString prints "0". The last member,
        /// RemoteOfflineTooLong, is 8.
        /// </summary>
        fileTransferFailureReasonSenderNotAuthorized = 1,
        fileTransferFailureReasonRemotelyCancelled,
        fileTransferFailureReasonFailedRead,
        fileTransferFailureReasonFailedRemoteRead,
        fileTransferFailureReasonFailedWrite,
        fileTransferFailureReasonFailedRemoteWrite,
        fileTransferFailureReasonRemoteDoesNotSupportFT,
        fileTransferFailureReasonRemoteOfflineTooLong,
    }

    [GuidAttribute("C4CE4074-11E0-4026-A809-5C6D259F1B7C")]
    public enum TFileTransferStatus {
        /// <summary>
        /// fileTransferStatusNew is explicitly 0, so an unset status reads as New.
        /// fileTransferStatusFailed is 9.
        /// </summary>
        fileTransferStatusNew = 0,
        fileTransferStatusConnecting,
        fileTransferStatusWaitingForAccept,
        fileTransferStatusTransferring,
        fileTransferStatusTransferringOverRelay,
        fileTransferStatusPaused,
        fileTransferStatusRemotelyPaused,
        fileTransferStatusCancelled,
        fileTransferStatusCompleted,
        fileTransferStatusFailed,
    }

    [GuidAttribute("BD808125-6CB8-46AD-88E1-13961434781F")]
    public enum TFileTransferType {
        /// <summary>
        /// Only two values exist, Incoming 0 and Outgoing 1. Any other integer cast to this type
        /// has no name.
        /// </summary>
        fileTransferTypeIncoming = 0,
        fileTransferTypeOutgoing,
    }

    [GuidAttribute("4015AAE2-C9AD-40E6-A06C-A1609840CCDD")]
    public enum TGroupType {
        /// <summary>
        /// Group kinds run from grpCustomGroup 0 to grpProposedSharedGroup 13.
        /// </summary>
        grpUnknown = -1,
        grpCustomGroup,
        grpAllUsers,
        grpAllFriends,
        grpSkypeFriends,
        grpSkypeOutFriends,
        grpOnlineFriends,
        grpPendingAuthorizationFriends,
        grpRecentlyContactedUsers,
        grpUsersWaitingMyAuthorization,
        grpUsersAuthorizedByMe,
        grpUsersBlockedByMe,
        grpUngroupedFriends,
        grpSharedGroup,
        grpProposedSharedGroup,
    }

    [GuidAttribute("93F10C8A-D3E5-4E62-9315-1A5D21C9DBC3")]
    public enum TOnlineStatus {
        /// <summary>
        /// TOnlineStatus and TUserStatus share names only up to olsDoNotDisturb and
        /// cusDoNotDisturb, which are both 4. After that they diverge: olsSkypeMe is 6, while 6 in
        /// TUserStatus is cusLoggedOut. Casting one to the other by number mislabels values above
        /// 4.
        /// </summary>
        olsUnknown = -1,
        olsOffline,
        olsOnline,
        olsAway,
        olsNotAvailable,
        olsDoNotDisturb,
        olsSkypeOut,
        olsSkypeMe,
    }

    [GuidAttribute("000D0FD6-DC80-4CB1-A5AF-1A748DF8159E")]
    public enum TPluginContactType {
        pluginContactTypeUnknown = -1,
        pluginContactTypeAll,
        pluginContactTypeSkype,
        pluginContactTypeSkypeOut,
    }

    [GuidAttribute("ED06559A-B942-49F5-AE48-DBD6BEF807B9")]
    public enum TPluginContext {
        pluginContextUnknown = -1,
        pluginContextChat,
        pluginContextCall,
        pluginContextContact,
        pluginContextMyself,
        pluginContextTools,
    }

    [GuidAttribute("FE7E480A-5B32-432E-9711-E8E9C10C6BF9")]
    public enum TSmsFailureReason {
        smsFailureReasonUnknown = -1,
        smsFailureReasonMiscError,
        smsFailureReasonServerConnectFailed,
        smsFailureReasonNoSmsCapability,
        smsFailureReasonInsufficientFunds,
        smsFailureReasonInvalidConfirmationCode,
        smsFailureReasonUserBlocked,
        smsFailureReasonIPBlocked,
        smsFailureReasonNodeBlocked,
    }

    [GuidAttribute("531F8BE0-6AB6-4521-A998-6C87BB9E5D5C")]
    public enum TSmsMessageStatus {
        /// <summary>
        /// Message states run Received 0, Read 1, Composing 2, SendingToServer 3, SentToServer 4,
        /// Delivered 5, SomeTargetsFailed 6, Failed 7.
        /// </summary>
        smsMessageStatusUnknown = -1,
        smsMessageStatusReceived,
        smsMessageStatusRead,
        smsMessageStatusComposing,
        smsMessageStatusSendingToServer,
        smsMessageStatusSentToServer,
        smsMessageStatusDelivered,
        smsMessageStatusSomeTargetsFailed,
        smsMessageStatusFailed,
    }

    [GuidAttribute("48A2B076-BA6A-433B-8065-314987C89CC1")]
    public enum TSmsMessageType {
        smsMessageTypeUnknown = -1,
        smsMessageTypeIncoming,
        smsMessageTypeOutgoing,
        smsMessageTypeCCRequest,
        smsMessageTypeCCSubmit,
    }

    [GuidAttribute("34F2A71C-D453-4199-AB29-5B6E17B3FB5E")]
    public enum TSmsTargetStatus {
        /// <summary>
        /// Unknown (-1) and Undefined (0) are separate values, so code testing for "no status yet"
        /// must decide which of the two it means.
        /// </summary>
        smsTargetStatusUnknown = -1,
        smsTargetStatusUndefined,
        smsTargetStatusAnalyzing,
        smsTargetStatusAcceptable,
        smsTargetStatusNotRoutable,
        smsTargetStatusDeliveryPending,
        smsTargetStatusDeliverySuccessful,
        smsTargetStatusDeliveryFailed,
    }

    [GuidAttribute("F2E9781B-286D-42C7-8FA3-7DE5C52F286B")]
    public enum TUserSex {
        usexUnknown = -1,
        usexMale,
        usexFemale,
    }

    [GuidAttribute("FBAB58DC-9C60-4EE6-9826-26EE2335DD0A")]
    public enum TUserStatus {
        /// <summary>
        /// cusInvisible 5, cusLoggedOut 6 and cusSkypeMe 7 follow the four shared states, so
        /// cusSkypeMe differs from olsSkypeMe by one.
        /// </summary>
        cusUnknown = -1,
        cusOffline,
        cusOnline,
        cusAway,
        cusNotAvailable,
        cusDoNotDisturb,
        cusInvisible,
        cusLoggedOut,
        cusSkypeMe,
    }

    [GuidAttribute("977E2F50-2361-4E81-B9F3-2303B8C8BB49")]
    public enum TVoicemailFailureReason {
        /// <summary>
        /// vmrNoError is 0, so the default of this type means no error. The error codes run from
        /// vmrMiscError 1 to vmrPlaybackError 8.
        /// </summary>
        vmrUnknown = -1,
        vmrNoError,
        vmrMiscError,
        vmrConnectError,
        vmrNoPrivilege,
        vmrNoVoicemail,
        vmrFileReadError,
        vmrFileWriteError,
        vmrRecordingError,
        vmrPlaybackError,
    }

    [GuidAttribute("F9810AFA-DBC3-4327-9876-E94A47E7CED5")]
    public enum TVoicemailStatus {
        /// <summary>
        /// The states count from vmsNotDownloaded 0 to vmsFailed 12.
        /// </summary>
        vmsUnknown = -1,
        vmsNotDownloaded,
        vmsDownloading,
        vmsUnplayed,
        vmsBuffering,
        vmsPlaying,
        vmsPlayed,
        vmsBlank,
        vmsRecording,
        vmsRecorded,
        vmsUploading,
        vmsUploaded,
        vmsDeleting,
        vmsFailed,
    }

    [GuidAttribute("7771BE16-D5F0-4368-8A88-643B5B519A43")]
    public enum TVoicemailType {
        vmtUnknown = -1,
        vmtIncoming,
        vmtDefaultGreeting,
        vmtCustomGreeting,
        vmtOutgoing,
    }

    /// <summary>
    /// Unlike the other collection classes in this namespace, UserCollectionClass also declares
    /// Count and an indexer, so items can be read by position as well as enumerated.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None), GuidAttribute("7B030003-037D-490D-9169-A4F391B3D831")]
    [ComImport()]
    public class UserCollectionClass : IUserCollection, UserCollection, System.Collections.IEnumerable {
        // Methods  
        [DispId(2)]
        public extern virtual void Add([In(), MarshalAs(UnmanagedType.Interface)] User pUser);

        [DispId(3)]
        public extern virtual void Remove([In()] int Index);

        [DispId(4)]
        public extern virtual void RemoveAll();

        /// <summary>
        /// Count has DispId 1, the same number its getter uses. Together with the indexer it allows
        /// a plain for loop over the users.
        /// </summary>
        [DispId(1)]
        public extern virtual int Count { [DispId(1)] get; }

        /// <summary>
        /// DispId 0 is DISPID_VALUE, the default member, so late-bound callers that write coll(i)
        /// reach this indexer. The getter marshals the element back as an interface pointer typed
        /// User.
        /// </summary>
        [DispId(0)]
        public extern virtual User this[[In()] int Index] { [DispId(0)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// foreach over users yields object and needs a cast to User, whereas the indexer already
        /// returns User.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [DispId(-4)]
        public extern virtual System.Collections.IEnumerator GetEnumerator();
    }


    // Classes  
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None), GuidAttribute("DD0E8ED5-1494-4B87-A35C-39F6ED4B1153")]
    [ComImport()]
    public class VoicemailClass : IVoicemail, Voicemail {
        /// <summary>
        /// The methods form Start/Stop pairs for playback and recording, plus Open, Upload,
        /// Download, Delete and SetUnplayed. The class holds no managed state, so any required
        /// order between these calls lives in the COM object, not here.
        /// </summary>
        [DispId(10)]
        public extern virtual void Open();

        [DispId(11)]
        public extern virtual void StartPlayback();

        [DispId(12)]
        public extern virtual void StopPlayback();

        [DispId(13)]
        public extern virtual void Upload();

        [DispId(14)]
        public extern virtual void Download();

        [DispId(15)]
        public extern virtual void StartRecording();

        [DispId(16)]
        public extern virtual void StopRecording();

        [DispId(17)]
        public extern virtual void Delete();
        /// <summary>
        /// StartPlaybackInCall is a separate COM member, DispId 18, distinct from StartPlayback at
        /// DispId 11.
        /// </summary>
        [DispId(18)]
        public extern virtual void StartPlaybackInCall();

        [DispId(19)]
        public extern virtual void SetUnplayed();
    }


    // Classes  
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None), GuidAttribute("A7DF2611-D752-4C9F-A90A-B56F18485EE9")]
    [ComImport()]
    public class VoicemailCollectionClass : IVoicemailCollection, VoicemailCollection, System.Collections.IEnumerable {
        // Methods  
        [DispId(2)]
        public extern virtual void Add([In(), MarshalAs(UnmanagedType.Interface)] Voicemail pItem);

        /// <summary>
        /// Voicemail entries are removed by position. Voicemail.Delete on the item itself is the
        /// separate call for the voicemail object.
        /// </summary>
        [DispId(3)]
        public extern virtual void Remove([In()] int Index);

        [DispId(4)]
        public extern virtual void RemoveAll();

        /// <summary>
        /// The same DISPID_NEWENUM marshaling applies, so a foreach over voicemails gets object
        /// values to cast.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [DispId(-4)]
        public extern virtual System.Collections.IEnumerator GetEnumerator();
    }
}
