/*
 * Declares managed wrappers that let .NET code call into a COM type library. Each class and
 * interface carries a GUID, and each member is an extern stub: the runtime supplies its body by
 * forwarding the call over COM interop. ConversionClass turns enumeration values into text and
 * back. GroupClass and GroupCollectionClass act on a group and a collection of groups, and the
 * interfaces describe an application with data streams, a call and a call channel. Strings cross
 * as BSTRs and COM enumerators are adapted to IEnumerator, so callers work with plain .NET strings
 * and foreach; the DispId numbers identify members to late-bound callers and must stay as they
 * are.
 */
namespace SKYPE4COMLib
{
    public partial class ConversionClass : IConversion, Conversion
    {
    }

    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.GuidAttribute("2EEAB6D0-491E-4962-BBA1-FF1CCA6D4DD0")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    public partial class ConversionClass
    {
        /// <summary>
        /// Each XToText and TextToX pair in this class maps one enumeration to its text form and
        /// back. The enum value crosses the boundary as its integer, and the result comes back as a
        /// BSTR that the interop layer copies into a managed string and frees. Because the method
        /// is extern with MethodImplOptions.InternalCall, there is no C# body to step into. The
        /// runtime routes the call to the COM object created for this ConversionClass instance, and
        /// a failing HRESULT from that object reaches the caller as a managed exception, not as a
        /// return value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string OnlineStatusToText([System.Runtime.InteropServices.In()] SKYPE4COMLib.TOnlineStatus Status);

        /// <param name='Text'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern SKYPE4COMLib.TOnlineStatus TextToOnlineStatus([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text);

        /// <param name='Status'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string BuddyStatusToText([System.Runtime.InteropServices.In()] SKYPE4COMLib.TBuddyStatus Status);

        /// <param name='Text'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern SKYPE4COMLib.TBuddyStatus TextToBuddyStatus([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text);

        /// <param name='Status'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string CallStatusToText([System.Runtime.InteropServices.In()] SKYPE4COMLib.TCallStatus Status);

        /// <param name='Text'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern SKYPE4COMLib.TCallStatus TextToCallStatus([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text);

        /// <param name='CallType'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string CallTypeToText([System.Runtime.InteropServices.In()] SKYPE4COMLib.TCallType CallType);

        /// <param name='Text'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern SKYPE4COMLib.TCallType TextToCallType([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text);

        /// <summary>
        /// This method works like the other enum-to-text methods: the TUserSex value is passed in
        /// and a BSTR comes back as a managed string. TextToUserSex below takes the reverse path,
        /// with the text marshaled out as a BSTR and the enum returned by value. Both methods are
        /// virtual extern, so the runtime supplies both bodies; nothing in this class checks or
        /// caches the values it is given or returns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string UserSexToText([System.Runtime.InteropServices.In()] SKYPE4COMLib.TUserSex Sex);

        /// <param name='Text'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern SKYPE4COMLib.TUserSex TextToUserSex([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text);

        /// <param name='Status'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string ConnectionStatusToText([System.Runtime.InteropServices.In()] SKYPE4COMLib.TConnectionStatus Status);

        /// <param name='Text'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern SKYPE4COMLib.TConnectionStatus TextToConnectionStatus([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text);

        /// <param name='Status'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string UserStatusToText([System.Runtime.InteropServices.In()] SKYPE4COMLib.TUserStatus Status);

        /// <param name='Text'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern SKYPE4COMLib.TUserStatus TextToUserStatus([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text);

        /// <param name='reason'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string CallFailureReasonToText([System.Runtime.InteropServices.In()] SKYPE4COMLib.TCallFailureReason reason);

        /// <param name='Status'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string AttachmentStatusToText([System.Runtime.InteropServices.In()] SKYPE4COMLib.TAttachmentStatus Status);

        /// <param name='reason'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string ChatLeaveReasonToText([System.Runtime.InteropServices.In()] SKYPE4COMLib.TChatLeaveReason reason);

        /// <param name='Status'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(18)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string ChatStatusToText([System.Runtime.InteropServices.In()] SKYPE4COMLib.TChatStatus Status);

        /// <param name='Type'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(19)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string VoicemailTypeToText([System.Runtime.InteropServices.In()] SKYPE4COMLib.TVoicemailType Type);

        /// <param name='Status'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(20)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string VoicemailStatusToText([System.Runtime.InteropServices.In()] SKYPE4COMLib.TVoicemailStatus Status);

        /// <param name='Text'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(21)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern SKYPE4COMLib.TVoicemailStatus TextToVoicemailStatus([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text);

        /// <param name='code'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(22)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string VoicemailFailureReasonToText([System.Runtime.InteropServices.In()] SKYPE4COMLib.TVoicemailFailureReason code);

        /// <param name='Status'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(23)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string ChatMessageStatusToText([System.Runtime.InteropServices.In()] SKYPE4COMLib.TChatMessageStatus Status);

        /// <param name='Text'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(24)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern SKYPE4COMLib.TChatMessageStatus TextToChatMessageStatus([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text);

        /// <param name='Type'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(25)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string ChatMessageTypeToText([System.Runtime.InteropServices.In()] SKYPE4COMLib.TChatMessageType Type);

        /// <param name='Text'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(26)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern SKYPE4COMLib.TChatMessageType TextToChatMessageType([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text);

        /// <param name='Text'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(27)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern SKYPE4COMLib.TAttachmentStatus TextToAttachmentStatus([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text);

        /// <param name='Type'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(28)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string GroupTypeToText([System.Runtime.InteropServices.In()] SKYPE4COMLib.TGroupType Type);

        /// <param name='Text'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(29)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern SKYPE4COMLib.TGroupType TextToGroupType([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text);

        /// <param name='Status'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(30)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string CallVideoStatusToText([System.Runtime.InteropServices.In()] SKYPE4COMLib.TCallVideoStatus Status);

        /// <param name='Status'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(31)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string CallVideoSendStatusToText([System.Runtime.InteropServices.In()] SKYPE4COMLib.TCallVideoSendStatus Status);

        /// <param name='Status'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(33)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string SmsMessageStatusToText([System.Runtime.InteropServices.In()] SKYPE4COMLib.TSmsMessageStatus Status);

        /// <param name='Type'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(34)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string SmsMessageTypeToText([System.Runtime.InteropServices.In()] SKYPE4COMLib.TSmsMessageType Type);

        /// <param name='Status'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(35)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern string SmsTargetStatusToText([System.Runtime.InteropServices.In()] SKYPE4COMLib.TSmsTargetStatus Status);
    }

    public partial class GroupClass : IGroup, Group
    {
    }

    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.GuidAttribute("222C0F35-3D78-4570-9F6D-BAEE289D0304")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    public partial class GroupClass
    {
        /// <summary>
        /// The username is sent to the COM object as an in-only BSTR, and the membership change
        /// happens entirely on the COM side. GroupClass keeps no managed copy of its members, so
        /// there is no local list that could fall out of step after this call. Any error reported
        /// by the COM object surfaces as an exception here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void AddUser([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Username);

        /// <summary>
        /// This is the counterpart of AddUser. It passes the same in-only BSTR username and makes
        /// the same kind of COM call under its own DispId, and it returns nothing. Callers that
        /// need to know the result must read the group's state again through the COM object,
        /// because this wrapper records nothing itself.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void RemoveUser([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Username);

        /// <param name='MessageText'>
        /// [in][optional]</param>
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Share([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string MessageText = "");

        /// <summary>
        /// Accept takes no arguments and returns nothing, so a caller learns that the COM side took
        /// the request only because no exception was raised. Like every member here, it is
        /// dispatched through the runtime-callable wrapper to the COM object behind this GroupClass
        /// instance.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Accept();

        /// <summary>
        /// Decline is shaped like Accept and differs only in its DispId, so the two must keep
        /// distinct numbers for late-bound callers to reach the right one. It holds no state in
        /// managed code, and repeated calls are passed straight through to COM without any check.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Decline();
    }

    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.GuidAttribute("A8109DB9-88E0-42FE-98EA-8A12BE5394C6")]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    public partial class GroupCollectionClass : IGroupCollection, GroupCollection, System.Collections.IEnumerable
    {
        /// <param name='pGroup'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Add([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] SKYPE4COMLib.Group pGroup);

        /// <summary>
        /// The index is passed by value as a 32-bit integer with no range check in managed code.
        /// Whether it counts from zero or one, and what happens when it is out of range, is decided
        /// by the COM object. An error from that object is raised to the caller as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Remove([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// RemoveAll clears the collection in a single COM call instead of calling Remove once per
        /// index. That avoids the index shifts a caller would otherwise have to handle when
        /// removing items one at a time from the front.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void RemoveAll();

        /// <summary>
        /// DispId -4 is the standard DISPID_NEWENUM that COM uses for the enumerator member of a
        /// collection. The EnumeratorToEnumVariantMarshaler turns the IEnumVARIANT pointer returned
        /// by COM into a System.Collections.IEnumerator. Because the class also declares
        /// System.Collections.IEnumerable, this method is what makes foreach work over a
        /// GroupCollectionClass. The items come out typed as object and must be cast by the caller.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalCookie="", MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0" +
            ".5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern System.Collections.IEnumerator GetEnumerator();
    }

    /// <summary>
    /// FDual together with FDispatchable means the interface can be called either through its
    /// vtable or late-bound through IDispatch by DispId. A ComImport interface with no
    /// InterfaceType attribute defaults to dual, and the runtime maps its vtable slots in the order
    /// the members are declared. Moving, inserting or deleting a member here would therefore send
    /// early-bound calls to the wrong COM method, even when the DispIds are left unchanged.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.GuidAttribute("F9ADA565-2FAD-424D-878C-7AD12DF9E617")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    public interface IApplication
    {
        /// <summary>
        /// Create and Delete take no arguments and return nothing, so the COM object alone holds
        /// the resulting state. A caller checks their effect only through later calls on the same
        /// interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Create();

        /// <summary>
        /// Delete must stay declared after Create, because the declaration order fixes the vtable
        /// slot each method uses, as noted for the interface. The same rule holds for Connect and
        /// SendDatagram below. Their optional parameters rely on C# default values, so callers
        /// compiled against this file may leave them out.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Delete();

        /// <param name='Username'>
        /// [in] </param>
        /// <param name='WaitConnected'>
        /// [in][optional]</param>
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Connect([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Username, [System.Runtime.InteropServices.In()] bool WaitConnected = false);

        /// <param name='Text'>
        /// [in] </param>
        /// <param name='pStreams'>
        /// [in][optional]</param>
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SendDatagram([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] SKYPE4COMLib.ApplicationStreamCollection pStreams = null);
    }

    /// <summary>
    /// This interface describes a single stream inside an application. Read and Write move text as
    /// BSTRs, SendDatagram sends one text datagram, and Disconnect closes the stream. All four
    /// members are declared in vtable order for the same dual-interface reason given for
    /// IApplication.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.GuidAttribute("E072F615-F833-4BCA-B473-CEE44D302030")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    public interface IApplicationStream
    {
        /// <summary>
        /// Read takes no arguments and returns the BSTR supplied by the COM object, which is copied
        /// into a managed string and freed. Here the return MarshalAs attribute comes after
        /// MethodImpl, unlike the class members above. Attribute order has no effect on marshaling,
        /// only member order matters.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string Read();

        /// <param name='Text'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Write([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text);

        /// <param name='Text'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SendDatagram([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text);

        /// <summary>
        /// Disconnect takes and returns nothing. Any later Read, Write or SendDatagram on the same
        /// stream is still forwarded to COM, because this interface keeps no connected flag of its
        /// own.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Disconnect();
    }

    /// <summary>
    /// This collection interface derives from System.Collections.IEnumerable so that foreach works
    /// on it directly. Add takes an ApplicationStream marshaled as a COM interface pointer, and
    /// Remove takes an index that is passed by value with no managed check.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.GuidAttribute("D8F1BCC4-2A73-47B9-83B3-D4D299CA5BC6")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    public interface IApplicationStreamCollection : System.Collections.IEnumerable
    {
        /// <param name='pItem'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Add([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] SKYPE4COMLib.ApplicationStream pItem);

        /// <param name='Index'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Remove([System.Runtime.InteropServices.In()] int Index);

        /// <summary>
        /// RemoveAll empties the collection in one COM call, so the caller does not need to loop
        /// over Remove and track shifting indexes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RemoveAll();

        /// <summary>
        /// The new modifier hides the GetEnumerator inherited from IEnumerable, so that this
        /// declaration can carry DISPID_NEWENUM (-4) and the EnumeratorToEnumVariantMarshaler.
        /// Without it, the interface member would have no marshaling information for the
        /// IEnumVARIANT that COM returns. foreach on a variable typed as this interface binds to
        /// this method.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalCookie="", MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0" +
            ".5000.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        new System.Collections.IEnumerator GetEnumerator();
    }

    /// <summary>
    /// ICall exposes one call: its read-only properties, the commands that change its state, and
    /// indexed device settings. It is a dual interface, so member order fixes the vtable slots and
    /// must not change, and each DispId must stay paired with its member for late-bound use.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.GuidAttribute("76036886-436C-405F-A96E-7835CCFB82F3")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    public interface ICall
    {
        /// <summary>
        /// The property and its get accessor both carry DispId 1, so late-bound and early-bound
        /// callers reach the same COM member. There is no setter, so Id can only be read; the same
        /// int value is what Join elsewhere on this interface expects as its argument.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        int Id { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [System.Runtime.InteropServices.DispIdAttribute(1)] get; }

        /// <summary>
        /// The call type comes back as a TCallType enum value. ConversionClass.CallTypeToText can
        /// turn it into text for display, with TextToCallType for the reverse direction.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        SKYPE4COMLib.TCallType Type { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [System.Runtime.InteropServices.DispIdAttribute(4)] get; }

        /// <summary>
        /// Status is read from the COM object on every access; nothing is cached here, so two reads
        /// can differ while the call changes state. ConversionClass.CallStatusToText turns the
        /// value into text.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        SKYPE4COMLib.TCallStatus Status { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [System.Runtime.InteropServices.DispIdAttribute(5)] get; }

        /// <summary>
        /// The partner handle is returned as a BSTR and copied into a managed string on each read.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        string PartnerHandle { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [System.Runtime.InteropServices.DispIdAttribute(7)] [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] get; }

        /// <summary>
        /// PstnNumber is returned the same way as PartnerHandle: a BSTR copied into a fresh managed
        /// string on each read, with no caching in this interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        string PstnNumber { [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)] [System.Runtime.InteropServices.DispIdAttribute(9)] [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] get; }

        /// <summary>
        /// Hold, Resume, Finish and Answer take no arguments and return nothing. Whether a command
        /// is allowed in the call's current Status is decided by the COM object, which reports a
        /// refusal as an exception rather than a return code.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Hold();

        /// <summary>
        /// Resume is the counterpart of Hold. Its DispId follows Hold's, and it must keep its place
        /// after Hold in the declaration to keep its vtable slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Resume();

        /// <summary>
        /// Finish is forwarded to COM like the other commands. Status stays readable afterwards
        /// through the same interface, because the wrapper object is not released by this call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Finish();

        /// <summary>
        /// Answer has no arguments, so it acts only on the call this interface belongs to. Any
        /// check of whether the call can be answered happens on the COM side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Answer();

        /// <param name='Id'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(20)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Join([System.Runtime.InteropServices.In()] int Id);

        /// <summary>
        /// StartVideoSend and StopVideoSend form a pair under DispIds 26 and 27.
        /// ConversionClass.CallVideoSendStatusToText converts the matching TCallVideoSendStatus
        /// values into text.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(26)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void StartVideoSend();

        /// <summary>
        /// StopVideoSend is forwarded to COM without any local record of whether sending was
        /// started first.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(27)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void StopVideoSend();

        /// <summary>
        /// StartVideoReceive and StopVideoReceive mirror the send pair for incoming video, under
        /// DispIds 28 and 29.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(28)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void StartVideoReceive();

        /// <summary>
        /// StopVideoReceive, like StopVideoSend, keeps no state in managed code. Calling it twice
        /// makes two COM calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(29)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void StopVideoReceive();

        /// <summary>
        /// RedirectToVoicemail takes no target. It acts on this call alone, and the COM object
        /// reports any refusal as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(30)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RedirectToVoicemail();

        /// <summary>
        /// Forward takes no target either, unlike Transfer below, which names one. The device
        /// members that follow are indexed properties: C# cannot declare named indexed properties,
        /// so each is written as a get_ and a set_ method marked SpecialName that share one DispId,
        /// 36 or 37. For example, set_OutputDevice(type, value) and get_OutputDevice(type) address
        /// the same COM property for the same TCallIoDeviceType.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(31)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Forward();

        /// <param name='DeviceType'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(36)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_OutputDevice([System.Runtime.InteropServices.In()] SKYPE4COMLib.TCallIoDeviceType DeviceType);

        /// <param name='DeviceType'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(36)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        void set_OutputDevice([System.Runtime.InteropServices.In()] SKYPE4COMLib.TCallIoDeviceType DeviceType, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string pVal);

        /// <param name='DeviceType'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(37)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_CaptureMicDevice([System.Runtime.InteropServices.In()] SKYPE4COMLib.TCallIoDeviceType DeviceType);

        /// <param name='DeviceType'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(37)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName]
        void set_CaptureMicDevice([System.Runtime.InteropServices.In()] SKYPE4COMLib.TCallIoDeviceType DeviceType, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string pVal);

        /// <param name='Target'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(40)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool CanTransfer([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Target);

        /// <param name='Target'>
        /// [in] </param>
        [System.Runtime.InteropServices.DispIdAttribute(45)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Transfer([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Target);
    }

    /// <summary>
    /// ICallChannel is a dual interface with a single method, so its only vtable entry after the
    /// IDispatch methods is SendTextMessage.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.GuidAttribute("B76C04C9-0EB1-4748-B0C0-D01DEB595906")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    public interface ICallChannel
    {
        /// <summary>
        /// The parameter has no In attribute, unlike the other members. A string passed by value is
        /// in-only by default when marshaled, so it still crosses as an in-only BSTR, and the COM
        /// side cannot change the caller's string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SendTextMessage([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Text);
    }
}
